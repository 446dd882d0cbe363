<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label_Titre = New System.Windows.Forms.Label()
        Me.Label_salaires = New System.Windows.Forms.Label()
        Me.Label_ValueScroll = New System.Windows.Forms.Label()
        Me.TextBox_Salaires = New System.Windows.Forms.TextBox()
        Me.TextBox_Fonciers = New System.Windows.Forms.TextBox()
        Me.Label_Finciers = New System.Windows.Forms.Label()
        Me.Label_ScroolMin = New System.Windows.Forms.Label()
        Me.Label_ScrollMax = New System.Windows.Forms.Label()
        Me.Label_PartFonc = New System.Windows.Forms.Label()
        Me.TextBox_Emprunt = New System.Windows.Forms.TextBox()
        Me.Label_Emprunt = New System.Windows.Forms.Label()
        Me.TextBox_Loyer = New System.Windows.Forms.TextBox()
        Me.Label_Loyer = New System.Windows.Forms.Label()
        Me.TextBox_Pension = New System.Windows.Forms.TextBox()
        Me.Label_Pension = New System.Windows.Forms.Label()
        Me.Label_TxEndet = New System.Windows.Forms.Label()
        Me.TrackBar_TxEndet = New System.Windows.Forms.TrackBar()
        Me.TextBox_AutresEmprunts = New System.Windows.Forms.TextBox()
        Me.Label_AutresEmprunts = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_TxEndetBis = New System.Windows.Forms.Label()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_TxEndet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(134, 134)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 50
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(158, 45)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.Value = 75
        '
        'Label_Titre
        '
        Me.Label_Titre.AutoSize = True
        Me.Label_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Titre.Location = New System.Drawing.Point(186, 25)
        Me.Label_Titre.Name = "Label_Titre"
        Me.Label_Titre.Size = New System.Drawing.Size(282, 24)
        Me.Label_Titre.TabIndex = 1
        Me.Label_Titre.Text = "Calcul du taux d'endettement"
        '
        'Label_salaires
        '
        Me.Label_salaires.AutoSize = True
        Me.Label_salaires.Location = New System.Drawing.Point(12, 75)
        Me.Label_salaires.Name = "Label_salaires"
        Me.Label_salaires.Size = New System.Drawing.Size(100, 13)
        Me.Label_salaires.TabIndex = 2
        Me.Label_salaires.Text = "Salaires et assimilés"
        '
        'Label_ValueScroll
        '
        Me.Label_ValueScroll.AutoSize = True
        Me.Label_ValueScroll.Location = New System.Drawing.Point(187, 180)
        Me.Label_ValueScroll.Name = "Label_ValueScroll"
        Me.Label_ValueScroll.Size = New System.Drawing.Size(15, 13)
        Me.Label_ValueScroll.TabIndex = 3
        Me.Label_ValueScroll.Text = "%"
        '
        'TextBox_Salaires
        '
        Me.TextBox_Salaires.Location = New System.Drawing.Point(162, 68)
        Me.TextBox_Salaires.Name = "TextBox_Salaires"
        Me.TextBox_Salaires.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Salaires.TabIndex = 4
        '
        'TextBox_Fonciers
        '
        Me.TextBox_Fonciers.Location = New System.Drawing.Point(162, 107)
        Me.TextBox_Fonciers.Name = "TextBox_Fonciers"
        Me.TextBox_Fonciers.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Fonciers.TabIndex = 6
        '
        'Label_Finciers
        '
        Me.Label_Finciers.AutoSize = True
        Me.Label_Finciers.Location = New System.Drawing.Point(12, 110)
        Me.Label_Finciers.Name = "Label_Finciers"
        Me.Label_Finciers.Size = New System.Drawing.Size(90, 13)
        Me.Label_Finciers.TabIndex = 5
        Me.Label_Finciers.Text = "Revenus fonciers"
        '
        'Label_ScroolMin
        '
        Me.Label_ScroolMin.AutoSize = True
        Me.Label_ScroolMin.Location = New System.Drawing.Point(116, 166)
        Me.Label_ScroolMin.Name = "Label_ScroolMin"
        Me.Label_ScroolMin.Size = New System.Drawing.Size(27, 13)
        Me.Label_ScroolMin.TabIndex = 7
        Me.Label_ScroolMin.Text = "50%"
        '
        'Label_ScrollMax
        '
        Me.Label_ScrollMax.AutoSize = True
        Me.Label_ScrollMax.Location = New System.Drawing.Point(250, 166)
        Me.Label_ScrollMax.Name = "Label_ScrollMax"
        Me.Label_ScrollMax.Size = New System.Drawing.Size(33, 13)
        Me.Label_ScrollMax.TabIndex = 8
        Me.Label_ScrollMax.Text = "100%"
        '
        'Label_PartFonc
        '
        Me.Label_PartFonc.AutoSize = True
        Me.Label_PartFonc.Location = New System.Drawing.Point(12, 134)
        Me.Label_PartFonc.Name = "Label_PartFonc"
        Me.Label_PartFonc.Size = New System.Drawing.Size(107, 26)
        Me.Label_PartFonc.TabIndex = 9
        Me.Label_PartFonc.Text = "Part revenus fonciers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pris en compte :"
        '
        'TextBox_Emprunt
        '
        Me.TextBox_Emprunt.Location = New System.Drawing.Point(161, 223)
        Me.TextBox_Emprunt.Name = "TextBox_Emprunt"
        Me.TextBox_Emprunt.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Emprunt.TabIndex = 11
        '
        'Label_Emprunt
        '
        Me.Label_Emprunt.AutoSize = True
        Me.Label_Emprunt.Location = New System.Drawing.Point(13, 230)
        Me.Label_Emprunt.Name = "Label_Emprunt"
        Me.Label_Emprunt.Size = New System.Drawing.Size(106, 13)
        Me.Label_Emprunt.TabIndex = 10
        Me.Label_Emprunt.Text = "Montant de l'emprunt"
        '
        'TextBox_Loyer
        '
        Me.TextBox_Loyer.Location = New System.Drawing.Point(161, 281)
        Me.TextBox_Loyer.Name = "TextBox_Loyer"
        Me.TextBox_Loyer.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Loyer.TabIndex = 13
        '
        'Label_Loyer
        '
        Me.Label_Loyer.AutoSize = True
        Me.Label_Loyer.Location = New System.Drawing.Point(12, 284)
        Me.Label_Loyer.Name = "Label_Loyer"
        Me.Label_Loyer.Size = New System.Drawing.Size(143, 26)
        Me.Label_Loyer.TabIndex = 12
        Me.Label_Loyer.Text = "Montant du loyer ou" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Emprunt résidance principale"
        '
        'TextBox_Pension
        '
        Me.TextBox_Pension.Location = New System.Drawing.Point(161, 314)
        Me.TextBox_Pension.Name = "TextBox_Pension"
        Me.TextBox_Pension.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Pension.TabIndex = 15
        '
        'Label_Pension
        '
        Me.Label_Pension.AutoSize = True
        Me.Label_Pension.Location = New System.Drawing.Point(12, 317)
        Me.Label_Pension.Name = "Label_Pension"
        Me.Label_Pension.Size = New System.Drawing.Size(108, 26)
        Me.Label_Pension.TabIndex = 14
        Me.Label_Pension.Text = "Pensions alimentaires" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et assimilées"
        '
        'Label_TxEndet
        '
        Me.Label_TxEndet.AutoSize = True
        Me.Label_TxEndet.Location = New System.Drawing.Point(464, 180)
        Me.Label_TxEndet.Name = "Label_TxEndet"
        Me.Label_TxEndet.Size = New System.Drawing.Size(107, 13)
        Me.Label_TxEndet.TabIndex = 16
        Me.Label_TxEndet.Text = "Taux d'endettement :"
        '
        'TrackBar_TxEndet
        '
        Me.TrackBar_TxEndet.Enabled = False
        Me.TrackBar_TxEndet.Location = New System.Drawing.Point(431, 196)
        Me.TrackBar_TxEndet.Maximum = 100
        Me.TrackBar_TxEndet.Name = "TrackBar_TxEndet"
        Me.TrackBar_TxEndet.Size = New System.Drawing.Size(204, 45)
        Me.TrackBar_TxEndet.SmallChange = 10
        Me.TrackBar_TxEndet.TabIndex = 17
        Me.TrackBar_TxEndet.TickFrequency = 5
        '
        'TextBox_AutresEmprunts
        '
        Me.TextBox_AutresEmprunts.Location = New System.Drawing.Point(161, 249)
        Me.TextBox_AutresEmprunts.Name = "TextBox_AutresEmprunts"
        Me.TextBox_AutresEmprunts.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_AutresEmprunts.TabIndex = 19
        '
        'Label_AutresEmprunts
        '
        Me.Label_AutresEmprunts.AutoSize = True
        Me.Label_AutresEmprunts.Location = New System.Drawing.Point(13, 249)
        Me.Label_AutresEmprunts.Name = "Label_AutresEmprunts"
        Me.Label_AutresEmprunts.Size = New System.Drawing.Size(82, 26)
        Me.Label_AutresEmprunts.TabIndex = 20
        Me.Label_AutresEmprunts.Text = "Mensualité des" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "autres emprunts"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(146, 357)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_TxEndetBis
        '
        Me.Label_TxEndetBis.AutoSize = True
        Me.Label_TxEndetBis.Location = New System.Drawing.Point(464, 226)
        Me.Label_TxEndetBis.Name = "Label_TxEndetBis"
        Me.Label_TxEndetBis.Size = New System.Drawing.Size(15, 13)
        Me.Label_TxEndetBis.TabIndex = 22
        Me.Label_TxEndetBis.Text = "%"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 391)
        Me.Controls.Add(Me.Label_TxEndetBis)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label_AutresEmprunts)
        Me.Controls.Add(Me.TextBox_AutresEmprunts)
        Me.Controls.Add(Me.TrackBar_TxEndet)
        Me.Controls.Add(Me.Label_TxEndet)
        Me.Controls.Add(Me.TextBox_Pension)
        Me.Controls.Add(Me.Label_Pension)
        Me.Controls.Add(Me.TextBox_Loyer)
        Me.Controls.Add(Me.Label_Loyer)
        Me.Controls.Add(Me.TextBox_Emprunt)
        Me.Controls.Add(Me.Label_Emprunt)
        Me.Controls.Add(Me.Label_PartFonc)
        Me.Controls.Add(Me.Label_ScrollMax)
        Me.Controls.Add(Me.Label_ScroolMin)
        Me.Controls.Add(Me.TextBox_Fonciers)
        Me.Controls.Add(Me.Label_Finciers)
        Me.Controls.Add(Me.TextBox_Salaires)
        Me.Controls.Add(Me.Label_ValueScroll)
        Me.Controls.Add(Me.Label_salaires)
        Me.Controls.Add(Me.Label_Titre)
        Me.Controls.Add(Me.TrackBar1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_TxEndet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Label_Titre As Label
    Friend WithEvents Label_salaires As Label
    Friend WithEvents Label_ValueScroll As Label
    Friend WithEvents TextBox_Salaires As TextBox
    Friend WithEvents TextBox_Fonciers As TextBox
    Friend WithEvents Label_Finciers As Label
    Friend WithEvents Label_ScroolMin As Label
    Friend WithEvents Label_ScrollMax As Label
    Friend WithEvents Label_PartFonc As Label
    Friend WithEvents TextBox_Emprunt As TextBox
    Friend WithEvents Label_Emprunt As Label
    Friend WithEvents TextBox_Loyer As TextBox
    Friend WithEvents Label_Loyer As Label
    Friend WithEvents TextBox_Pension As TextBox
    Friend WithEvents Label_Pension As Label
    Friend WithEvents Label_TxEndet As Label
    Friend WithEvents TextBox_AutresEmprunts As TextBox
    Friend WithEvents Label_AutresEmprunts As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label_TxEndetBis As Label
    Protected WithEvents TrackBar_TxEndet As TrackBar
End Class
