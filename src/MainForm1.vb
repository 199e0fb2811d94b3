''' <summary>
''' Windows form that works out pump power from mass flow rate, density, pressure drop and pump
''' efficiency typed into text boxes. The SI radio button's state picks both the unit captions
''' beside the inputs and the formula used by the calculate handler, so captions and results agree.
''' The English formula converts its inputs to SI, then turns the kW result into Btu/h. Other
''' handlers confirm before quitting, open two web links and hide the Loader control at load.
''' </summary>
Public Class MainForm1

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub SIUnitsRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIUnitsRadioButton.CheckedChanged

        Try
            ' Both checks run, so the captions follow whichever radio button is checked.
            If SIUnitsRadioButton.Checked = True Then
                massflowrateLabel1.Text = "kg/s"
                DensityLabel.Text = "kg/m3"
                PressureDropLabel5.Text = "kPa"
                PumpingPowerLabel.Text = "kW"
            End If

            If EnglishUnitsRadioButton.Checked = True Then
                massflowrateLabel1.Text = "lb/s"
                DensityLabel.Text = "lb/ft3"
                PressureDropLabel5.Text = "psi"
                PumpingPowerLabel.Text = "Btu/h"
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click

        ' Text that does not convert is reported and no new result is shown. A zero density or
        ' efficiency gives Infinity or NaN, not an error.
        On Error GoTo ConversionError
        Dim MassFlowRate, Density, PressureDrop, PumpEfficiency, PumpingPower As Double

        MassFlowRate = massflowrateTextBox.Text
        Density = DensityTextBox.Text
        PressureDrop = PressureDropTextBox.Text
        PumpEfficiency = PumpefficiencyTextBox.Text

        If SIUnitsRadioButton.Checked = True Then
            ' Power is flow times pressure drop over density times efficiency, so kg/s, kPa and
            ' kg/m3 give kW; 2 kg/s, 100 kPa, 1000 kg/m3 and 0.8 give 0.25.
            PumpingPower = MassFlowRate * PressureDrop / (Density * PumpEfficiency)
        Else
            ' The factors turn lb into kg, psi into kPa, lb/ft3 into kg/m3 and kW into Btu/h; 1
            ' lb/s, 1 psi, 1 lb/ft3 and efficiency 1 give about 666.2.
            PumpingPower = MassFlowRate * 0.453592 * (PressureDrop * 6.89476) / (Density * 16.0185 * PumpEfficiency) * 3412.14
        End If
        ' The "standard" format shows thousands separators and two decimals.
        ResultsLabel1.Text = Format(PumpingPower, "standard")
        Exit Sub
ConversionError:
        MsgBox("An Error has occurred " & Err.Description, MsgBoxStyle.Critical)

    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click

        On Error Resume Next
        Dim answer As Object

        answer = MsgBox("Are you sure you want to quit? ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Exit")
        ' End stops the application at once, without running the form's closing events.
        If answer = MsgBoxResult.Yes Then
            End
        End If
        If answer = MsgBoxResult.No Then
        Else
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        On Error Resume Next
        ' Errors from the shell launch are ignored.
        Process.Start("www.vendor-one.example")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        On Error Resume Next
        Process.Start("www.vendor-two.example")

    End Sub

    Private Sub MainForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Loader.Visible = False
            Loader.Hide()
        Catch ex As Exception

        End Try
    End Sub
End Class
