<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Loader
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainButton = New System.Windows.Forms.Button()
        Me.MainForm1Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MainButton
        '
        Me.MainButton.Location = New System.Drawing.Point(12, 12)
        Me.MainButton.Name = "MainButton"
        Me.MainButton.Size = New System.Drawing.Size(260, 35)
        Me.MainButton.TabIndex = 0
        Me.MainButton.Text = "Power Pump Calculator"
        Me.MainButton.UseVisualStyleBackColor = True
        '
        'MainForm1Button
        '
        Me.MainForm1Button.Location = New System.Drawing.Point(12, 53)
        Me.MainForm1Button.Name = "MainForm1Button"
        Me.MainForm1Button.Size = New System.Drawing.Size(260, 35)
        Me.MainForm1Button.TabIndex = 1
        Me.MainForm1Button.Text = "Fluid Pumping Power Calculator"
        Me.MainForm1Button.UseVisualStyleBackColor = True
        '
        'Loader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 100)
        Me.Controls.Add(Me.MainButton)
        Me.Controls.Add(Me.MainForm1Button)
        Me.MaximizeBox = False
        Me.Name = "Loader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pumping Power Calculator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainButton As System.Windows.Forms.Button
    Friend WithEvents MainForm1Button As System.Windows.Forms.Button
End Class
