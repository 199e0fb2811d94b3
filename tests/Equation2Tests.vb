''' <summary>
''' Drives the head-based calculator through the main form's unit and choice radio buttons, fills
''' its inputs, clicks its buttons and reads the first line of each results label. Every test opens
''' the form again, because the base class disposes all forms after each test. The expected kilowatt
''' figures are worked from the inputs, so a change in the formula or the unit conversion shows up
''' as a mismatch.
''' </summary>
Public Class Equation2Tests
    Inherits FormTest

    ''' <summary>
    ''' Checking RadioButton1 before Next routes main to equation2 instead of Equation3, and the us
    ''' flag sets the unit system the new form labels its fields in.
    ''' </summary>
    Private Function Open(ByVal us As Boolean) As equation2
        Forms.main.Show()
        Forms.main.USRadioButton.Checked = us
        Forms.main.RadioButton1.Checked = True
        Forms.main.NextButton.PerformClick()
        Return Forms.equation2
    End Function

    Private Shared Sub Fill(ByVal f As equation2, ByVal density As String, ByVal head As String, ByVal gravity As String, ByVal flow As String)
        f.DensityE2TextBox.Text = density
        f.PHE2TextBox.Text = head
        f.GravityE2TextBox.Text = gravity
        f.FRE2TextBox.Text = flow
        ' The efficiencies are fixed at 70 and 90, so each expected power is the one before it
        ' divided by 0.7 and then by 0.9.
        f.PumpEE2TextBox.Text = "70"
        f.MotorEE2TextBox.Text = "90"
    End Sub

    <Fact>
    Public Sub CalculatesOnVolumeBasisInSI()
        Dim f = Open(False)
        ' 36 m3/h is 0.01 m3/s, so 1000 × 9.81 × 10 × 0.01 = 981 W gives 0.98 kW, then 0.981 / 0.7
        ' gives 1.40 kW and 1.40 / 0.9 gives 1.56 kW.
        Fill(f, "1000", "10", "9.81", "36")
        f.CalcualteE2Button.PerformClick()
        Assert.True(Forms.results.Visible)
        Assert.Equal({"0.98 kW", "1.40 kW", "1.56 kW"}, Results().Select(Function(p) p(0)))
    End Sub

    <Fact>
    Public Sub MassBasisNeedsNoDensity()
        Dim f = Open(False)
        f.MassE2RadioButton.Checked = True
        Assert.False(f.DensityE2TextBox.Enabled)
        Assert.Equal("kg/h", f.FRE2UnitLabel.Text)
        ' 36000 kg/h is the same 10 kg/s as in the volume test, so the figures must match even
        ' with density left empty.
        Fill(f, "", "10", "9.81", "36000")
        f.CalcualteE2Button.PerformClick()
        Assert.Equal({"0.98 kW", "1.40 kW", "1.56 kW"}, Results().Select(Function(p) p(0)))

        f.VolE2RadioButton.Checked = True
        Assert.True(f.DensityE2TextBox.Enabled)
        Assert.Equal("m3/h", f.FRE2UnitLabel.Text)
    End Sub

    <Fact>
    Public Sub USUnitsConvertToSIOnBothBases()
        Dim f = Open(True)
        ' 62.4 lb/ft3 × 1000 ft3/h is 62400 lb/h, about 17.33 lb/s. Multiplied by 32.2 and by 100,
        ' that is roughly 55800 lb·ft2/s3, or 2.35 kW.
        Fill(f, "62.4", "100", "32.2", "1000")
        f.CalcualteE2Button.PerformClick()
        Assert.Equal({"2.35 kW", "3.36 kW", "3.73 kW"}, Results().Select(Function(p) p(0)))

        f.MassE2RadioButton.Checked = True
        Assert.Equal("lb/h", f.FRE2UnitLabel.Text)
        Fill(f, "", "100", "32.2", "62400")
        f.CalcualteE2Button.PerformClick()
        Assert.Equal({"2.35 kW", "3.36 kW", "3.73 kW"}, Results().Select(Function(p) p(0)))
    End Sub

    <Fact>
    Public Sub MissingOrBadEntryGivesNoResults()
        Dim f = Open(False)
        Fill(f, "", "10", "9.81", "36")
        ' The volume basis needs density, so leaving it empty must raise the Missing data box and
        ' keep the results form hidden.
        Assert.Equal("Missing data", Answer("OK", AddressOf f.CalcualteE2Button.PerformClick))
        Assert.False(Forms.results.Visible)

        f.DensityE2TextBox.Text = "water"
        Assert.NotNull(Answer("OK", AddressOf f.CalcualteE2Button.PerformClick))
        Assert.False(Forms.results.Visible)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheInputsAndBackShowsMain()
        Dim f = Open(False)
        Fill(f, "1", "2", "3", "4")
        f.ClearE2Button.PerformClick()
        Assert.All({f.DensityE2TextBox, f.PHE2TextBox, f.GravityE2TextBox, f.FRE2TextBox, f.PumpEE2TextBox, f.MotorEE2TextBox}, Sub(t) Assert.Equal("", t.Text))

        Forms.main.Hide()
        f.BackE2Button.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Forms.main.Visible)
    End Sub
End Class
