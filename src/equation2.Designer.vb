<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class equation2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(equation2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CalcualteE2Button = New System.Windows.Forms.Button()
        Me.ClearE2Button = New System.Windows.Forms.Button()
        Me.BackE2Button = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MotorEE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PumpEE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FRE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FRE2UnitLabel = New System.Windows.Forms.Label()
        Me.MassE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.VolE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GravityE2UnitLabel = New System.Windows.Forms.Label()
        Me.GravityE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PHE2UnitLabel = New System.Windows.Forms.Label()
        Me.PHE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DensityE2TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DensityUnitE2Label = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CalcualteE2Button)
        Me.GroupBox1.Controls.Add(Me.ClearE2Button)
        Me.GroupBox1.Controls.Add(Me.BackE2Button)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.MotorEE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PumpEE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FRE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FRE2UnitLabel)
        Me.GroupBox1.Controls.Add(Me.MassE2RadioButton)
        Me.GroupBox1.Controls.Add(Me.VolE2RadioButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.GravityE2UnitLabel)
        Me.GroupBox1.Controls.Add(Me.GravityE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PHE2UnitLabel)
        Me.GroupBox1.Controls.Add(Me.PHE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DensityE2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DensityUnitE2Label)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 369)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Flow Rate, Density and Pump Head"
        '
        'CalcualteE2Button
        '
        Me.CalcualteE2Button.Image = CType(resources.GetObject("CalcualteE2Button.Image"), System.Drawing.Image)
        Me.CalcualteE2Button.Location = New System.Drawing.Point(13, 256)
        Me.CalcualteE2Button.Name = "CalcualteE2Button"
        Me.CalcualteE2Button.Size = New System.Drawing.Size(62, 42)
        Me.CalcualteE2Button.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.CalcualteE2Button, "Calculate")
        Me.CalcualteE2Button.UseVisualStyleBackColor = True
        '
        'ClearE2Button
        '
        Me.ClearE2Button.Image = CType(resources.GetObject("ClearE2Button.Image"), System.Drawing.Image)
        Me.ClearE2Button.Location = New System.Drawing.Point(142, 256)
        Me.ClearE2Button.Name = "ClearE2Button"
        Me.ClearE2Button.Size = New System.Drawing.Size(62, 42)
        Me.ClearE2Button.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.ClearE2Button, "Clear")
        Me.ClearE2Button.UseVisualStyleBackColor = True
        '
        'BackE2Button
        '
        Me.BackE2Button.Image = CType(resources.GetObject("BackE2Button.Image"), System.Drawing.Image)
        Me.BackE2Button.Location = New System.Drawing.Point(274, 252)
        Me.BackE2Button.Name = "BackE2Button"
        Me.BackE2Button.Size = New System.Drawing.Size(62, 42)
        Me.BackE2Button.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.BackE2Button, "Back")
        Me.BackE2Button.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(9, 335)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 38
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.garretor.net"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 322)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor.com"
        '
        'MotorEE2TextBox
        '
        Me.MotorEE2TextBox.Location = New System.Drawing.Point(147, 216)
        Me.MotorEE2TextBox.Name = "MotorEE2TextBox"
        Me.MotorEE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.MotorEE2TextBox.TabIndex = 35
        Me.MotorEE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Motor Efficiency"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(225, 222)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "%"
        '
        'PumpEE2TextBox
        '
        Me.PumpEE2TextBox.Location = New System.Drawing.Point(147, 190)
        Me.PumpEE2TextBox.Name = "PumpEE2TextBox"
        Me.PumpEE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.PumpEE2TextBox.TabIndex = 32
        Me.PumpEE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Pump Efficiency"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(225, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "%"
        '
        'FRE2TextBox
        '
        Me.FRE2TextBox.Location = New System.Drawing.Point(147, 165)
        Me.FRE2TextBox.Name = "FRE2TextBox"
        Me.FRE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.FRE2TextBox.TabIndex = 29
        Me.FRE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Flow Rate"
        '
        'FRE2UnitLabel
        '
        Me.FRE2UnitLabel.AutoSize = True
        Me.FRE2UnitLabel.Location = New System.Drawing.Point(225, 168)
        Me.FRE2UnitLabel.Name = "FRE2UnitLabel"
        Me.FRE2UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FRE2UnitLabel.TabIndex = 27
        Me.FRE2UnitLabel.Text = "-"
        '
        'MassE2RadioButton
        '
        Me.MassE2RadioButton.AutoSize = True
        Me.MassE2RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MassE2RadioButton.Location = New System.Drawing.Point(228, 127)
        Me.MassE2RadioButton.Name = "MassE2RadioButton"
        Me.MassE2RadioButton.Size = New System.Drawing.Size(59, 19)
        Me.MassE2RadioButton.TabIndex = 26
        Me.MassE2RadioButton.Text = "Mass"
        Me.MassE2RadioButton.UseVisualStyleBackColor = True
        '
        'VolE2RadioButton
        '
        Me.VolE2RadioButton.AutoSize = True
        Me.VolE2RadioButton.Checked = True
        Me.VolE2RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolE2RadioButton.Location = New System.Drawing.Point(147, 125)
        Me.VolE2RadioButton.Name = "VolE2RadioButton"
        Me.VolE2RadioButton.Size = New System.Drawing.Size(73, 19)
        Me.VolE2RadioButton.TabIndex = 25
        Me.VolE2RadioButton.TabStop = True
        Me.VolE2RadioButton.Text = "Volume"
        Me.VolE2RadioButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label3.Location = New System.Drawing.Point(10, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Flow Rate Basis"
        '
        'GravityE2UnitLabel
        '
        Me.GravityE2UnitLabel.AutoSize = True
        Me.GravityE2UnitLabel.Location = New System.Drawing.Point(225, 90)
        Me.GravityE2UnitLabel.Name = "GravityE2UnitLabel"
        Me.GravityE2UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.GravityE2UnitLabel.TabIndex = 23
        Me.GravityE2UnitLabel.Text = "-"
        '
        'GravityE2TextBox
        '
        Me.GravityE2TextBox.Location = New System.Drawing.Point(147, 83)
        Me.GravityE2TextBox.Name = "GravityE2TextBox"
        Me.GravityE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.GravityE2TextBox.TabIndex = 22
        Me.GravityE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Gravity"
        '
        'PHE2UnitLabel
        '
        Me.PHE2UnitLabel.AutoSize = True
        Me.PHE2UnitLabel.Location = New System.Drawing.Point(225, 64)
        Me.PHE2UnitLabel.Name = "PHE2UnitLabel"
        Me.PHE2UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PHE2UnitLabel.TabIndex = 20
        Me.PHE2UnitLabel.Text = "-"
        '
        'PHE2TextBox
        '
        Me.PHE2TextBox.Location = New System.Drawing.Point(147, 57)
        Me.PHE2TextBox.Name = "PHE2TextBox"
        Me.PHE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.PHE2TextBox.TabIndex = 19
        Me.PHE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Pump Head"
        '
        'DensityE2TextBox
        '
        Me.DensityE2TextBox.Location = New System.Drawing.Point(147, 31)
        Me.DensityE2TextBox.Name = "DensityE2TextBox"
        Me.DensityE2TextBox.Size = New System.Drawing.Size(57, 20)
        Me.DensityE2TextBox.TabIndex = 17
        Me.DensityE2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Density"
        '
        'DensityUnitE2Label
        '
        Me.DensityUnitE2Label.AutoSize = True
        Me.DensityUnitE2Label.Location = New System.Drawing.Point(225, 34)
        Me.DensityUnitE2Label.Name = "DensityUnitE2Label"
        Me.DensityUnitE2Label.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitE2Label.TabIndex = 15
        Me.DensityUnitE2Label.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 354)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(319, 12)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Copyright © 2007-2013 by GalsaRia, GarreTor Enigneering Software"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(194, 294)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'equation2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 384)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "equation2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pumping Power Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DensityE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DensityUnitE2Label As System.Windows.Forms.Label
    Friend WithEvents PHE2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents PHE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MassE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents VolE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GravityE2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents GravityE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MotorEE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PumpEE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FRE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FRE2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ClearE2Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BackE2Button As System.Windows.Forms.Button
    Friend WithEvents CalcualteE2Button As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
