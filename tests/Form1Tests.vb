' Drives a real Form1 as a user does: fills its boxes by name, moves the slider, clicks "Calculer".
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test drives its own form, which Dispose
    ''' then closes.
    ''' </summary>
    Private ReadOnly Form As New WindowsApplication1.Form1()

    Public Sub New()
        ' Showing the form makes its controls visible, which PerformClick needs before it raises
        ' Click.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Ctl(Name As String) As Control
        ' The key lookup searches direct children only and yields Nothing when no control has that
        ' name, so a renamed box fails the test with a null error.
        Return Form.Controls(Name)
    End Function

    ''' <summary>
    ''' Every box is overwritten on each call, so nothing carries over from an earlier calculation.
    ''' </summary>
    Private Sub Calculer(Salaires As String, Fonciers As String, Emprunt As String, AutresEmprunts As String, Loyer As String, Pension As String)
        Ctl("TextBox_Salaires").Text = Salaires
        Ctl("TextBox_Fonciers").Text = Fonciers
        Ctl("TextBox_Emprunt").Text = Emprunt
        Ctl("TextBox_AutresEmprunts").Text = AutresEmprunts
        Ctl("TextBox_Loyer").Text = Loyer
        Ctl("TextBox_Pension").Text = Pension
        CType(Ctl("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub SliderShowsShareOfRentalIncomeInMonths()
        Dim Slider = CType(Ctl("TrackBar1"), TrackBar)
        Slider.Value = 80
        ' Setting Value does not raise Scroll; the protected OnScroll is invoked to raise it as a
        ' drag would.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Slider, {EventArgs.Empty})

        Assert.Equal("80% soit 10 mois par an", Ctl("Label_ValueScroll").Text)
    End Sub

    <Fact>
    Public Sub CalculerShowsRatioAndSetsGauge()
        ' 1400 of charges against 2000 + 75% of 1000.
        Calculer("2000", "1000", "800", "300", "300", "0")

        ' 1400 / 2750 is about 50.9, shown and set on the gauge as 51.
        Assert.Equal("51%", Ctl("Label_TxEndetBis").Text)
        Dim Gauge = CType(Ctl("TrackBar_TxEndet"), TrackBar)
        Assert.Equal(51, Gauge.Value)
        Assert.Equal(Color.Red, Gauge.BackColor)
    End Sub

    <Fact>
    Public Sub CalculerCleansInputsAndRefusesNonNumbers()
        Calculer("deux mille", "1000", "800", "", "100.5€", "0")

        ' The euro sign is stripped, the dot becomes a comma, and the empty box becomes 0.
        Assert.Equal("100,5", Ctl("TextBox_Loyer").Text)
        Assert.Equal("0", Ctl("TextBox_AutresEmprunts").Text)
        Assert.Equal(Color.LightCoral, Ctl("TextBox_Salaires").BackColor)
        Assert.Equal(Color.White, Ctl("TextBox_Loyer").BackColor)
        ' A bare "%" means no ratio was computed because one input was refused.
        Assert.Equal("%", Ctl("Label_TxEndetBis").Text)

        ' No income at all: the income boxes are refused and no ratio is shown.
        Calculer("", "0", "800", "0", "0", "0")
        Assert.Equal(Color.LightCoral, Ctl("TextBox_Salaires").BackColor)
        Assert.Equal(Color.LightCoral, Ctl("TextBox_Fonciers").BackColor)
        Assert.Equal("%", Ctl("Label_TxEndetBis").Text)
    End Sub

    <Fact>
    Public Sub GaugeColourBandsAndRangeLimit()
        Dim Gauge = CType(Ctl("TrackBar_TxEndet"), TrackBar)
        ' With 100 of salary and nothing else, the loan equals the ratio, so each pair probes one
        ' band edge.
        Dim Bands = {(40, Color.Red), (39, Color.Orange), (35, Color.Orange), (34, Color.Yellow), (31, Color.Yellow), (30, Color.Green)}
        For Each Band In Bands
            Calculer("100", "0", Band.Item1.ToString(), "0", "0", "0")
            Assert.Equal(Band.Item2, Gauge.BackColor)
        Next

        Calculer("100", "0", "250", "0", "0", "0")
        Assert.Equal("250%", Ctl("Label_TxEndetBis").Text)
        ' The label keeps 250 while the gauge stops at 100.
        Assert.Equal(100, Gauge.Value)
    End Sub

End Class
