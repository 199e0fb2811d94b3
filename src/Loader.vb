''' <summary>
''' The first window. Each button opens one calculator, whose Load hides this form.
''' </summary>
Public Class Loader

    Private Sub MainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainButton.Click
        main.Visible = True
    End Sub

    Private Sub MainForm1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainForm1Button.Click
        MainForm1.Visible = True
    End Sub
End Class
