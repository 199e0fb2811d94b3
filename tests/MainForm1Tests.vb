''' <summary>
''' Checks the single-window calculator, which takes efficiency as a fraction and writes its result
''' to ResultsLabel1, along with its message boxes for bad entries and for exit.
''' </summary>
Public Class MainForm1Tests
    Inherits FormTest

    <Fact>
    Public Sub CalculatesInSIAndEnglishUnits()
        Dim f = Forms.MainForm1
        f.Show()
        f.massflowrateTextBox.Text = "2"
        f.DensityTextBox.Text = "1000"
        f.PressureDropTextBox.Text = "100"
        f.PumpefficiencyTextBox.Text = "0.8"
        f.CalculateButton.PerformClick()
        ' 2 kg/s over 1000 kg/m3 is 0.002 m3/s. Multiplied by 100 kPa that is 0.2 kW, and divided
        ' by 0.8 it is 0.25.
        Assert.Equal("0.25", f.ResultsLabel1.Text)

        f.EnglishUnitsRadioButton.Checked = True
        Assert.Equal({"lb/s", "lb/ft3", "psi", "Btu/h"}, {f.MassflowrateLabel1.Text, f.DensityLabel.Text, f.PressureDropLabel5.Text, f.PumpingPowerLabel.Text})
        ' The same entries are now read as 2 lb/s, 1000 lb/ft3 and 100 psi. 0.002 ft3/s × 14400
        ' lb/ft2 is 28.8 ft·lbf/s, or 36 after dividing by 0.8, which is about 166.54 Btu/h.
        f.CalculateButton.PerformClick()
        Assert.Equal("166.54", f.ResultsLabel1.Text)
    End Sub

    <Fact>
    Public Sub NonNumericEntryIsReportedAndGivesNoResult()
        Dim f = Forms.MainForm1
        f.Show()
        f.massflowrateTextBox.Text = "2"
        f.DensityTextBox.Text = "water"
        f.PressureDropTextBox.Text = "100"
        f.PumpefficiencyTextBox.Text = "0.8"
        Assert.NotNull(Answer("OK", AddressOf f.CalculateButton.PerformClick))
        Assert.Equal("-", f.ResultsLabel1.Text)
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoLeavesTheWindowOpen()
        Dim f = Forms.MainForm1
        f.Show()
        Assert.Equal("Exit", Answer("No", AddressOf f.ExitButton.PerformClick))
        Assert.True(f.Visible)
    End Sub
End Class
