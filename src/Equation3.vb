''' <summary>
''' Works out the power a pump system needs from flow rate, pressure drop, optional density and pump
''' and motor efficiencies, and writes twelve formatted strings to shared values before showing the
''' results form. The radio-button handlers switch the flow unit label and turn the density inputs
''' on only for mass flow. The load handler fills the unit labels, and the calculate handler
''' validates, parses and branches on the shared SIUnits/USUnits flags and the flow-mode buttons.
''' Other buttons clear the inputs, return to the main form or open a web page.
''' </summary>
Public Class Equation3
    Private Sub VolE2RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VolE2RadioButton.CheckedChanged
        ' Only the newly checked button acts, so the handler does nothing when this button is
        ' being unchecked. Volume flow needs no density, so the density box and its labels are
        ' greyed out.
        If VolE2RadioButton.Checked = True Then
            FRE3UnitLabel.Text = VolumeFlowUnit
            DensityE3TextBox.Enabled = False
            DensityUnitE3Label.Enabled = False
            Label4.Enabled = False
        End If
    End Sub
    Private Sub MassE2RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MassE2RadioButton.CheckedChanged
        ' Mass flow must be divided by density to get a volume, so the density inputs are
        ' re-enabled here. This mirrors the volume handler.
        If MassE2RadioButton.Checked = True Then
            FRE3UnitLabel.Text = MassFlowUnit
            DensityE3TextBox.Enabled = True
            DensityUnitE3Label.Enabled = True
            Label4.Enabled = True
        End If
    End Sub
    Private Sub Equation3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetUnits is called before the labels are filled from the shared unit strings, so the
        ' labels pick up whatever it sets.
        Call SetUnits()
        Me.DensityUnitE3Label.Text = DensityUnit
        Me.PDE3UnitLabel.Text = PressureDropUnit
        If VolE2RadioButton.Checked = True Then
            FRE3UnitLabel.Text = VolumeFlowUnit
            If MassE2RadioButton.Checked = True Then
                FRE3UnitLabel.Text = MassFlowUnit
            End If
        End If
    End Sub
    Private Sub ClearE3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearE3Button.Click
        ' Only the text boxes are cleared. The flow-mode choice and the values already sent to the
        ' results form stay as they are.
        DensityE3TextBox.Clear()
        PDE3TextBox.Clear()
        FRE3TextBox.Clear()
        PumpEE3TextBox.Clear()
        MotorEE3TextBox.Clear()
    End Sub
    Private Sub BackE3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackE3Button.Click
        ' The main form is made visible again after this form closes, so the user lands back on
        ' it.
        Me.Close()
        main.Visible = True
    End Sub
    Private Sub CalculateE3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateE3Button.Click
        Try
            ' Density is required only in mass mode. In volume mode an empty density box passes
            ' this check.
            If DensityE3TextBox.Text = "" And MassE2RadioButton.Checked = True Then
                MsgBox("Please enter density", , "Missing data")
                Return
            End If
            If PDE3TextBox.Text = "" Then
                MsgBox("Please enter Pressure Drop", , "Missing data")
                Return
            End If
            If FRE3TextBox.Text = "" Then
                MsgBox("Please enter flow rate", , "Missing data")
                Return
            End If
            ' Either efficiency being empty stops the calculation, because every S and M result
            ' divides by one or both of them.
            If PumpEE3TextBox.Text = "" Or MotorEE3TextBox.Text = "" Then
                MsgBox("Please enter pump efficiency or motor efficiency", , "Missing data")
                Return
            End If
            ' An open results form is closed before the shared strings are overwritten, and it is
            ' shown again at the end.
            If results.Visible = True Then results.Close()
            ' Density is parsed only while its box is enabled, which means mass mode. In volume
            ' mode Mydensity keeps its earlier value and is not used. A non-numeric entry makes
            ' CDbl throw, and the Catch below reports it in a message box.
            If DensityE3TextBox.Enabled = True Then Mydensity = CDbl(DensityE3TextBox.Text)
            MyFlow = CDbl(FRE3TextBox.Text)
            MyPumpeff = CDbl(PumpEE3TextBox.Text)
            MyMotoreff = CDbl(MotorEE3TextBox.Text)
            myPressureDrop = CDbl(PDE3TextBox.Text)
            ' Each branch computes the same three tiers. The P values are the base power, S
            ' divides that by the pump efficiency as a fraction, and M divides S by the motor
            ' efficiency as a fraction. Each tier is given in kW and then multiplied by the factor
            ' its appended label names.
            If SIUnits = True Then
                If VolE2RadioButton.Checked = True Then
                    ' The result is flow times pressure drop over 3600. For example, flow 36 and
                    ' pressure drop 100 give 36*100/3600 = 1, so P1 is "1.00 kW" ("Standard"
                    ' formatting uses two decimals). With pump efficiency 80, S1 = 1/0.8 = 1.25
                    ' kW. With motor efficiency 50 as well, M1 = 1.25/0.5 = 2.50 kW.
                    P1 = Format(MyFlow * myPressureDrop / 3600, "Standard") + " kW"
                    P2 = Format(MyFlow * myPressureDrop / 3600 * 1.34102, "Standard") + " hp (British)"
                    P3 = Format(MyFlow * myPressureDrop / 3600 * 1.35962, "Standard") + " hp (Metric)"
                    P4 = Format(MyFlow * myPressureDrop / 3600 * 3412.14, "Standard") + " Btu/hr"
                    S1 = Format(MyFlow * myPressureDrop / 3600 / (MyPumpeff / 100), "Standard") + " kW"
                    S2 = Format(MyFlow * myPressureDrop / 3600 * 1.34102 / (MyPumpeff / 100), "Standard") + " hp (British)"
                    S3 = Format(MyFlow * myPressureDrop / 3600 * 1.35962 / (MyPumpeff / 100), "Standard") + " hp (Metric)"
                    S4 = Format(MyFlow * myPressureDrop / 3600 * 3412.14 / (MyPumpeff / 100), "Standard") + " Btu/hr"
                    M1 = Format(MyFlow * myPressureDrop / 3600 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " kW"
                    M2 = Format(MyFlow * myPressureDrop / 3600 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (British)"
                    M3 = Format(MyFlow * myPressureDrop / 3600 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (Metric)"
                    M4 = Format(MyFlow * myPressureDrop / 3600 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " Btu/hr"
                End If
                If MassE2RadioButton.Checked = True Then
                    ' Mass flow is turned into volume flow by dividing by density before the same
                    ' formula is applied. For example, flow 3600 over density 1000 gives 3.6, and
                    ' with pressure drop 1000 that is 3.6*1000/3600 = 1.00 kW.
                    P1 = Format(MyFlow / Mydensity * myPressureDrop / 3600, "Standard") + " kW"
                    P2 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.34102, "Standard") + " hp (British)"
                    P3 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.35962, "Standard") + " hp (Metric)"
                    P4 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 3412.14, "Standard") + " Btu/hr"
                    S1 = Format(MyFlow / Mydensity * myPressureDrop / 3600 / (MyPumpeff / 100), "Standard") + " kW"
                    S2 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.34102 / (MyPumpeff / 100), "Standard") + " hp (British)"
                    S3 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.35962 / (MyPumpeff / 100), "Standard") + " hp (Metric)"
                    S4 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 3412.14 / (MyPumpeff / 100), "Standard") + " Btu/hr"
                    M1 = Format(MyFlow / Mydensity * myPressureDrop / 3600 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " kW"
                    M2 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (British)"
                    M3 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (Metric)"
                    M4 = Format(MyFlow / Mydensity * myPressureDrop / 3600 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " Btu/hr"
                End If
            End If
            ' This block is checked separately from SIUnits. Flow and pressure drop are scaled by
            ' fixed factors before the division by 3600, so the base result is still in kW and the
            ' same hp and Btu/hr multipliers apply.
            If USUnits = True Then
                If VolE2RadioButton.Checked = True Then
                    P1 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600, "Standard") + " kW"
                    P2 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.34102, "Standard") + " hp (British)"
                    P3 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.35962, "Standard") + " hp (Metric)"
                    P4 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 3412.14, "Standard") + " Btu/hr"
                    S1 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 / (MyPumpeff / 100), "Standard") + " kW"
                    S2 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.34102 / (MyPumpeff / 100), "Standard") + " hp (British)"
                    S3 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.35962 / (MyPumpeff / 100), "Standard") + " hp (Metric)"
                    S4 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 3412.14 / (MyPumpeff / 100), "Standard") + " Btu/hr"
                    M1 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " kW"
                    M2 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (British)"
                    M3 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (Metric)"
                    M4 = Format(MyFlow * 0.0283168 * myPressureDrop * 6.89476 / 3600 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " Btu/hr"
                End If
                If MassE2RadioButton.Checked = True Then
                    ' In mass mode, flow and density each get their own factor before flow is
                    ' divided by density. The pressure drop factor is then applied as in the
                    ' volume branch.
                    P1 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600, "Standard") + " kW"
                    P2 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.34102, "Standard") + " hp (British)"
                    P3 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.35962, "Standard") + " hp (Metric)"
                    P4 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 3412.14, "Standard") + " Btu/hr"
                    S1 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 / (MyPumpeff / 100), "Standard") + " kW"
                    S2 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.34102 / (MyPumpeff / 100), "Standard") + " hp (British)"
                    S3 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.35962 / (MyPumpeff / 100), "Standard") + " hp (Metric)"
                    S4 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 3412.14 / (MyPumpeff / 100), "Standard") + " Btu/hr"
                    M1 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " kW"
                    M2 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.34102 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (British)"
                    M3 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 1.35962 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " hp (Metric)"
                    M4 = Format(MyFlow * 0.453592 / (Mydensity * 16.0185) * myPressureDrop * 6.89476 / 3600 * 3412.14 / (MyPumpeff / 100) / (MyMotoreff / 100), "Standard") + " Btu/hr"
                End If
            End If
            ' The results form is shown only after all twelve strings are set, so it never
            ' displays a partly updated set.
            results.Visible = True
        Catch ex As Exception
            ' Any exception from parsing or formatting ends up here, and the user sees its message
            ' instead of the application crashing.
            MsgBox("An Error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' On Error Resume Next skips a failed launch without any message, leaving the form
        ' unchanged.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.net")
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Same silent handling as the other link: any launch error is skipped and nothing is shown
        ' to the user.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.com")
    End Sub
End Class
