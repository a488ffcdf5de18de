Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'LabelAllDataLambda4Val
        '
        Me.LabelAllDataLambda4Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda4Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda4Val.Location = New System.Drawing.Point(279, 137)
        Me.LabelAllDataLambda4Val.Name = "LabelAllDataLambda4Val"
        Me.LabelAllDataLambda4Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda4Val.TabIndex = 80
        Me.LabelAllDataLambda4Val.Text = "---"
        '
        'LabelAllDataLambda4Lbl
        '
        Me.LabelAllDataLambda4Lbl.AutoSize = True
        Me.LabelAllDataLambda4Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda4Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda4Lbl.Location = New System.Drawing.Point(14, 137)
        Me.LabelAllDataLambda4Lbl.Name = "LabelAllDataLambda4Lbl"
        Me.LabelAllDataLambda4Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda4Lbl.TabIndex = 79
        Me.LabelAllDataLambda4Lbl.Text = "Lambda4:"
        '
        'LabelAllDataLambda3Val
        '
        Me.LabelAllDataLambda3Val.AutoSize = True
        Me.LabelAllDataLambda3Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda3Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda3Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda3Val.Location = New System.Drawing.Point(279, 108)
        Me.LabelAllDataLambda3Val.Name = "LabelAllDataLambda3Val"
        Me.LabelAllDataLambda3Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda3Val.TabIndex = 78
        Me.LabelAllDataLambda3Val.Text = "---"
        '
        'LabelAllDataLambda3Lbl
        '
        Me.LabelAllDataLambda3Lbl.AutoSize = True
        Me.LabelAllDataLambda3Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda3Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda3Lbl.Location = New System.Drawing.Point(14, 108)
        Me.LabelAllDataLambda3Lbl.Name = "LabelAllDataLambda3Lbl"
        Me.LabelAllDataLambda3Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda3Lbl.TabIndex = 77
        Me.LabelAllDataLambda3Lbl.Text = "Lambda3:"
        '
        'LabelAllDataLambda2Val
        '
        Me.LabelAllDataLambda2Val.AutoSize = True
        Me.LabelAllDataLambda2Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda2Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda2Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda2Val.Location = New System.Drawing.Point(279, 79)
        Me.LabelAllDataLambda2Val.Name = "LabelAllDataLambda2Val"
        Me.LabelAllDataLambda2Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda2Val.TabIndex = 76
        Me.LabelAllDataLambda2Val.Text = "---"
        '
        'LabelAllDataLambda2Lbl
        '
        Me.LabelAllDataLambda2Lbl.AutoSize = True
        Me.LabelAllDataLambda2Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda2Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda2Lbl.Location = New System.Drawing.Point(14, 79)
        Me.LabelAllDataLambda2Lbl.Name = "LabelAllDataLambda2Lbl"
        Me.LabelAllDataLambda2Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda2Lbl.TabIndex = 75
        Me.LabelAllDataLambda2Lbl.Text = "Lambda2:"
        '
        'LabelAllDataLambda1Val
        '
        Me.LabelAllDataLambda1Val.AutoSize = True
        Me.LabelAllDataLambda1Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda1Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda1Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda1Val.Location = New System.Drawing.Point(279, 50)
        Me.LabelAllDataLambda1Val.Name = "LabelAllDataLambda1Val"
        Me.LabelAllDataLambda1Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda1Val.TabIndex = 74
        Me.LabelAllDataLambda1Val.Text = "---"
        '
        'LabelAllDataLambda1Lbl
        '
        Me.LabelAllDataLambda1Lbl.AutoSize = True
        Me.LabelAllDataLambda1Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda1Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda1Lbl.Location = New System.Drawing.Point(14, 50)
        Me.LabelAllDataLambda1Lbl.Name = "LabelAllDataLambda1Lbl"
        Me.LabelAllDataLambda1Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda1Lbl.TabIndex = 44
        Me.LabelAllDataLambda1Lbl.Text = "Lambda1:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.LabelAllDataR2RPMVal)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataR2RPMLbl)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataL2RPMVal)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataL2RPMLbl)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataR1RPMVal)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataR1RPMLbl)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataL1RPMVal)
        Me.GroupBox2.Controls.Add(Me.LabelAllDataL1RPMLbl)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(44, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(388, 371)
        Me.GroupBox2.TabIndex = 86
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RPM Live"
        '
        'LabelAllDataR2RPMVal
        '
        Me.LabelAllDataR2RPMVal.AutoSize = True
        Me.LabelAllDataR2RPMVal.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataR2RPMVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataR2RPMVal.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataR2RPMVal.Location = New System.Drawing.Point(279, 137)
        Me.LabelAllDataR2RPMVal.Name = "LabelAllDataR2RPMVal"
        Me.LabelAllDataR2RPMVal.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataR2RPMVal.TabIndex = 80
        Me.LabelAllDataR2RPMVal.Text = "---"
        '
        'LabelAllDataR2RPMLbl
        '
        Me.LabelAllDataR2RPMLbl.AutoSize = True
        Me.LabelAllDataR2RPMLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataR2RPMLbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataR2RPMLbl.Location = New System.Drawing.Point(14, 137)
        Me.LabelAllDataR2RPMLbl.Name = "LabelAllDataR2RPMLbl"
        Me.LabelAllDataR2RPMLbl.Size = New System.Drawing.Size(102, 29)
        Me.LabelAllDataR2RPMLbl.TabIndex = 79
        Me.LabelAllDataR2RPMLbl.Text = "R2RPM:"
        '
        'LabelAllDataL2RPMVal
        '
        Me.LabelAllDataL2RPMVal.AutoSize = True
        Me.LabelAllDataL2RPMVal.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataL2RPMVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataL2RPMVal.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataL2RPMVal.Location = New System.Drawing.Point(279, 108)
        Me.LabelAllDataL2RPMVal.Name = "LabelAllDataL2RPMVal"
        Me.LabelAllDataL2RPMVal.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataL2RPMVal.TabIndex = 78
        Me.LabelAllDataL2RPMVal.Text = "---"
        '
        'LabelAllDataL2RPMLbl
        '
        Me.LabelAllDataL2RPMLbl.AutoSize = True
        Me.LabelAllDataL2RPMLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataL2RPMLbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataL2RPMLbl.Location = New System.Drawing.Point(14, 108)
        Me.LabelAllDataL2RPMLbl.Name = "LabelAllDataL2RPMLbl"
        Me.LabelAllDataL2RPMLbl.Size = New System.Drawing.Size(98, 29)
        Me.LabelAllDataL2RPMLbl.TabIndex = 77
        Me.LabelAllDataL2RPMLbl.Text = "L2RPM:"
        '
        'LabelAllDataR1RPMVal
        '
        Me.LabelAllDataR1RPMVal.AutoSize = True
        Me.LabelAllDataR1RPMVal.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataR1RPMVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataR1RPMVal.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataR1RPMVal.Location = New System.Drawing.Point(279, 79)
        Me.LabelAllDataR1RPMVal.Name = "LabelAllDataR1RPMVal"
        Me.LabelAllDataR1RPMVal.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataR1RPMVal.TabIndex = 76
        Me.LabelAllDataR1RPMVal.Text = "---"
        '
        'LabelAllDataR1RPMLbl
        '
        Me.LabelAllDataR1RPMLbl.AutoSize = True
        Me.LabelAllDataR1RPMLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataR1RPMLbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataR1RPMLbl.Location = New System.Drawing.Point(14, 79)
        Me.LabelAllDataR1RPMLbl.Name = "LabelAllDataR1RPMLbl"
        Me.LabelAllDataR1RPMLbl.Size = New System.Drawing.Size(102, 29)
        Me.LabelAllDataR1RPMLbl.TabIndex = 75
        Me.LabelAllDataR1RPMLbl.Text = "R1RPM:"
        '
        'LabelAllDataL1RPMVal
        '
        Me.LabelAllDataL1RPMVal.AutoSize = True
        Me.LabelAllDataL1RPMVal.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataL1RPMVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataL1RPMVal.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataL1RPMVal.Location = New System.Drawing.Point(279, 50)
        Me.LabelAllDataL1RPMVal.Name = "LabelAllDataL1RPMVal"
        Me.LabelAllDataL1RPMVal.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataL1RPMVal.TabIndex = 74
        Me.LabelAllDataL1RPMVal.Text = "---"
        '
        'LabelAllDataL1RPMLbl
        '
        Me.LabelAllDataL1RPMLbl.AutoSize = True
        Me.LabelAllDataL1RPMLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataL1RPMLbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataL1RPMLbl.Location = New System.Drawing.Point(14, 50)
        Me.LabelAllDataL1RPMLbl.Name = "LabelAllDataL1RPMLbl"
        Me.LabelAllDataL1RPMLbl.Size = New System.Drawing.Size(98, 29)
        Me.LabelAllDataL1RPMLbl.TabIndex = 44
        Me.LabelAllDataL1RPMLbl.Text = "L1RPM:"
        '
        'TabAnalyze
        '
        Me.TabAnalyze.BackColor = System.Drawing.Color.Black
        Me.TabAnalyze.Controls.Add(Me.GroupBox16)
        Me.TabAnalyze.Location = New System.Drawing.Point(4, 34)
        Me.TabAnalyze.Margin = New System.Windows.Forms.Padding(2)
        Me.TabAnalyze.Name = "TabAnalyze"
        Me.TabAnalyze.Size = New System.Drawing.Size(1909, 1019)
        Me.TabAnalyze.TabIndex = 19
        Me.TabAnalyze.Text = "Analyze"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Black
        Me.GroupBox16.Controls.Add(Me.Button1)
        Me.GroupBox16.Controls.Add(Me.Label93)
        Me.GroupBox16.Controls.Add(Me.Label23)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownAnalyzeRPM2)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownAnalyzeRPM1)
        Me.GroupBox16.Controls.Add(Me.LabelAnalyzeTorque3)
        Me.GroupBox16.Controls.Add(Me.Label95)
        Me.GroupBox16.Controls.Add(Me.LabelAnalyzeTorque2)
        Me.GroupBox16.Controls.Add(Me.Label138)
        Me.GroupBox16.Controls.Add(Me.LabelAnalyzeTorque1)
        Me.GroupBox16.Controls.Add(Me.Label147)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox16.Location = New System.Drawing.Point(46, 33)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(431, 371)
        Me.GroupBox16.TabIndex = 87
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Torque Analyze"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(225, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 46)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(26, 73)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(135, 29)
        Me.Label93.TabIndex = 82
        Me.Label93.Text = "From RPM:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(26, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(108, 29)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "To RPM:"
        '
        'NumericUpDownAnalyzeRPM2
        '
        Me.NumericUpDownAnalyzeRPM2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM2.Location = New System.Drawing.Point(275, 139)
        Me.NumericUpDownAnalyzeRPM2.Maximum = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM2.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM2.Name = "NumericUpDownAnalyzeRPM2"
        Me.NumericUpDownAnalyzeRPM2.Size = New System.Drawing.Size(120, 44)
        Me.NumericUpDownAnalyzeRPM2.TabIndex = 80
        Me.NumericUpDownAnalyzeRPM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnalyzeRPM2.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'NumericUpDownAnalyzeRPM1
        '
        Me.NumericUpDownAnalyzeRPM1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM1.Location = New System.Drawing.Point(275, 73)
        Me.NumericUpDownAnalyzeRPM1.Maximum = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM1.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownAnalyzeRPM1.Name = "NumericUpDownAnalyzeRPM1"
        Me.NumericUpDownAnalyzeRPM1.Size = New System.Drawing.Size(120, 44)
        Me.NumericUpDownAnalyzeRPM1.TabIndex = 79
        Me.NumericUpDownAnalyzeRPM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnalyzeRPM1.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'LabelAnalyzeTorque3
        '
        Me.LabelAnalyzeTorque3.AutoSize = True
        Me.LabelAnalyzeTorque3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAnalyzeTorque3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalyzeTorque3.ForeColor = System.Drawing.Color.White
        Me.LabelAnalyzeTorque3.Location = New System.Drawing.Point(344, 325)
        Me.LabelAnalyzeTorque3.Name = "LabelAnalyzeTorque3"
        Me.LabelAnalyzeTorque3.Size = New System.Drawing.Size(37, 29)
        Me.LabelAnalyzeTorque3.TabIndex = 78
        Me.LabelAnalyzeTorque3.Text = "---"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(26, 325)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(219, 29)
        Me.Label95.TabIndex = 77
        Me.Label95.Text = "Test3 Torque AVG:"
        '
        'LabelAnalyzeTorque2
        '
        Me.LabelAnalyzeTorque2.AutoSize = True
        Me.LabelAnalyzeTorque2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAnalyzeTorque2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalyzeTorque2.ForeColor = System.Drawing.Color.White
        Me.LabelAnalyzeTorque2.Location = New System.Drawing.Point(344, 296)
        Me.LabelAnalyzeTorque2.Name = "LabelAnalyzeTorque2"
        Me.LabelAnalyzeTorque2.Size = New System.Drawing.Size(37, 29)
        Me.LabelAnalyzeTorque2.TabIndex = 76
        Me.LabelAnalyzeTorque2.Text = "---"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(26, 296)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(219, 29)
        Me.Label138.TabIndex = 75
        Me.Label138.Text = "Test2 Torque AVG:"
        '
        'LabelAnalyzeTorque1
        '
        Me.LabelAnalyzeTorque1.AutoSize = True
        Me.LabelAnalyzeTorque1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAnalyzeTorque1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalyzeTorque1.ForeColor = System.Drawing.Color.White
        Me.LabelAnalyzeTorque1.Location = New System.Drawing.Point(344, 267)
        Me.LabelAnalyzeTorque1.Name = "LabelAnalyzeTorque1"
        Me.LabelAnalyzeTorque1.Size = New System.Drawing.Size(37, 29)
        Me.LabelAnalyzeTorque1.TabIndex = 74
        Me.LabelAnalyzeTorque1.Text = "---"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(26, 267)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(281, 29)
        Me.Label147.TabIndex = 44
        Me.Label147.Text = "Current test Torque AVG:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RealtimeTestToolStripMenuItem, Me.GraphsToolStripMenuItem, Me.ConfigurationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1922, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.CloseToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataFile1ToolStripMenuItem, Me.Datafile2ToolStripMenuItem, Me.Datafile3ToolStripMenuItem})
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'DataFile1ToolStripMenuItem
        '
        Me.DataFile1ToolStripMenuItem.Name = "DataFile1ToolStripMenuItem"
        Me.DataFile1ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.DataFile1ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.DataFile1ToolStripMenuItem.Text = "Datafile 1 "
        '
        'Datafile2ToolStripMenuItem
        '
        Me.Datafile2ToolStripMenuItem.Name = "Datafile2ToolStripMenuItem"
        Me.Datafile2ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.Datafile2ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Datafile2ToolStripMenuItem.Text = "Datafile 2"
        '
        'Datafile3ToolStripMenuItem
        '
        Me.Datafile3ToolStripMenuItem.Name = "Datafile3ToolStripMenuItem"
        Me.Datafile3ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.Datafile3ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Datafile3ToolStripMenuItem.Text = "Datafile 3"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem, Me.Datafile2ToolStripMenuItem1, Me.Datafile3ToolStripMenuItem1})
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem
        '
        Me.Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem.Enabled = False
        Me.Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem.Name = "Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem"
        Me.Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem.Size = New System.Drawing.Size(495, 22)
        Me.Datafile1CannotBeClosedWillBeReplacedByNewTestOrOpeningANewFileToolStripMenuItem.Text = "Datafile 1 cannot be closed (will be replaced by a new test or opening a new file)"
        '
        'Datafile2ToolStripMenuItem1
        '
        Me.Datafile2ToolStripMenuItem1.Name = "Datafile2ToolStripMenuItem1"
        Me.Datafile2ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.Datafile2ToolStripMenuItem1.Size = New System.Drawing.Size(495, 22)
        Me.Datafile2ToolStripMenuItem1.Text = "Datafile 2"
        '
        'Datafile3ToolStripMenuItem1
        '
        Me.Datafile3ToolStripMenuItem1.Name = "Datafile3ToolStripMenuItem1"
        Me.Datafile3ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.Datafile3ToolStripMenuItem1.Size = New System.Drawing.Size(495, 22)
        Me.Datafile3ToolStripMenuItem1.Text = "Datafile 3"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Datafile1ToolStripMenuItem1, Me.Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem, Me.DynoConfigurationFileToolStripMenuItem1, Me.SaveDynoConfigurationFileToolStripMenuItem})
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'Datafile1ToolStripMenuItem1
        '
        Me.Datafile1ToolStripMenuItem1.Enabled = False
        Me.Datafile1ToolStripMenuItem1.Name = "Datafile1ToolStripMenuItem1"
        Me.Datafile1ToolStripMenuItem1.Size = New System.Drawing.Size(431, 22)
        Me.Datafile1ToolStripMenuItem1.Text = "To save Datafile 1, go to the 'End of test comments' page (press F6)"
        '
        'Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem
        '
        Me.Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem.Enabled = False
        Me.Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem.Name = "Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem"
        Me.Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.Datafiles2And3CannotBeSavedAsTheyAreForComparisonPurpuseOnlyToolStripMenuItem.Text = "Datafile 2 cannot be saved as it is used for comparison purpose only"
        '
        'DynoConfigurationFileToolStripMenuItem1
        '
        Me.DynoConfigurationFileToolStripMenuItem1.Enabled = False
        Me.DynoConfigurationFileToolStripMenuItem1.Name = "DynoConfigurationFileToolStripMenuItem1"
        Me.DynoConfigurationFileToolStripMenuItem1.Size = New System.Drawing.Size(431, 22)
        Me.DynoConfigurationFileToolStripMenuItem1.Text = "Datafile 3 cannot be saved as it is used for comparison purpose only"
        '
        'SaveDynoConfigurationFileToolStripMenuItem
        '
        Me.SaveDynoConfigurationFileToolStripMenuItem.Enabled = False
        Me.SaveDynoConfigurationFileToolStripMenuItem.Name = "SaveDynoConfigurationFileToolStripMenuItem"
        Me.SaveDynoConfigurationFileToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.SaveDynoConfigurationFileToolStripMenuItem.Text = "Save Dyno configuration file"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem1.Text = "Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(100, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'RealtimeTestToolStripMenuItem
        '
        Me.RealtimeTestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestDetailsToolStripMenuItem, Me.RealTimeToolStripMenuItem, Me.ToolStripMenuItem38, Me.GraphsToolStripMenuItem1, Me.ToolStripMenuItem36, Me.EasyTuneToolStripMenuItem, Me.RPMBrakeToolStripMenuItem, Me.EndOfTestCommentsToolStripMenuItem, Me.EngineAnalyzeToolStripMenuItem})
        Me.RealtimeTestToolStripMenuItem.Name = "RealtimeTestToolStripMenuItem"
        Me.RealtimeTestToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.RealtimeTestToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.RealtimeTestToolStripMenuItem.Text = "Test"
        '
        'TestDetailsToolStripMenuItem
        '
        Me.TestDetailsToolStripMenuItem.Name = "TestDetailsToolStripMenuItem"
        Me.TestDetailsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.TestDetailsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.TestDetailsToolStripMenuItem.Text = "Details"
        '
        'RealTimeToolStripMenuItem
        '
        Me.RealTimeToolStripMenuItem.Name = "RealTimeToolStripMenuItem"
        Me.RealTimeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.RealTimeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.RealTimeToolStripMenuItem.Text = "Real-Time tuning"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem151, Me.ToolStripMenuItem22, Me.ToolStripMenuItem39, Me.ToolStripMenuItem107, Me.ToolStripMenuItem121, Me.ToolStripMenuItem135})
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(218, 22)
        Me.ToolStripMenuItem38.Text = "Real-Time tuning settings"
        Me.ToolStripMenuItem38.Visible = False
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem152, Me.ToolStripMenuItem153, Me.ToolStripMenuItem154, Me.ToolStripMenuItem155, Me.ToolStripMenuItem156, Me.ToolStripMenuItem157, Me.ToolStripMenuItem158, Me.ToolStripMenuItem159, Me.ToolStripMenuItem160, Me.ToolStripMenuItem161, Me.ToolStripMenuItem162, Me.ToolStripMenuItem163, Me.ToolStripMenuItem164, Me.ToolStripMenuItem165, Me.ToolStripMenuItem166, Me.ToolStripMenuItem167, Me.ToolStripMenuItem168, Me.ToolStripMenuItem169, Me.ToolStripMenuItem170, Me.BuHubTargetSpeedToolStripMenuItem180, Me.BuHub1LSpeedToolStripMenuItem, Me.BuHub1RSpeedToolStripMenuItem, Me.BuHub2LSpeedToolStripMenuItem, Me.BuHub2RSpeedToolStripMenuItem, Me.BuHub1LTempToolStripMenuItem, Me.BuHub1RTempToolStripMenuItem, Me.BuHub2LTempToolStripMenuItem, Me.BuHub2RTempToolStripMenuItem, Me.BuHub1LTorqueToolStripMenuItem, Me.BuHub1RTorqueToolStripMenuItem, Me.BuHub2LTorqueToolStripMenuItem, Me.BuHub2RTorqueToolStripMenuItem, Me.BuHub1LBrakeDutyToolStripMenuItem, Me.BuHub1RBrakeDutyToolStripMenuItem, Me.BuHub2LBrakeDutyToolStripMenuItem, Me.BuHub2RBrakeDutyToolStripMenuItem, Me.BuVehicleSpeedToolStripMenuItem})
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem151.Text = "Large Upper custom value"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem152.Tag = "Lambda 1"
        Me.ToolStripMenuItem152.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem153.Tag = "Lambda 2"
        Me.ToolStripMenuItem153.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem154.Tag = "Lambda 3"
        Me.ToolStripMenuItem154.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem155.Tag = "Lambda 4"
        Me.ToolStripMenuItem155.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem156.Tag = "Analog 1"
        Me.ToolStripMenuItem156.Text = "Analog 1"
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem157.Tag = "Analog 2"
        Me.ToolStripMenuItem157.Text = "Analog 2"
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem158.Tag = "Analog 3"
        Me.ToolStripMenuItem158.Text = "Analog 3"
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem159.Tag = "Analog 4"
        Me.ToolStripMenuItem159.Text = "Analog 4"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.Name = "ToolStripMenuItem160"
        Me.ToolStripMenuItem160.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem160.Tag = "Math 1"
        Me.ToolStripMenuItem160.Text = "Math 1"
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.Name = "ToolStripMenuItem161"
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem161.Tag = "Math 2"
        Me.ToolStripMenuItem161.Text = "Math 2"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem162.Tag = "Math 3"
        Me.ToolStripMenuItem162.Text = "Math 3"
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem163.Tag = "Math 4"
        Me.ToolStripMenuItem163.Text = "Math 4"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.Name = "ToolStripMenuItem164"
        Me.ToolStripMenuItem164.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem164.Tag = "Math 5"
        Me.ToolStripMenuItem164.Text = "Math 5"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem165.Tag = "Math 6"
        Me.ToolStripMenuItem165.Text = "Math 6"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem166.Tag = "Proportional"
        Me.ToolStripMenuItem166.Text = "Proportional of PID"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem167.Tag = "Integral"
        Me.ToolStripMenuItem167.Text = "Integral of PID"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem168.Tag = "Differential"
        Me.ToolStripMenuItem168.Text = "Differential of PID"
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.Name = "ToolStripMenuItem169"
        Me.ToolStripMenuItem169.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem169.Tag = "Air Temperature"
        Me.ToolStripMenuItem169.Text = "Air Temperature"
        '
        'ToolStripMenuItem170
        '
        Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
        Me.ToolStripMenuItem170.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem170.Tag = "Baro Pressure"
        Me.ToolStripMenuItem170.Text = "Baro Pressure"
        '
        'BuHubTargetSpeedToolStripMenuItem180
        '
        Me.BuHubTargetSpeedToolStripMenuItem180.Name = "BuHubTargetSpeedToolStripMenuItem180"
        Me.BuHubTargetSpeedToolStripMenuItem180.Size = New System.Drawing.Size(184, 22)
        Me.BuHubTargetSpeedToolStripMenuItem180.Tag = "Hub Target Speed"
        Me.BuHubTargetSpeedToolStripMenuItem180.Text = "Hub Target Speed"
        '
        'BuHub1LSpeedToolStripMenuItem
        '
        Me.BuHub1LSpeedToolStripMenuItem.Name = "BuHub1LSpeedToolStripMenuItem"
        Me.BuHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.BuHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'BuHub1RSpeedToolStripMenuItem
        '
        Me.BuHub1RSpeedToolStripMenuItem.Name = "BuHub1RSpeedToolStripMenuItem"
        Me.BuHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.BuHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'BuHub2LSpeedToolStripMenuItem
        '
        Me.BuHub2LSpeedToolStripMenuItem.Name = "BuHub2LSpeedToolStripMenuItem"
        Me.BuHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.BuHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'BuHub2RSpeedToolStripMenuItem
        '
        Me.BuHub2RSpeedToolStripMenuItem.Name = "BuHub2RSpeedToolStripMenuItem"
        Me.BuHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
        Me.BuHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'BuHub1LTempToolStripMenuItem
        '
        Me.BuHub1LTempToolStripMenuItem.Name = "BuHub1LTempToolStripMenuItem"
        Me.BuHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.BuHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'BuHub1RTempToolStripMenuItem
        '
        Me.BuHub1RTempToolStripMenuItem.Name = "BuHub1RTempToolStripMenuItem"
        Me.BuHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.BuHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'BuHub2LTempToolStripMenuItem
        '
        Me.BuHub2LTempToolStripMenuItem.Name = "BuHub2LTempToolStripMenuItem"
        Me.BuHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.BuHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'BuHub2RTempToolStripMenuItem
        '
        Me.BuHub2RTempToolStripMenuItem.Name = "BuHub2RTempToolStripMenuItem"
        Me.BuHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.BuHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'BuHub1LTorqueToolStripMenuItem
        '
        Me.BuHub1LTorqueToolStripMenuItem.Name = "BuHub1LTorqueToolStripMenuItem"
        Me.BuHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.BuHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'BuHub1RTorqueToolStripMenuItem
        '
        Me.BuHub1RTorqueToolStripMenuItem.Name = "BuHub1RTorqueToolStripMenuItem"
        Me.BuHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.BuHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'BuHub2LTorqueToolStripMenuItem
        '
        Me.BuHub2LTorqueToolStripMenuItem.Name = "BuHub2LTorqueToolStripMenuItem"
        Me.BuHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.BuHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'BuHub2RTorqueToolStripMenuItem
        '
        Me.BuHub2RTorqueToolStripMenuItem.Name = "BuHub2RTorqueToolStripMenuItem"
        Me.BuHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torque"
        Me.BuHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torque"
        '
        'BuHub1LBrakeDutyToolStripMenuItem
        '
        Me.BuHub1LBrakeDutyToolStripMenuItem.Name = "BuHub1LBrakeDutyToolStripMenuItem"
        Me.BuHub1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.BuHub1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'BuHub1RBrakeDutyToolStripMenuItem
        '
        Me.BuHub1RBrakeDutyToolStripMenuItem.Name = "BuHub1RBrakeDutyToolStripMenuItem"
        Me.BuHub1RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub1RBrakeDutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.BuHub1RBrakeDutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'BuHub2LBrakeDutyToolStripMenuItem
        '
        Me.BuHub2LBrakeDutyToolStripMenuItem.Name = "BuHub2LBrakeDutyToolStripMenuItem"
        Me.BuHub2LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2LBrakeDutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.BuHub2LBrakeDutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'BuHub2RBrakeDutyToolStripMenuItem
        '
        Me.BuHub2RBrakeDutyToolStripMenuItem.Name = "BuHub2RBrakeDutyToolStripMenuItem"
        Me.BuHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.BuHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'BuVehicleSpeedToolStripMenuItem
        '
        Me.BuVehicleSpeedToolStripMenuItem.Name = "BuVehicleSpeedToolStripMenuItem"
        Me.BuVehicleSpeedToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BuVehicleSpeedToolStripMenuItem.Tag = "Vehicke Speed KM/H"
        Me.BuVehicleSpeedToolStripMenuItem.Text = "Vehicke Speed KM/H"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem149, Me.ToolStripMenuItem150, Me.LlHubTargetSpeedToolStripMenuItem, Me.LlHub1LSpeedToolStripMenuItem, Me.LlHub1RSpeedToolStripMenuItem, Me.LlHub2LSpeedToolStripMenuItem, Me.LlHub2RSpeedToolStripMenuItem, Me.LlHub1LTempToolStripMenuItem, Me.LlHub1RTempToolStripMenuItem, Me.LlHub2LTempToolStripMenuItem, Me.LlHub2RTempToolStripMenuItem, Me.LlHub1LTorqueToolStripMenuItem, Me.LlHub1RTorqueToolStripMenuItem, Me.LlHub2LTorqueToolStripMenuItem, Me.LlHub2RTorqueToolStripMenuItem, Me.LlHub1LBrakeDutyToolStripMenuItem, Me.LlHub1RBrakeDutyToolStripMenuItem, Me.LlHub2LBrakedutyToolStripMenuItem, Me.LlHub2RBrakeDutyToolStripMenuItem, Me.LlVehiclespeedToolStripMenuItem})
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem22.Text = "Larger Lower custom value"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem23.Tag = "Lambda 1"
        Me.ToolStripMenuItem23.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem24.Tag = "Lambda 2"
        Me.ToolStripMenuItem24.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem25.Tag = "Lambda 3"
        Me.ToolStripMenuItem25.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem26.Tag = "Lambda 4"
        Me.ToolStripMenuItem26.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem27.Tag = "Analog 1"
        Me.ToolStripMenuItem27.Text = "Analog 1"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem28.Tag = "Analog 2"
        Me.ToolStripMenuItem28.Text = "Analog 2"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem29.Tag = "Analog 3"
        Me.ToolStripMenuItem29.Text = "Analog 3"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem30.Tag = "Analog 4"
        Me.ToolStripMenuItem30.Text = "Analog 4"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem31.Tag = "Math 1"
        Me.ToolStripMenuItem31.Text = "Math 1"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem32.Tag = "Math 2"
        Me.ToolStripMenuItem32.Text = "Math 2"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem33.Tag = "Math 3"
        Me.ToolStripMenuItem33.Text = "Math 3"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem34.Tag = "Math 4"
        Me.ToolStripMenuItem34.Text = "Math 4"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem35.Tag = "Math 5"
        Me.ToolStripMenuItem35.Text = "Math 5"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem99.Tag = "Math 6"
        Me.ToolStripMenuItem99.Text = "Math 6"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem100.Tag = "Proportional"
        Me.ToolStripMenuItem100.Text = "Proportional of PID"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem101.Tag = "Integral"
        Me.ToolStripMenuItem101.Text = "Integral of PID"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem102.Tag = "Differential"
        Me.ToolStripMenuItem102.Text = "Differential of PID"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem149.Tag = "Air Temperature"
        Me.ToolStripMenuItem149.Text = "Air Temperature"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem150.Tag = "Baro Pressure"
        Me.ToolStripMenuItem150.Text = "Baro Pressure"
        '
        'LlHubTargetSpeedToolStripMenuItem
        '
        Me.LlHubTargetSpeedToolStripMenuItem.Name = "LlHubTargetSpeedToolStripMenuItem"
        Me.LlHubTargetSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHubTargetSpeedToolStripMenuItem.Tag = "Hub Target Speed"
        Me.LlHubTargetSpeedToolStripMenuItem.Text = "Hub Target Speed"
        '
        'LlHub1LSpeedToolStripMenuItem
        '
        Me.LlHub1LSpeedToolStripMenuItem.Name = "LlHub1LSpeedToolStripMenuItem"
        Me.LlHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.LlHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'LlHub1RSpeedToolStripMenuItem
        '
        Me.LlHub1RSpeedToolStripMenuItem.Name = "LlHub1RSpeedToolStripMenuItem"
        Me.LlHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.LlHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'LlHub2LSpeedToolStripMenuItem
        '
        Me.LlHub2LSpeedToolStripMenuItem.Name = "LlHub2LSpeedToolStripMenuItem"
        Me.LlHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.LlHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'LlHub2RSpeedToolStripMenuItem
        '
        Me.LlHub2RSpeedToolStripMenuItem.Name = "LlHub2RSpeedToolStripMenuItem"
        Me.LlHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
        Me.LlHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'LlHub1LTempToolStripMenuItem
        '
        Me.LlHub1LTempToolStripMenuItem.Name = "LlHub1LTempToolStripMenuItem"
        Me.LlHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.LlHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'LlHub1RTempToolStripMenuItem
        '
        Me.LlHub1RTempToolStripMenuItem.Name = "LlHub1RTempToolStripMenuItem"
        Me.LlHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.LlHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'LlHub2LTempToolStripMenuItem
        '
        Me.LlHub2LTempToolStripMenuItem.Name = "LlHub2LTempToolStripMenuItem"
        Me.LlHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.LlHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'LlHub2RTempToolStripMenuItem
        '
        Me.LlHub2RTempToolStripMenuItem.Name = "LlHub2RTempToolStripMenuItem"
        Me.LlHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.LlHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'LlHub1LTorqueToolStripMenuItem
        '
        Me.LlHub1LTorqueToolStripMenuItem.Name = "LlHub1LTorqueToolStripMenuItem"
        Me.LlHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.LlHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'LlHub1RTorqueToolStripMenuItem
        '
        Me.LlHub1RTorqueToolStripMenuItem.Name = "LlHub1RTorqueToolStripMenuItem"
        Me.LlHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.LlHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'LlHub2LTorqueToolStripMenuItem
        '
        Me.LlHub2LTorqueToolStripMenuItem.Name = "LlHub2LTorqueToolStripMenuItem"
        Me.LlHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.LlHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'LlHub2RTorqueToolStripMenuItem
        '
        Me.LlHub2RTorqueToolStripMenuItem.Name = "LlHub2RTorqueToolStripMenuItem"
        Me.LlHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torqye"
        Me.LlHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torqye"
        '
        'LlHub1LBrakeDutyToolStripMenuItem
        '
        Me.LlHub1LBrakeDutyToolStripMenuItem.Name = "LlHub1LBrakeDutyToolStripMenuItem"
        Me.LlHub1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.LlHub1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'LlHub1RBrakeDutyToolStripMenuItem
        '
        Me.LlHub1RBrakeDutyToolStripMenuItem.Name = "LlHub1RBrakeDutyToolStripMenuItem"
        Me.LlHub1RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub1RBrakeDutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.LlHub1RBrakeDutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'LlHub2LBrakedutyToolStripMenuItem
        '
        Me.LlHub2LBrakedutyToolStripMenuItem.Name = "LlHub2LBrakedutyToolStripMenuItem"
        Me.LlHub2LBrakedutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2LBrakedutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.LlHub2LBrakedutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'LlHub2RBrakeDutyToolStripMenuItem
        '
        Me.LlHub2RBrakeDutyToolStripMenuItem.Name = "LlHub2RBrakeDutyToolStripMenuItem"
        Me.LlHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.LlHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'LlVehiclespeedToolStripMenuItem
        '
        Me.LlVehiclespeedToolStripMenuItem.Name = "LlVehiclespeedToolStripMenuItem"
        Me.LlVehiclespeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LlVehiclespeedToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.LlVehiclespeedToolStripMenuItem.Text = "Vehicle Speed KM/H"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem8, Me.ToolStripMenuItem7, Me.ToolStripMenuItem6, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.AirTemperatureToolStripMenuItem6, Me.BaroPressureToolStripMenuItem, Me.UlHubTargetSpeedToolStripMenuItem, Me.UlHub1LSpeedToolStripMenuItem, Me.UlHub1RSpeedToolStripMenuItem, Me.UlHub2LSpeedToolStripMenuItem, Me.UlHub2RSpeedToolStripMenuItem, Me.UlHub1LTempToolStripMenuItem, Me.UlHub1RTempToolStripMenuItem, Me.UlHub2LTempToolStripMenuItem, Me.UlHub2RTempToolStripMenuItem, Me.UlHub1LTorqueToolStripMenuItem, Me.UlHub1RTorqueToolStripMenuItem, Me.UlHub2LTorqueToolStripMenuItem, Me.UlHub2RTorqueToolStripMenuItem, Me.UlHub1LBrakeDutyToolStripMenuItem, Me.UlHub1RBrakeDutyToolStripMenuItem, Me.UlHub2LBrakeDutyToolStripMenuItem, Me.UlHub2RBrakeDutyToolStripMenuItem, Me.UlVehiclespeedToolStripMenuItem})
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem39.Text = "Small Upper Left custom value"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem9.Tag = "Lambda 1"
        Me.ToolStripMenuItem9.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem8.Tag = "Lambda 2"
        Me.ToolStripMenuItem8.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem7.Tag = "Lambda 3"
        Me.ToolStripMenuItem7.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem6.Tag = "Lambda 4"
        Me.ToolStripMenuItem6.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem53.Tag = "Analog 1"
        Me.ToolStripMenuItem53.Text = "Analog 1"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem54.Tag = "Analog 2"
        Me.ToolStripMenuItem54.Text = "Analog 2"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem55.Tag = "Analog 3"
        Me.ToolStripMenuItem55.Text = "Analog 3"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem70.Tag = "Analog 4"
        Me.ToolStripMenuItem70.Text = "Analog 4"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem71.Tag = "Math 1"
        Me.ToolStripMenuItem71.Text = "Math 1"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem72.Tag = "Math 2"
        Me.ToolStripMenuItem72.Text = "Math 2"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem87.Tag = "Math 3"
        Me.ToolStripMenuItem87.Text = "Math 3"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem88.Tag = "Math 4"
        Me.ToolStripMenuItem88.Text = "Math 4"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem89.Tag = "Math 5"
        Me.ToolStripMenuItem89.Text = "Math 5"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem103.Tag = "Math 6"
        Me.ToolStripMenuItem103.Text = "Math 6"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem104.Tag = "Proportional"
        Me.ToolStripMenuItem104.Text = "Proportional of PID"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem105.Tag = "Integral"
        Me.ToolStripMenuItem105.Text = "Integral of PID"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem106.Tag = "Differential"
        Me.ToolStripMenuItem106.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem6
        '
        Me.AirTemperatureToolStripMenuItem6.Name = "AirTemperatureToolStripMenuItem6"
        Me.AirTemperatureToolStripMenuItem6.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem6.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem6.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem
        '
        Me.BaroPressureToolStripMenuItem.Name = "BaroPressureToolStripMenuItem"
        Me.BaroPressureToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem.Text = "Baro Pressure"
        '
        'UlHubTargetSpeedToolStripMenuItem
        '
        Me.UlHubTargetSpeedToolStripMenuItem.Name = "UlHubTargetSpeedToolStripMenuItem"
        Me.UlHubTargetSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHubTargetSpeedToolStripMenuItem.Tag = "Hub Target Speed"
        Me.UlHubTargetSpeedToolStripMenuItem.Text = "Hub Target Speed"
        '
        'UlHub1LSpeedToolStripMenuItem
        '
        Me.UlHub1LSpeedToolStripMenuItem.Name = "UlHub1LSpeedToolStripMenuItem"
        Me.UlHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.UlHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'UlHub1RSpeedToolStripMenuItem
        '
        Me.UlHub1RSpeedToolStripMenuItem.Name = "UlHub1RSpeedToolStripMenuItem"
        Me.UlHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.UlHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'UlHub2LSpeedToolStripMenuItem
        '
        Me.UlHub2LSpeedToolStripMenuItem.Name = "UlHub2LSpeedToolStripMenuItem"
        Me.UlHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.UlHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'UlHub2RSpeedToolStripMenuItem
        '
        Me.UlHub2RSpeedToolStripMenuItem.Name = "UlHub2RSpeedToolStripMenuItem"
        Me.UlHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
    End Sub

End Class
