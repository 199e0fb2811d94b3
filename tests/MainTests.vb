''' <summary>
''' Checks that main's two radio choices decide which input form Next opens and which unit labels
''' that form shows.
''' </summary>
Public Class MainTests
    Inherits FormTest

    <Fact>
    Public Sub UnitsChoiceReachesTheInputForms()
        ' With the default choices, Next opens Equation3 in SI units.
        Forms.main.Show()
        Forms.main.NextButton.PerformClick()
        Dim e3 = Forms.Equation3
        Assert.Equal({"kPa", "m3/h", "kg/m3"}, {e3.PDE3UnitLabel.Text, e3.FRE3UnitLabel.Text, e3.DensityUnitE3Label.Text})

        Forms.main.USRadioButton.Checked = True
        Forms.main.RadioButton1.Checked = True
        Forms.main.NextButton.PerformClick()
        Dim e2 = Forms.equation2
        Assert.Equal({"ft", "lb/ft3", "ft/s2", "ft3/h"}, {e2.PHE2UnitLabel.Text, e2.DensityUnitE2Label.Text, e2.GravityE2UnitLabel.Text, e2.FRE2UnitLabel.Text})
    End Sub

    <Fact>
    Public Sub NextOpensTheFormOfTheChosenInformation()
        Forms.main.Show()
        Forms.main.NextButton.PerformClick()
        Dim e3 = Forms.Equation3
        Assert.True(e3.Visible)

        Forms.main.RadioButton1.Checked = True
        Forms.main.NextButton.PerformClick()
        Assert.True(Forms.equation2.Visible)
        ' Opening equation2 must dispose the Equation3 that was opened before it.
        Assert.True(e3.IsDisposed)
    End Sub
End Class
