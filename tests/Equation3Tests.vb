''' <summary>
''' Covers the pressure-drop calculator in the same way: open it through main without choosing
''' RadioButton1, fill in pressure drop, flow and density, click, and read the results form. Density
''' matters only on a mass basis, where it turns mass flow back into volume flow, so its text box is
''' enabled only then. One test also checks every unit line of the results labels and that the
''' results form closes on its back button.
''' </summary>
Public Class Equation3Tests
    Inherits FormTest

    ''' <summary>
    ''' Leaving RadioButton1 unchecked makes Next open Equation3.
    ''' </summary>
    Private Function Open(ByVal us As Boolean) As Equation3
        Forms.main.Show()
        Forms.main.USRadioButton.Checked = us
        Forms.main.NextButton.PerformClick()
        Return Forms.Equation3
    End Function

    Private Shared Sub Fill(ByVal f As Equation3, ByVal pressureDrop As String, ByVal flow As String, ByVal density As String)
        f.PDE3TextBox.Text = pressureDrop
        f.FRE3TextBox.Text = flow
        f.DensityE3TextBox.Text = density
        f.PumpEE3TextBox.Text = "80"
        f.MotorEE3TextBox.Text = "90"
    End Sub

    <Fact>
    Public Sub CalculatesOnVolumeBasisInSIAndResultsShowEachPowerInFourUnits()
        Dim f = Open(False)
        ' 100 kPa × 0.01 m3/s is 1 kW, and dividing by 0.8 and then 0.9 gives 1.25 and 1.39 kW.
        ' Density stays empty because the volume basis does not read it.
        Fill(f, "100", "36", "")
        f.CalculateE3Button.PerformClick()
        Assert.True(Forms.results.Visible)
        Dim r = Results()
        ' Each label holds one power in four units, separated by line breaks. 1 kW is 1.34 British
        ' hp, 1.36 metric hp and 3,412.14 Btu/hr, written with thousands separators.
        Assert.Equal({"1.00 kW", "1.34 hp (British)", "1.36 hp (Metric)", "3,412.14 Btu/hr"}, r(0))
        Assert.Equal({"1.25 kW", "1.68 hp (British)", "1.70 hp (Metric)", "4,265.18 Btu/hr"}, r(1))
        Assert.Equal("1.39 kW", r(2)(0))
        Assert.Equal(4, r(2).Length)

        Dim shown = Forms.results
        shown.BackE3Button.PerformClick()
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub MassBasisEnablesAndReadsDensity()
        Dim f = Open(False)
        Assert.False(f.DensityE3TextBox.Enabled)
        f.MassE2RadioButton.Checked = True
        Assert.True(f.DensityE3TextBox.Enabled)
        Assert.Equal("kg/h", f.FRE3UnitLabel.Text)
        ' 36000 kg/h over 1000 kg/m3 is 36 m3/h, the flow of the volume test, so the powers must
        ' be the same.
        Fill(f, "100", "36000", "1000")
        f.CalculateE3Button.PerformClick()
        Assert.Equal({"1.00 kW", "1.25 kW", "1.39 kW"}, Results().Select(Function(p) p(0)))

        f.VolE2RadioButton.Checked = True
        Assert.False(f.DensityE3TextBox.Enabled)
        Assert.Equal("m3/h", f.FRE3UnitLabel.Text)
    End Sub

    <Fact>
    Public Sub USUnitsConvertToSIOnBothBases()
        Dim f = Open(True)
        Fill(f, "100", "1000", "")
        f.CalculateE3Button.PerformClick()
        ' The expected 5.42 kW matches 100 psi (689.48 kPa) times 1000 ft3/h (0.00787 m3/s).
        Assert.Equal({"5.42 kW", "6.78 kW", "7.53 kW"}, Results().Select(Function(p) p(0)))

        f.MassE2RadioButton.Checked = True
        Assert.Equal("lb/h", f.FRE3UnitLabel.Text)
        ' 62400 lb/h over 62.4 lb/ft3 is 1000 ft3/h again, so the figures repeat.
        Fill(f, "100", "62400", "62.4")
        f.CalculateE3Button.PerformClick()
        Assert.Equal({"5.42 kW", "6.78 kW", "7.53 kW"}, Results().Select(Function(p) p(0)))
    End Sub

    <Fact>
    Public Sub MissingOrBadEntryGivesNoResults()
        Dim f = Open(False)
        ' The mass basis is chosen first, because only there does an empty density count as
        ' missing data.
        f.MassE2RadioButton.Checked = True
        Fill(f, "100", "36000", "")
        Assert.Equal("Missing data", Answer("OK", AddressOf f.CalculateE3Button.PerformClick))
        Assert.False(Forms.results.Visible)

        f.DensityE3TextBox.Text = "water"
        Assert.NotNull(Answer("OK", AddressOf f.CalculateE3Button.PerformClick))
        Assert.False(Forms.results.Visible)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheInputsAndBackShowsMain()
        Dim f = Open(False)
        f.MassE2RadioButton.Checked = True
        Fill(f, "1", "2", "3")
        f.ClearE3Button.PerformClick()
        Assert.All({f.PDE3TextBox, f.FRE3TextBox, f.DensityE3TextBox, f.PumpEE3TextBox, f.MotorEE3TextBox}, Sub(t) Assert.Equal("", t.Text))

        Forms.main.Hide()
        f.BackE3Button.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Forms.main.Visible)
    End Sub
End Class
