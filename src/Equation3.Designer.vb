<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Equation3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Equation3))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CalculateE3Button = New System.Windows.Forms.Button()
        Me.ClearE3Button = New System.Windows.Forms.Button()
        Me.BackE3Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MotorEE3TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PumpEE3TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FRE3TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FRE3UnitLabel = New System.Windows.Forms.Label()
        Me.MassE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.VolE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PDE3UnitLabel = New System.Windows.Forms.Label()
        Me.PDE3TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DensityE3TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DensityUnitE3Label = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CalculateE3Button)
        Me.GroupBox1.Controls.Add(Me.ClearE3Button)
        Me.GroupBox1.Controls.Add(Me.BackE3Button)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.MotorEE3TextBox)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PumpEE3TextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FRE3TextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FRE3UnitLabel)
        Me.GroupBox1.Controls.Add(Me.MassE2RadioButton)
        Me.GroupBox1.Controls.Add(Me.VolE2RadioButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PDE3UnitLabel)
        Me.GroupBox1.Controls.Add(Me.PDE3TextBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DensityE3TextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DensityUnitE3Label)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 338)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Flow Rate and Pressure Drop"
        '
        'CalculateE3Button
        '
        Me.CalculateE3Button.Image = CType(resources.GetObject("CalculateE3Button.Image"), System.Drawing.Image)
        Me.CalculateE3Button.Location = New System.Drawing.Point(9, 218)
        Me.CalculateE3Button.Name = "CalculateE3Button"
        Me.CalculateE3Button.Size = New System.Drawing.Size(62, 42)
        Me.CalculateE3Button.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.CalculateE3Button, "Calculate")
        Me.CalculateE3Button.UseVisualStyleBackColor = True
        '
        'ClearE3Button
        '
        Me.ClearE3Button.Image = CType(resources.GetObject("ClearE3Button.Image"), System.Drawing.Image)
        Me.ClearE3Button.Location = New System.Drawing.Point(135, 218)
        Me.ClearE3Button.Name = "ClearE3Button"
        Me.ClearE3Button.Size = New System.Drawing.Size(62, 42)
        Me.ClearE3Button.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.ClearE3Button, "Clear")
        Me.ClearE3Button.UseVisualStyleBackColor = True
        '
        'BackE3Button
        '
        Me.BackE3Button.Image = CType(resources.GetObject("BackE3Button.Image"), System.Drawing.Image)
        Me.BackE3Button.Location = New System.Drawing.Point(271, 218)
        Me.BackE3Button.Name = "BackE3Button"
        Me.BackE3Button.Size = New System.Drawing.Size(62, 42)
        Me.BackE3Button.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.BackE3Button, "Back")
        Me.BackE3Button.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(192, 260)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(5, 296)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 38
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.garretor.net"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(5, 283)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor.com"
        '
        'MotorEE3TextBox
        '
        Me.MotorEE3TextBox.Location = New System.Drawing.Point(143, 172)
        Me.MotorEE3TextBox.Name = "MotorEE3TextBox"
        Me.MotorEE3TextBox.Size = New System.Drawing.Size(57, 20)
        Me.MotorEE3TextBox.TabIndex = 35
        Me.MotorEE3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Motor Efficiency"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(221, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "%"
        '
        'PumpEE3TextBox
        '
        Me.PumpEE3TextBox.Location = New System.Drawing.Point(143, 146)
        Me.PumpEE3TextBox.Name = "PumpEE3TextBox"
        Me.PumpEE3TextBox.Size = New System.Drawing.Size(57, 20)
        Me.PumpEE3TextBox.TabIndex = 32
        Me.PumpEE3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Pump Efficiency"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(221, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "%"
        '
        'FRE3TextBox
        '
        Me.FRE3TextBox.Location = New System.Drawing.Point(143, 94)
        Me.FRE3TextBox.Name = "FRE3TextBox"
        Me.FRE3TextBox.Size = New System.Drawing.Size(57, 20)
        Me.FRE3TextBox.TabIndex = 29
        Me.FRE3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Flow Rate"
        '
        'FRE3UnitLabel
        '
        Me.FRE3UnitLabel.AutoSize = True
        Me.FRE3UnitLabel.Location = New System.Drawing.Point(221, 101)
        Me.FRE3UnitLabel.Name = "FRE3UnitLabel"
        Me.FRE3UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FRE3UnitLabel.TabIndex = 27
        Me.FRE3UnitLabel.Text = "-"
        '
        'MassE2RadioButton
        '
        Me.MassE2RadioButton.AutoSize = True
        Me.MassE2RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MassE2RadioButton.Location = New System.Drawing.Point(224, 64)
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
        Me.VolE2RadioButton.Location = New System.Drawing.Point(143, 64)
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
        Me.Label3.Location = New System.Drawing.Point(6, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Flow Rate Basis"
        '
        'PDE3UnitLabel
        '
        Me.PDE3UnitLabel.AutoSize = True
        Me.PDE3UnitLabel.Location = New System.Drawing.Point(221, 28)
        Me.PDE3UnitLabel.Name = "PDE3UnitLabel"
        Me.PDE3UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PDE3UnitLabel.TabIndex = 20
        Me.PDE3UnitLabel.Text = "-"
        '
        'PDE3TextBox
        '
        Me.PDE3TextBox.Location = New System.Drawing.Point(143, 21)
        Me.PDE3TextBox.Name = "PDE3TextBox"
        Me.PDE3TextBox.Size = New System.Drawing.Size(57, 20)
        Me.PDE3TextBox.TabIndex = 19
        Me.PDE3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Pressure Drop"
        '
        'DensityE3TextBox
        '
        Me.DensityE3TextBox.Enabled = False
        Me.DensityE3TextBox.Location = New System.Drawing.Point(143, 120)
        Me.DensityE3TextBox.Name = "DensityE3TextBox"
        Me.DensityE3TextBox.Size = New System.Drawing.Size(57, 20)
        Me.DensityE3TextBox.TabIndex = 17
        Me.DensityE3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Density"
        '
        'DensityUnitE3Label
        '
        Me.DensityUnitE3Label.AutoSize = True
        Me.DensityUnitE3Label.Location = New System.Drawing.Point(221, 124)
        Me.DensityUnitE3Label.Name = "DensityUnitE3Label"
        Me.DensityUnitE3Label.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitE3Label.TabIndex = 15
        Me.DensityUnitE3Label.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(319, 12)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Copyright © 2007-2013 by Syribex Brinerel, GarreTor Enigneering Software"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Equation3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 352)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Equation3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pumping Power Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ClearE3Button As System.Windows.Forms.Button
    Friend WithEvents BackE3Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MotorEE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PumpEE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FRE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FRE3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents MassE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents VolE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PDE3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents PDE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DensityE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DensityUnitE3Label As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CalculateE3Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
