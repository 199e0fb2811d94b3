<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm1))
        Me.SelectUnitsGroupBox = New System.Windows.Forms.GroupBox()
        Me.EnglishUnitsRadioButton = New System.Windows.Forms.RadioButton()
        Me.SIUnitsRadioButton = New System.Windows.Forms.RadioButton()
        Me.MassflowrateLabel1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DensityLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PressureDropLabel5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PumpingPowerLabel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.massflowrateTextBox = New System.Windows.Forms.TextBox()
        Me.DensityTextBox = New System.Windows.Forms.TextBox()
        Me.PressureDropTextBox = New System.Windows.Forms.TextBox()
        Me.PumpefficiencyTextBox = New System.Windows.Forms.TextBox()
        Me.PumpingPowerresultsLabel = New System.Windows.Forms.Label()
        Me.resultsLabel = New System.Windows.Forms.Label()
        Me.ResultsLabel1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SelectUnitsGroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SelectUnitsGroupBox
        '
        Me.SelectUnitsGroupBox.Controls.Add(Me.EnglishUnitsRadioButton)
        Me.SelectUnitsGroupBox.Controls.Add(Me.SIUnitsRadioButton)
        Me.SelectUnitsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectUnitsGroupBox.Location = New System.Drawing.Point(22, 22)
        Me.SelectUnitsGroupBox.Name = "SelectUnitsGroupBox"
        Me.SelectUnitsGroupBox.Size = New System.Drawing.Size(325, 54)
        Me.SelectUnitsGroupBox.TabIndex = 0
        Me.SelectUnitsGroupBox.TabStop = False
        Me.SelectUnitsGroupBox.Text = "Select Units of Measurement"
        '
        'EnglishUnitsRadioButton
        '
        Me.EnglishUnitsRadioButton.AutoSize = True
        Me.EnglishUnitsRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnglishUnitsRadioButton.Location = New System.Drawing.Point(74, 27)
        Me.EnglishUnitsRadioButton.Name = "EnglishUnitsRadioButton"
        Me.EnglishUnitsRadioButton.Size = New System.Drawing.Size(116, 17)
        Me.EnglishUnitsRadioButton.TabIndex = 1
        Me.EnglishUnitsRadioButton.Text = "English (U.S.) Units"
        Me.EnglishUnitsRadioButton.UseVisualStyleBackColor = True
        '
        'SIUnitsRadioButton
        '
        Me.SIUnitsRadioButton.AutoSize = True
        Me.SIUnitsRadioButton.Checked = True
        Me.SIUnitsRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIUnitsRadioButton.Location = New System.Drawing.Point(6, 27)
        Me.SIUnitsRadioButton.Name = "SIUnitsRadioButton"
        Me.SIUnitsRadioButton.Size = New System.Drawing.Size(62, 17)
        Me.SIUnitsRadioButton.TabIndex = 0
        Me.SIUnitsRadioButton.TabStop = True
        Me.SIUnitsRadioButton.Text = "SI Units"
        Me.SIUnitsRadioButton.UseVisualStyleBackColor = True
        '
        'MassflowrateLabel1
        '
        Me.MassflowrateLabel1.AutoSize = True
        Me.MassflowrateLabel1.Location = New System.Drawing.Point(177, 91)
        Me.MassflowrateLabel1.Name = "MassflowrateLabel1"
        Me.MassflowrateLabel1.Size = New System.Drawing.Size(29, 13)
        Me.MassflowrateLabel1.TabIndex = 1
        Me.MassflowrateLabel1.Text = "kg/s"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mass Flow Rate"
        '
        'DensityLabel
        '
        Me.DensityLabel.AutoSize = True
        Me.DensityLabel.Location = New System.Drawing.Point(177, 117)
        Me.DensityLabel.Name = "DensityLabel"
        Me.DensityLabel.Size = New System.Drawing.Size(38, 13)
        Me.DensityLabel.TabIndex = 3
        Me.DensityLabel.Text = "kg/m3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Density"
        '
        'PressureDropLabel5
        '
        Me.PressureDropLabel5.AutoSize = True
        Me.PressureDropLabel5.Location = New System.Drawing.Point(177, 147)
        Me.PressureDropLabel5.Name = "PressureDropLabel5"
        Me.PressureDropLabel5.Size = New System.Drawing.Size(26, 13)
        Me.PressureDropLabel5.TabIndex = 5
        Me.PressureDropLabel5.Text = "kPa"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Pressure Drop"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Pump Efficiency"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(177, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Normally between 0.8 to 0.85"
        '
        'PumpingPowerLabel
        '
        Me.PumpingPowerLabel.AutoSize = True
        Me.PumpingPowerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PumpingPowerLabel.ForeColor = System.Drawing.Color.Green
        Me.PumpingPowerLabel.Location = New System.Drawing.Point(177, 213)
        Me.PumpingPowerLabel.Name = "PumpingPowerLabel"
        Me.PumpingPowerLabel.Size = New System.Drawing.Size(30, 16)
        Me.PumpingPowerLabel.TabIndex = 9
        Me.PumpingPowerLabel.Text = "kW"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(27, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Pumping Power"
        '
        'CalculateButton
        '
        Me.CalculateButton.Location = New System.Drawing.Point(28, 253)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(71, 31)
        Me.CalculateButton.TabIndex = 11
        Me.CalculateButton.Text = "Calculate"
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(30, 298)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(69, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'massflowrateTextBox
        '
        Me.massflowrateTextBox.Location = New System.Drawing.Point(114, 88)
        Me.massflowrateTextBox.Name = "massflowrateTextBox"
        Me.massflowrateTextBox.Size = New System.Drawing.Size(57, 20)
        Me.massflowrateTextBox.TabIndex = 13
        Me.massflowrateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DensityTextBox
        '
        Me.DensityTextBox.Location = New System.Drawing.Point(114, 114)
        Me.DensityTextBox.Name = "DensityTextBox"
        Me.DensityTextBox.Size = New System.Drawing.Size(57, 20)
        Me.DensityTextBox.TabIndex = 14
        Me.DensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PressureDropTextBox
        '
        Me.PressureDropTextBox.Location = New System.Drawing.Point(114, 140)
        Me.PressureDropTextBox.Name = "PressureDropTextBox"
        Me.PressureDropTextBox.Size = New System.Drawing.Size(57, 20)
        Me.PressureDropTextBox.TabIndex = 15
        Me.PressureDropTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PumpefficiencyTextBox
        '
        Me.PumpefficiencyTextBox.Location = New System.Drawing.Point(114, 166)
        Me.PumpefficiencyTextBox.Name = "PumpefficiencyTextBox"
        Me.PumpefficiencyTextBox.Size = New System.Drawing.Size(57, 20)
        Me.PumpefficiencyTextBox.TabIndex = 16
        Me.PumpefficiencyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PumpingPowerresultsLabel
        '
        Me.PumpingPowerresultsLabel.AutoSize = True
        Me.PumpingPowerresultsLabel.Location = New System.Drawing.Point(127, 215)
        Me.PumpingPowerresultsLabel.Name = "PumpingPowerresultsLabel"
        Me.PumpingPowerresultsLabel.Size = New System.Drawing.Size(0, 13)
        Me.PumpingPowerresultsLabel.TabIndex = 17
        '
        'resultsLabel
        '
        Me.resultsLabel.AutoSize = True
        Me.resultsLabel.Location = New System.Drawing.Point(127, 213)
        Me.resultsLabel.Name = "resultsLabel"
        Me.resultsLabel.Size = New System.Drawing.Size(0, 13)
        Me.resultsLabel.TabIndex = 18
        '
        'ResultsLabel1
        '
        Me.ResultsLabel1.AutoSize = True
        Me.ResultsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsLabel1.ForeColor = System.Drawing.Color.Green
        Me.ResultsLabel1.Location = New System.Drawing.Point(127, 215)
        Me.ResultsLabel1.Name = "ResultsLabel1"
        Me.ResultsLabel1.Size = New System.Drawing.Size(11, 13)
        Me.ResultsLabel1.TabIndex = 19
        Me.ResultsLabel1.Text = "-"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(180, 253)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 331)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 12)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Copyright © 2007-2013 by Jane Doe, Example Tools Ltd."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(180, 298)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.vendor-one.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(180, 315)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 25
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.vendor-two.example"
        '
        'MainForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 347)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ResultsLabel1)
        Me.Controls.Add(Me.resultsLabel)
        Me.Controls.Add(Me.PumpingPowerresultsLabel)
        Me.Controls.Add(Me.PumpefficiencyTextBox)
        Me.Controls.Add(Me.PressureDropTextBox)
        Me.Controls.Add(Me.DensityTextBox)
        Me.Controls.Add(Me.massflowrateTextBox)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PumpingPowerLabel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PressureDropLabel5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DensityLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MassflowrateLabel1)
        Me.Controls.Add(Me.SelectUnitsGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fluid Pumping Power Calculator"
        Me.SelectUnitsGroupBox.ResumeLayout(False)
        Me.SelectUnitsGroupBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectUnitsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EnglishUnitsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SIUnitsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MassflowrateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DensityLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PressureDropLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PumpingPowerLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents massflowrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PressureDropTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PumpefficiencyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PumpingPowerresultsLabel As System.Windows.Forms.Label
    Friend WithEvents resultsLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsLabel1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

End Class
