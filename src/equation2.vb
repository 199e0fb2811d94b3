''' <summary>
''' Computes pump power from flow rate, density, gravity and pump head. It reports hydraulic power,
''' shaft power (hydraulic divided by pump efficiency) and motor input power (shaft divided by motor
''' efficiency), each in kW, British hp, metric hp and Btu/hr. Two radio buttons switch between
''' volumetric and mass flow; mass flow already carries the density, so the density box is disabled
''' for it. SetUnits fills the shared unit strings shown beside the inputs, and SIUnits or USUnits
''' selects which formula set runs. The calculate handler fills twelve shared strings, P1–P4, S1–S4
''' and M1–M4, and then makes the results form visible to display them.
''' </summary>
Public Class equation2
    ''' <summary>
    ''' Volumetric formulas multiply by density, so selecting this mode re-enables the density input
    ''' and its labels. The body only acts when the button becomes checked, because CheckedChanged
    ''' also fires when it is unchecked.
    ''' </summary>
    Private Sub VolE2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolE2RadioButton.CheckedChanged
        If VolE2RadioButton.Checked = True Then
            FRE2UnitLabel.Text = VolumeFlowUnit
            DensityE2TextBox.Enabled = True
            DensityUnitE2Label.Enabled = True
            Label4.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Mass-flow formulas never use density, so its input and labels are disabled while this button
    ''' is checked.
    ''' </summary>
    Private Sub MassE2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassE2RadioButton.CheckedChanged
        If MassE2RadioButton.Checked = True Then
            FRE2UnitLabel.Text = MassFlowUnit
            DensityE2TextBox.Enabled = False
            DensityUnitE2Label.Enabled = False
            Label4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' SetUnits must run first because it supplies DensityUnit, PumpHeadUnit, GravityUnit and the
    ''' flow unit strings read just below.
    ''' </summary>
    Private Sub equation2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        SetUnits()
        DensityUnitE2Label.Text = DensityUnit
        PHE2UnitLabel.Text = PumpHeadUnit
        GravityE2UnitLabel.Text = GravityUnit
        ' When the form opens with volumetric flow already selected, the flow label takes the
        ' volume unit here, since no CheckedChanged event has fired yet.
        If VolE2RadioButton.Checked = True Then
            FRE2UnitLabel.Text = VolumeFlowUnit
            If MassE2RadioButton.Checked = True Then
                FRE2UnitLabel.Text = MassFlowUnit
            End If
        End If

    End Sub

    Private Sub ClearE2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearE2Button.Click
        ' Any error while clearing is skipped so that the remaining boxes are still cleared.
        On Error Resume Next
        DensityE2TextBox.Clear()
        PHE2TextBox.Clear()
        GravityE2TextBox.Clear()
        FRE2TextBox.Clear()
        PumpEE2TextBox.Clear()
        MotorEE2TextBox.Clear()
    End Sub

    Private Sub BackE2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackE2Button.Click
        ' Closing this form and showing main again returns the user to the main form.
        Me.Close()
        main.Visible = True
    End Sub

    Private Sub CalcualteE2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcualteE2Button.Click
        Try
            ' Fields are checked in a fixed order, and only the first blank one is reported before
            ' the handler exits. Density is required only for volumetric flow. This check only
            ' catches empty text; non-numeric entries pass it and fail later during conversion.
            If DensityE2TextBox.Text = "" And VolE2RadioButton.Checked = True Then
                MsgBox("Please enter density", , "Missing data")
                Exit Sub
            ElseIf PHE2TextBox.Text = "" Then
                MsgBox("Please enter pump head", , "Missing data")
                Exit Sub
            ElseIf GravityE2TextBox.Text = "" Then
                MsgBox("Please enter acceleration due to gravity", , "Missing data")
                Exit Sub
            ElseIf FRE2TextBox.Text = "" Then
                MsgBox("Please enter flow rate", , "Missing data")
                Exit Sub
            ElseIf PumpEE2TextBox.Text = "" Or MotorEE2TextBox.Text = "" Then
                MsgBox("Please enter pump efficiency or motor efficiency", , "Missing data")
                Exit Sub
            End If

            ' A results form that is already open is closed before the new values are written, and
            ' it is shown again at the end.
            If results.Visible = True Then
                results.Close()
            End If
            ' In mass mode Mydensity keeps whatever value it held before, which is harmless
            ' because the mass formulas do not read it.
            If MassE2RadioButton.Checked = False Then
                Mydensity = DensityE2TextBox.Text
            End If
            ' Text is assigned to the shared input variables. Non-numeric text raises a conversion
            ' error, the Catch reports it, and the results form is not shown.
            MyPumpHead = PHE2TextBox.Text
            MyGravity = GravityE2TextBox.Text
            MyFlow = FRE2TextBox.Text
            MyPumpeff = PumpEE2TextBox.Text
            MyMotoreff = MotorEE2TextBox.Text
            ' myg receives the same gravity text and is the value the formulas actually use.
            myg = GravityE2TextBox.Text
            If SIUnits = True Then
                If VolE2RadioButton.Checked = True Then


                    ' Flow per hour times density, gravity and head, divided by 3,600,000 (3600
                    ' seconds times 1000 W per kW), gives kW. Example: 100 m³/h × 1000 × 9.81 × 20
                    ' m = 19,620,000, and dividing gives 5.45 kW. "Standard" format shows two
                    ' decimals with thousands separators.
                    P1 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000, "Standard") & " kW"
                    P2 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.34102, "Standard") & " hp (British)"
                    P3 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.35962, "Standard") & " hp (Metric)"
                    P4 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 3412.14, "Standard") & " Btu/hr"

                    ' Efficiencies are entered as percentages, hence the division by 100.
                    ' Continuing the example, 5.45 kW at 80% gives 6.8125, displayed as "6.81 kW".
                    S1 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 / (MyPumpeff / 100), "Standard") & " kW"
                    S2 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.34102 / (MyPumpeff / 100), "Standard") & " hp (British)"
                    S3 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.35962 / (MyPumpeff / 100), "Standard") & " hp (Metric)"
                    S4 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 3412.14 / (MyPumpeff / 100), "Standard") & " Btu/hr"


                    ' Dividing by the motor efficiency as well gives the electrical input. At 90%,
                    ' the example becomes 7.5694, displayed as "7.57 kW".
                    M1 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " kW"
                    M2 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (British)"
                    M3 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (Metric)"
                    M4 = Format(MyFlow * Mydensity * myg * MyPumpHead / 3600000 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " Btu/hr"

                End If
            End If
            ' This mass branch is not nested under SIUnits, so it runs under either unit system.
            ' Under USUnits, the US mass block below overwrites all twelve strings.
            If MassE2RadioButton.Checked = True Then

                P1 = Format(MyFlow * myg * MyPumpHead / 3600000, "Standard") & " kW"
                P2 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.34102, "Standard") & " hp (British)"
                P3 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.35962, "Standard") & " hp (Metric)"
                P4 = Format(MyFlow * myg * MyPumpHead / 3600000 * 3412.14, "Standard") & " Btu/hr"

                S1 = Format(MyFlow * myg * MyPumpHead / 3600000 / (MyPumpeff / 100), "Standard") & " kW"
                S2 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.34102 / (MyPumpeff / 100), "Standard") & " hp (British)"
                S3 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.35962 / (MyPumpeff / 100), "Standard") & " hp (Metric)"
                S4 = Format(MyFlow * myg * MyPumpHead / 3600000 * 3412.14 / (MyPumpeff / 100), "Standard") & " Btu/hr"


                M1 = Format(MyFlow * myg * MyPumpHead / 3600000 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " kW"
                M2 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (British)"
                M3 = Format(MyFlow * myg * MyPumpHead / 3600000 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (Metric)"
                M4 = Format(MyFlow * myg * MyPumpHead / 3600000 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " Btu/hr"

            End If
            If USUnits = True Then
                If VolE2RadioButton.Checked = True Then


                    ' Each imperial input is first scaled to SI, with 0.3048 applied separately to
                    ' gravity and to head as feet to metres. After that the SI formula and the
                    ' same kW, hp and Btu factors are used.
                    P1 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000, "Standard") & " kW"
                    P2 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102, "Standard") & " hp (British)"
                    P3 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962, "Standard") & " hp (Metric)"
                    P4 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14, "Standard") & " Btu/hr"

                    S1 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 / (MyPumpeff / 100), "Standard") & " kW"
                    S2 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102 / (MyPumpeff / 100), "Standard") & " hp (British)"
                    S3 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962 / (MyPumpeff / 100), "Standard") & " hp (Metric)"
                    S4 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14 / (MyPumpeff / 100), "Standard") & " Btu/hr"


                    M1 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " kW"
                    M2 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (British)"
                    M3 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (Metric)"
                    M4 = Format(MyFlow * 0.0283168 * Mydensity * 16.0185 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " Btu/hr"

                End If
                If MassE2RadioButton.Checked = True Then

                    ' Mass flow is scaled by 0.453592 (pounds to kilograms). No density term is
                    ' needed because mass flow already includes it.
                    P1 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000, "Standard") & " kW"
                    P2 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102, "Standard") & " hp (British)"
                    P3 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962, "Standard") & " hp (Metric)"
                    P4 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14, "Standard") & " Btu/hr"

                    S1 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 / (MyPumpeff / 100), "Standard") & " kW"
                    S2 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102 / (MyPumpeff / 100), "Standard") & " hp (British)"
                    S3 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962 / (MyPumpeff / 100), "Standard") & " hp (Metric)"
                    S4 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14 / (MyPumpeff / 100), "Standard") & " Btu/hr"


                    M1 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " kW"
                    M2 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (British)"
                    M3 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " hp (Metric)"
                    M4 = Format(MyFlow * 0.453592 * myg * 0.3048 * MyPumpHead * 0.3048 / 3600000 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") & " Btu/hr"

                End If
            End If

            ' The form is shown only after every string is set. An early exit or an error leaves
            ' it closed whenever the step above closed it.
            results.Visible = True

        Catch ex As Exception
            ' Any failure in the calculation, including bad numeric input, ends up here, and the
            ' results form is not shown again.
            MsgBox("An Error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' A failure to launch the link's target is ignored, so clicking the link never raises an
        ' error.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.com")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Errors from starting the process are ignored in the same way as in the first link
        ' handler.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.net")
    End Sub
End Class
