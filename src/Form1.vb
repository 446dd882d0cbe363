Public Class Form1

    Public NbValid As Boolean
    Public Revenus As Integer
    Public Dette As Integer

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll

        Dim ValueScroll As Integer
        ' Converts the share into months per year: 75% gives 9.
        ValueScroll = Math.Round(TrackBar1.Value * 12 / 100, 0)

        Label_ValueScroll.Text = TrackBar1.Value & "% soit " & ValueScroll & " mois par an"

    End Sub

    Public Sub VerifNb()

        NbValid = True

        'Test si c'est un nombre on met en textbox
        For Each Ctrl As Control In Me.Controls
            Select Case True
                Case TypeOf Ctrl Is TextBox

                    'remplacement du point par la virgule 
                    Ctrl.Text = Replace(Ctrl.Text, ".", ",")
                     'suppression du symbole €

                    Ctrl.Text = Ctrl.Text.TrimEnd("€")

                    'transformation en '"0" une chaine vide transformation en

                    If Ctrl.Text = "" Then Ctrl.Text = "0"

                    'Verification si c'est un nombre sinon message d'erreur
                    If IsNumeric(Ctrl.Text) Then
                        Ctrl.BackColor = Color.White
                    Else
                        Ctrl.BackColor = Color.LightCoral
                        NbValid = False
                    End If
            End Select

        Next

        ' The calculation runs only when every text box passed the numeric check.
        If NbValid = True Then CalcEndet()

    End Sub

    Public Sub CalcEndet()

        Dim TxEndet As Integer

        Dette = CDbl(TextBox_AutresEmprunts.Text) + CDbl(TextBox_Pension.Text) + CDbl(TextBox_Loyer.Text) + CDbl(TextBox_Emprunt.Text)

        ' Only the slider's share of rental income counts: 2000 salary plus 1000 rental at 75%
        ' gives 2750.
        Revenus = CDbl(TextBox_Salaires.Text) + CDbl(TextBox_Fonciers.Text) * TrackBar1.Value / 100

        ' With no income the ratio has no value: the income boxes are refused as a non-number is.
        If Revenus = 0 Then
            TextBox_Salaires.BackColor = Color.LightCoral
            TextBox_Fonciers.BackColor = Color.LightCoral
            Exit Sub
        End If

        TxEndet = Dette / Revenus * 100

        Label_TxEndetBis.Text = TxEndet & "%"

        ' Cases are tested in order and the first match wins, so higher thresholds must stay above
        ' lower ones.
        Select Case TxEndet
            Case Is >= 40
                TrackBar_TxEndet.BackColor = Color.Red
            Case Is >= 35
                TrackBar_TxEndet.BackColor = Color.Orange
            Case Is > 30
                TrackBar_TxEndet.BackColor = Color.Yellow
            Case Is <= 30
                TrackBar_TxEndet.BackColor = Color.Green
        End Select

        ' Setting a TrackBar value outside Minimum..Maximum throws, so the rate is clamped to the
        ' gauge range first.
        TrackBar_TxEndet.Value = Math.Max(TrackBar_TxEndet.Minimum, Math.Min(TxEndet, TrackBar_TxEndet.Maximum))

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        VerifNb()

    End Sub

End Class
