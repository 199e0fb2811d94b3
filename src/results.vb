''' <summary>
''' Shows three columns of results when the form loads, each column made of four shared strings from
''' Units joined with line breaks. Its two links open targets through the shell, and its button
''' closes the form.
''' </summary>
Public Class results

    Private Sub results_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception while filling the labels shows a critical message instead, and labels
        ' already set keep their new text.
        Try
            'P values
            PHPLabel.Text = P1 + vbCrLf + P2 + vbCrLf + P3 + vbCrLf + P4
            'S values
            SPLabel.Text = S1 + vbCrLf + S2 + vbCrLf + S3 + vbCrLf + S4
            'M values
            Label4.Text = M1 + vbCrLf + M2 + vbCrLf + M3 + vbCrLf + M4
        Catch ex As Exception
            MsgBox("An error has occurred " + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' If the shell cannot open the target, the error is silently skipped.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.calcsoft.example")
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("www2.calcsoft.example")
    End Sub
  
    Private Sub BackE3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackE3Button.Click
        Me.Close()
    End Sub

End Class
