''' <summary>
''' Start form that stores the chosen unit system as two opposite flags on Units, shows one of two
''' equation forms and closes the other, and hides Loader once it has loaded. In the code shown, the
''' two unit flags are only ever set together, so checking either unit button leaves one flag True
''' and the other False.
''' </summary>
Public Class main

    Private Sub SIRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadioButton.CheckedChanged
        Try
            If SIRadioButton.Checked = True Then
                ' Both flags are written so a True left by the US button cannot remain; the
                ' uncheck event of the other button changes nothing.
                Units.SIUnits = True
                Units.USUnits = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub USRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton.CheckedChanged
        If USRadioButton.Checked = True Then
            Units.USUnits = True
            Units.SIUnits = False
        End If
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' These are two separate checks, so with neither button checked the click does nothing.
        If RadioButton1.Checked = True Then
            equation2.Visible = True
            ' Closing the other form leaves only the chosen equation form open.
            Equation3.Close()
        End If
        If FRPDRadioButton.Checked = True Then
            Equation3.Visible = True
            equation2.Close()
        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Application.Exit()
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Errors are skipped so that a failure while hiding Loader cannot stop this form from
        ' loading.
        On Error Resume Next
        Loader.Visible = False
        Loader.Hide()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        ' Any error from starting the link target is ignored, so a failed click has no visible
        ' effect.
        Process.Start("www.garretor.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        Process.Start("www.garretor-net.example")
    End Sub
End Class
