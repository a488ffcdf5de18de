Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.GroupBoxBigLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBigLower.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxBigLower.Location = New System.Drawing.Point(1252, 379)
        Me.GroupBoxBigLower.Name = "GroupBoxBigLower"
        Me.GroupBoxBigLower.Size = New System.Drawing.Size(610, 257)
        Me.GroupBoxBigLower.TabIndex = 61
        Me.GroupBoxBigLower.TabStop = False
        Me.GroupBoxBigLower.Text = "---"
        '
        'LabelBigLower
        '
        Me.LabelBigLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 125.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBigLower.ForeColor = System.Drawing.Color.White
        Me.LabelBigLower.Location = New System.Drawing.Point(6, 45)
        Me.LabelBigLower.Name = "LabelBigLower"
        Me.LabelBigLower.Size = New System.Drawing.Size(598, 199)
        Me.LabelBigLower.TabIndex = 0
        Me.LabelBigLower.Text = "---"
        Me.LabelBigLower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxTopRight
        '
        Me.GroupBoxTopRight.BackColor = System.Drawing.Color.Black
        Me.GroupBoxTopRight.Controls.Add(Me.LabelTopRight)
        Me.GroupBoxTopRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTopRight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxTopRight.Location = New System.Drawing.Point(1575, 643)
        Me.GroupBoxTopRight.Name = "GroupBoxTopRight"
        Me.GroupBoxTopRight.Size = New System.Drawing.Size(287, 165)
        Me.GroupBoxTopRight.TabIndex = 65
        Me.GroupBoxTopRight.TabStop = False
        Me.GroupBoxTopRight.Text = "---"
        '
        'LabelTopRight
        '
        Me.LabelTopRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTopRight.ForeColor = System.Drawing.Color.White
        Me.LabelTopRight.Location = New System.Drawing.Point(6, 45)
        Me.LabelTopRight.Name = "LabelTopRight"
        Me.LabelTopRight.Size = New System.Drawing.Size(275, 110)
        Me.LabelTopRight.TabIndex = 5
        Me.LabelTopRight.Text = "---"
        Me.LabelTopRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(47, 916)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(269, 37)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Brake 2 Right (%)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(47, 828)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(248, 37)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "Brake 2 Left (%)"
        '
        'ProgressBarDuty2R
        '
        Me.ProgressBarDuty2R.Location = New System.Drawing.Point(54, 954)
        Me.ProgressBarDuty2R.Name = "ProgressBarDuty2R"
        Me.ProgressBarDuty2R.Size = New System.Drawing.Size(610, 28)
        Me.ProgressBarDuty2R.TabIndex = 67
        '
        'ProgressBarDuty2L
        '
        Me.ProgressBarDuty2L.Location = New System.Drawing.Point(54, 869)
        Me.ProgressBarDuty2L.Name = "ProgressBarDuty2L"
        Me.ProgressBarDuty2L.Size = New System.Drawing.Size(610, 28)
        Me.ProgressBarDuty2L.TabIndex = 66
        '
        'GroupBoxLowerLeft
        '
        Me.GroupBoxLowerLeft.BackColor = System.Drawing.Color.Black
        Me.GroupBoxLowerLeft.Controls.Add(Me.LabelLowerLeft)
        Me.GroupBoxLowerLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLowerLeft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxLowerLeft.Location = New System.Drawing.Point(1252, 817)
        Me.GroupBoxLowerLeft.Name = "GroupBoxLowerLeft"
        Me.GroupBoxLowerLeft.Size = New System.Drawing.Size(287, 165)
        Me.GroupBoxLowerLeft.TabIndex = 63
        Me.GroupBoxLowerLeft.TabStop = False
        Me.GroupBoxLowerLeft.Text = "---"
        '
        'LabelLowerLeft
        '
        Me.LabelLowerLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLowerLeft.ForeColor = System.Drawing.Color.White
        Me.LabelLowerLeft.Location = New System.Drawing.Point(6, 45)
        Me.LabelLowerLeft.Name = "LabelLowerLeft"
        Me.LabelLowerLeft.Size = New System.Drawing.Size(275, 110)
        Me.LabelLowerLeft.TabIndex = 5
        Me.LabelLowerLeft.Text = "---"
        Me.LabelLowerLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxLowerRight
        '
        Me.GroupBoxLowerRight.BackColor = System.Drawing.Color.Black
        Me.GroupBoxLowerRight.Controls.Add(Me.LabelLowerRight)
        Me.GroupBoxLowerRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLowerRight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxLowerRight.Location = New System.Drawing.Point(1575, 817)
        Me.GroupBoxLowerRight.Name = "GroupBoxLowerRight"
        Me.GroupBoxLowerRight.Size = New System.Drawing.Size(287, 165)
        Me.GroupBoxLowerRight.TabIndex = 64
        Me.GroupBoxLowerRight.TabStop = False
        Me.GroupBoxLowerRight.Text = "---"
        '
        'LabelLowerRight
        '
        Me.LabelLowerRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLowerRight.ForeColor = System.Drawing.Color.White
        Me.LabelLowerRight.Location = New System.Drawing.Point(6, 45)
        Me.LabelLowerRight.Name = "LabelLowerRight"
        Me.LabelLowerRight.Size = New System.Drawing.Size(275, 110)
        Me.LabelLowerRight.TabIndex = 5
        Me.LabelLowerRight.Text = "---"
        Me.LabelLowerRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxTopLeft
        '
        Me.GroupBoxTopLeft.BackColor = System.Drawing.Color.Black
        Me.GroupBoxTopLeft.Controls.Add(Me.LabelTopLeft)
        Me.GroupBoxTopLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTopLeft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxTopLeft.Location = New System.Drawing.Point(1252, 643)
        Me.GroupBoxTopLeft.Name = "GroupBoxTopLeft"
        Me.GroupBoxTopLeft.Size = New System.Drawing.Size(287, 165)
        Me.GroupBoxTopLeft.TabIndex = 62
        Me.GroupBoxTopLeft.TabStop = False
        Me.GroupBoxTopLeft.Text = "---"
        '
        'LabelTopLeft
        '
        Me.LabelTopLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTopLeft.ForeColor = System.Drawing.Color.White
        Me.LabelTopLeft.Location = New System.Drawing.Point(6, 45)
        Me.LabelTopLeft.Name = "LabelTopLeft"
        Me.LabelTopLeft.Size = New System.Drawing.Size(275, 110)
        Me.LabelTopLeft.TabIndex = 4
        Me.LabelTopLeft.Text = "---"
        Me.LabelTopLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxBigUpper
        '
        Me.GroupBoxBigUpper.BackColor = System.Drawing.Color.Black
        Me.GroupBoxBigUpper.Controls.Add(Me.LabelBigUpper)
        Me.GroupBoxBigUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBigUpper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxBigUpper.Location = New System.Drawing.Point(1252, 115)
        Me.GroupBoxBigUpper.Name = "GroupBoxBigUpper"
        Me.GroupBoxBigUpper.Size = New System.Drawing.Size(610, 257)
        Me.GroupBoxBigUpper.TabIndex = 60
        Me.GroupBoxBigUpper.TabStop = False
        Me.GroupBoxBigUpper.Text = "---"
        '
        'LabelBigUpper
        '
        Me.LabelBigUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 125.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBigUpper.ForeColor = System.Drawing.Color.White
        Me.LabelBigUpper.Location = New System.Drawing.Point(6, 45)
        Me.LabelBigUpper.Name = "LabelBigUpper"
        Me.LabelBigUpper.Size = New System.Drawing.Size(598, 199)
        Me.LabelBigUpper.TabIndex = 0
        Me.LabelBigUpper.Text = "---"
        Me.LabelBigUpper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(47, 740)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(267, 37)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "Brake 1 Right (%)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(47, 652)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(246, 37)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Brake 1 Left (%)"
        '
        'ProgressBarDuty1R
        '
        Me.ProgressBarDuty1R.Location = New System.Drawing.Point(54, 784)
        Me.ProgressBarDuty1R.Name = "ProgressBarDuty1R"
        Me.ProgressBarDuty1R.Size = New System.Drawing.Size(610, 28)
        Me.ProgressBarDuty1R.TabIndex = 57
        '
        'ProgressBarDuty1L
        '
        Me.ProgressBarDuty1L.Location = New System.Drawing.Point(54, 699)
        Me.ProgressBarDuty1L.Name = "ProgressBarDuty1L"
        Me.ProgressBarDuty1L.Size = New System.Drawing.Size(610, 28)
        Me.ProgressBarDuty1L.TabIndex = 56
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Black
        Me.GroupBox22.Controls.Add(Me.LabelTotalTorque)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox22.Location = New System.Drawing.Point(54, 375)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(610, 257)
        Me.GroupBox22.TabIndex = 54
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Torque:"
        '
        'LabelTotalTorque
        '
        Me.LabelTotalTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 125.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalTorque.ForeColor = System.Drawing.Color.White
        Me.LabelTotalTorque.Location = New System.Drawing.Point(6, 45)
        Me.LabelTotalTorque.Name = "LabelTotalTorque"
        Me.LabelTotalTorque.Size = New System.Drawing.Size(598, 189)
        Me.LabelTotalTorque.TabIndex = 1
        Me.LabelTotalTorque.Text = "---"
        Me.LabelTotalTorque.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Black
        Me.GroupBox15.Controls.Add(Me.LabelTotalPower)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox15.Location = New System.Drawing.Point(54, 115)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(610, 257)
        Me.GroupBox15.TabIndex = 53
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Power:"
        '
        'LabelTotalPower
        '
        Me.LabelTotalPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 125.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalPower.ForeColor = System.Drawing.Color.White
        Me.LabelTotalPower.Location = New System.Drawing.Point(6, 45)
        Me.LabelTotalPower.Name = "LabelTotalPower"
        Me.LabelTotalPower.Size = New System.Drawing.Size(598, 189)
        Me.LabelTotalPower.TabIndex = 0
        Me.LabelTotalPower.Text = "---"
        Me.LabelTotalPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRealTime
        '
        Me.ButtonRealTime.BackColor = System.Drawing.Color.DimGray
        Me.ButtonRealTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRealTime.ForeColor = System.Drawing.Color.Black
        Me.ButtonRealTime.Location = New System.Drawing.Point(54, 29)
        Me.ButtonRealTime.Name = "ButtonRealTime"
        Me.ButtonRealTime.Size = New System.Drawing.Size(1808, 67)
        Me.ButtonRealTime.TabIndex = 52
        Me.ButtonRealTime.Text = "SELVILIA IS NOT CONNECTED TO DYNO"
        Me.ButtonRealTime.UseVisualStyleBackColor = False
        '
        'TabTest
        '
        Me.TabTest.BackColor = System.Drawing.Color.Black
        Me.TabTest.Controls.Add(Me.GroupBox1)
        Me.TabTest.Controls.Add(Me.GroupBox13)
        Me.TabTest.Controls.Add(Me.GroupBox14)
        Me.TabTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabTest.Location = New System.Drawing.Point(4, 34)
        Me.TabTest.Margin = New System.Windows.Forms.Padding(2)
        Me.TabTest.Name = "TabTest"
        Me.TabTest.Size = New System.Drawing.Size(1909, 1019)
        Me.TabTest.TabIndex = 2
        Me.TabTest.Text = "Test Details"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Label128)
        Me.GroupBox1.Controls.Add(Me.Label123)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.Label111)
        Me.GroupBox1.Controls.Add(Me.Label110)
        Me.GroupBox1.Controls.Add(Me.TireDragCoeffNumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.TireRadiusNumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.WeightNumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.AirFrictionCoeffNumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.FrontalAreaNumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label108)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(59, 323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 373)
        Me.GroupBox1.TabIndex = 122
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vehicle Data"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(381, 285)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(36, 29)
        Me.Label128.TabIndex = 18
        Me.Label128.Text = "C."
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(381, 232)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(59, 29)
        Me.Label123.TabIndex = 17
        Me.Label123.Text = "MM."
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(381, 179)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 29)
        Me.Label113.TabIndex = 16
        Me.Label113.Text = "KG."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(381, 129)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 29)
        Me.Label111.TabIndex = 15
        Me.Label111.Text = "Cd."
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(381, 73)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(46, 29)
        Me.Label110.TabIndex = 14
        Me.Label110.Text = "M2"
        '
        'TireDragCoeffNumericUpDown5
        '
        Me.TireDragCoeffNumericUpDown5.DecimalPlaces = 3
        Me.TireDragCoeffNumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.TireDragCoeffNumericUpDown5.Location = New System.Drawing.Point(263, 268)
        Me.TireDragCoeffNumericUpDown5.Maximum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.TireDragCoeffNumericUpDown5.Name = "TireDragCoeffNumericUpDown5"
        Me.TireDragCoeffNumericUpDown5.Size = New System.Drawing.Size(112, 46)
        Me.TireDragCoeffNumericUpDown5.TabIndex = 13
        '
        'TireRadiusNumericUpDown4
        '
        Me.TireRadiusNumericUpDown4.Location = New System.Drawing.Point(263, 215)
        Me.TireRadiusNumericUpDown4.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.TireRadiusNumericUpDown4.Name = "TireRadiusNumericUpDown4"
        Me.TireRadiusNumericUpDown4.Size = New System.Drawing.Size(112, 46)
        Me.TireRadiusNumericUpDown4.TabIndex = 12
        Me.TireRadiusNumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WeightNumericUpDown3
        '
        Me.WeightNumericUpDown3.Location = New System.Drawing.Point(263, 160)
        Me.WeightNumericUpDown3.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.WeightNumericUpDown3.Name = "WeightNumericUpDown3"
        Me.WeightNumericUpDown3.Size = New System.Drawing.Size(112, 46)
        Me.WeightNumericUpDown3.TabIndex = 11
        Me.WeightNumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AirFrictionCoeffNumericUpDown2
        '
        Me.AirFrictionCoeffNumericUpDown2.DecimalPlaces = 2
        Me.AirFrictionCoeffNumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AirFrictionCoeffNumericUpDown2.Location = New System.Drawing.Point(263, 108)
        Me.AirFrictionCoeffNumericUpDown2.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.AirFrictionCoeffNumericUpDown2.Name = "AirFrictionCoeffNumericUpDown2"
        Me.AirFrictionCoeffNumericUpDown2.Size = New System.Drawing.Size(112, 46)
        Me.AirFrictionCoeffNumericUpDown2.TabIndex = 10
        Me.AirFrictionCoeffNumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrontalAreaNumericUpDown1
        '
        Me.FrontalAreaNumericUpDown1.DecimalPlaces = 2
        Me.FrontalAreaNumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.FrontalAreaNumericUpDown1.Location = New System.Drawing.Point(263, 56)
        Me.FrontalAreaNumericUpDown1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FrontalAreaNumericUpDown1.Name = "FrontalAreaNumericUpDown1"
        Me.FrontalAreaNumericUpDown1.Size = New System.Drawing.Size(112, 46)
        Me.FrontalAreaNumericUpDown1.TabIndex = 9
        Me.FrontalAreaNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(22, 285)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(184, 29)
        Me.Label108.TabIndex = 8
        Me.Label108.Text = "Tire Drag Coeff."
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(22, 73)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 29)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = "Frontal Area:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(22, 232)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(135, 29)
        Me.Label83.TabIndex = 7
        Me.Label83.Text = "Tire radius:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(22, 129)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(197, 29)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "Air Friction Coeff."
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(22, 179)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(94, 29)
        Me.Label85.TabIndex = 6
        Me.Label85.Text = "Weight:"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Black
        Me.GroupBox13.Controls.Add(Me.TextBoxTurbo)
        Me.GroupBox13.Controls.Add(Me.Label125)
        Me.GroupBox13.Controls.Add(Me.TextBoxOperator)
        Me.GroupBox13.Controls.Add(Me.TextBoxMAP)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.TextBoxECU)
        Me.GroupBox13.Controls.Add(Me.TextBoxRegister)
        Me.GroupBox13.Controls.Add(Me.TextBoxGearbox)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.Label7)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.TextBoxFuel)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.TextBoxVin)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(1232, 323)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(622, 373)
        Me.GroupBox13.TabIndex = 121
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Test Data"
        '
        'TextBoxTurbo
        '
        Me.TextBoxTurbo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTurbo.Location = New System.Drawing.Point(236, 318)
        Me.TextBoxTurbo.Name = "TextBoxTurbo"
        Me.TextBoxTurbo.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxTurbo.TabIndex = 25
        Me.TextBoxTurbo.Text = "None"
        Me.TextBoxTurbo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(28, 321)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(84, 29)
        Me.Label125.TabIndex = 24
        Me.Label125.Text = "Turbo:"
        '
        'TextBoxOperator
        '
        Me.TextBoxOperator.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOperator.Location = New System.Drawing.Point(236, 46)
        Me.TextBoxOperator.Name = "TextBoxOperator"
        Me.TextBoxOperator.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxOperator.TabIndex = 8
        Me.TextBoxOperator.Text = "Alex"
        Me.TextBoxOperator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMAP
        '
        Me.TextBoxMAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMAP.Location = New System.Drawing.Point(236, 279)
        Me.TextBoxMAP.Name = "TextBoxMAP"
        Me.TextBoxMAP.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxMAP.TabIndex = 23
        Me.TextBoxMAP.Text = "BMW_Robin_Base_20191107"
        Me.TextBoxMAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(28, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 29)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Vin:"
        '
        'TextBoxECU
        '
        Me.TextBoxECU.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxECU.Location = New System.Drawing.Point(236, 240)
        Me.TextBoxECU.Name = "TextBoxECU"
        Me.TextBoxECU.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxECU.TabIndex = 22
        Me.TextBoxECU.Text = "e-RACE Black"
        Me.TextBoxECU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRegister
        '
        Me.TextBoxRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRegister.Location = New System.Drawing.Point(236, 201)
        Me.TextBoxRegister.Name = "TextBoxRegister"
        Me.TextBoxRegister.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxRegister.TabIndex = 21
        Me.TextBoxRegister.Text = "345GH59"
        Me.TextBoxRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGearbox
        '
        Me.TextBoxGearbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGearbox.Location = New System.Drawing.Point(236, 162)
        Me.TextBoxGearbox.Name = "TextBoxGearbox"
        Me.TextBoxGearbox.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxGearbox.TabIndex = 11
        Me.TextBoxGearbox.Text = "Standard"
        Me.TextBoxGearbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(28, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 29)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "ECU:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(28, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 29)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Fuel:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(28, 204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 29)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Register:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 29)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Dyno Operator:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(28, 282)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 29)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "MAP:"
        '
        'TextBoxFuel
        '
        Me.TextBoxFuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFuel.Location = New System.Drawing.Point(236, 123)
        Me.TextBoxFuel.Name = "TextBoxFuel"
        Me.TextBoxFuel.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxFuel.TabIndex = 10
        Me.TextBoxFuel.Text = "Unleaded 98"
        Me.TextBoxFuel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(28, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 29)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Gearbox:"
        '
        'TextBoxVin
        '
        Me.TextBoxVin.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVin.Location = New System.Drawing.Point(236, 84)
        Me.TextBoxVin.Name = "TextBoxVin"
        Me.TextBoxVin.Size = New System.Drawing.Size(351, 35)
        Me.TextBoxVin.TabIndex = 9
        Me.TextBoxVin.Text = "VF1C3GH5Z0123456"
        Me.TextBoxVin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Black
        Me.GroupBox14.Controls.Add(Me.ButtonNewSession)
        Me.GroupBox14.Controls.Add(Me.ButtonNewModel)
        Me.GroupBox14.Controls.Add(Me.ButtonNewMake)
        Me.GroupBox14.Controls.Add(Me.Label1)
        Me.GroupBox14.Controls.Add(Me.ButtonNewName)
        Me.GroupBox14.Controls.Add(Me.ComboBoxMake)
        Me.GroupBox14.Controls.Add(Me.ComboBoxSession)
        Me.GroupBox14.Controls.Add(Me.ComboBoxName)
        Me.GroupBox14.Controls.Add(Me.ComboBoxModel)
        Me.GroupBox14.Controls.Add(Me.Label4)
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Controls.Add(Me.Label3)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(642, 323)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(484, 373)
        Me.GroupBox14.TabIndex = 120
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Customer"
        '
        'ButtonNewSession
        '
        Me.ButtonNewSession.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewSession.ForeColor = System.Drawing.Color.Black
        Me.ButtonNewSession.Location = New System.Drawing.Point(327, 272)
        Me.ButtonNewSession.Name = "ButtonNewSession"
        Me.ButtonNewSession.Size = New System.Drawing.Size(135, 37)
        Me.ButtonNewSession.TabIndex = 20
        Me.ButtonNewSession.Text = "Create New"
        Me.ButtonNewSession.UseVisualStyleBackColor = True
        '
        'ButtonNewModel
        '
        Me.ButtonNewModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewModel.ForeColor = System.Drawing.Color.Black
        Me.ButtonNewModel.Location = New System.Drawing.Point(327, 138)
        Me.ButtonNewModel.Name = "ButtonNewModel"
        Me.ButtonNewModel.Size = New System.Drawing.Size(135, 37)
        Me.ButtonNewModel.TabIndex = 19
        Me.ButtonNewModel.Text = "Create New"
        Me.ButtonNewModel.UseVisualStyleBackColor = True
        '
        'ButtonNewMake
        '
        Me.ButtonNewMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewMake.ForeColor = System.Drawing.Color.Black
        Me.ButtonNewMake.Location = New System.Drawing.Point(327, 71)
        Me.ButtonNewMake.Name = "ButtonNewMake"
        Me.ButtonNewMake.Size = New System.Drawing.Size(135, 37)
        Me.ButtonNewMake.TabIndex = 18
        Me.ButtonNewMake.Text = "Create New"
        Me.ButtonNewMake.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(22, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Name:"
        '
        'ButtonNewName
        '
        Me.ButtonNewName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewName.ForeColor = System.Drawing.Color.Black
        Me.ButtonNewName.Location = New System.Drawing.Point(327, 205)
        Me.ButtonNewName.Name = "ButtonNewName"
        Me.ButtonNewName.Size = New System.Drawing.Size(135, 37)
        Me.ButtonNewName.TabIndex = 16
        Me.ButtonNewName.Text = "Create New"
        Me.ButtonNewName.UseVisualStyleBackColor = True
        '
        'ComboBoxMake
        '
        Me.ComboBoxMake.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMake.FormattingEnabled = True
        Me.ComboBoxMake.Items.AddRange(New Object() {"BMW", "Audi", "Tesla", "Peugeot", "Citröen", "Renault", "Volvo"})
        Me.ComboBoxMake.Location = New System.Drawing.Point(129, 72)
        Me.ComboBoxMake.Name = "ComboBoxMake"
        Me.ComboBoxMake.Size = New System.Drawing.Size(173, 37)
        Me.ComboBoxMake.TabIndex = 2
        '
        'ComboBoxSession
        '
        Me.ComboBoxSession.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxSession.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSession.FormattingEnabled = True
        Me.ComboBoxSession.Items.AddRange(New Object() {"Dyno Test", "Bed In"})
        Me.ComboBoxSession.Location = New System.Drawing.Point(129, 273)
        Me.ComboBoxSession.Name = "ComboBoxSession"
        Me.ComboBoxSession.Size = New System.Drawing.Size(173, 37)
        Me.ComboBoxSession.TabIndex = 1
        '
        'ComboBoxName
        '
        Me.ComboBoxName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ComboBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxName.FormattingEnabled = True
        Me.ComboBoxName.Items.AddRange(New Object() {"Alex", "Robin", "Sam"})
        Me.ComboBoxName.Location = New System.Drawing.Point(129, 206)
        Me.ComboBoxName.Name = "ComboBoxName"
        Me.ComboBoxName.Size = New System.Drawing.Size(175, 37)
        Me.ComboBoxName.TabIndex = 0
        '
        'ComboBoxModel
        '
        Me.ComboBoxModel.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModel.FormattingEnabled = True
        Me.ComboBoxModel.Items.AddRange(New Object() {"A3", "Model S", "318iS", "M3"})
        Me.ComboBoxModel.Location = New System.Drawing.Point(129, 139)
        Me.ComboBoxModel.Name = "ComboBoxModel"
        Me.ComboBoxModel.Size = New System.Drawing.Size(173, 37)
        Me.ComboBoxModel.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(22, 275)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 29)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Session:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(22, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Make:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(22, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 29)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Model:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabLogo)
        Me.TabControl1.Controls.Add(Me.TabTest)
        Me.TabControl1.Controls.Add(Me.TabRealTime)
        Me.TabControl1.Controls.Add(Me.TabGraph)
        Me.TabControl1.Controls.Add(Me.TabValues)
        Me.TabControl1.Controls.Add(Me.TabF5)
        Me.TabControl1.Controls.Add(Me.TabEasyTune)
        Me.TabControl1.Controls.Add(Me.TabEndOfTest)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabDyno)
        Me.TabControl1.Controls.Add(Me.TabAnalogs)
        Me.TabControl1.Controls.Add(Me.TabMixture)
        Me.TabControl1.Controls.Add(Me.TabEGT)
        Me.TabControl1.Controls.Add(Me.TabCANOBD)
        Me.TabControl1.Controls.Add(Me.TabMath)
        Me.TabControl1.Controls.Add(Me.TabDebug)
        Me.TabControl1.Controls.Add(Me.TabAllData)
        Me.TabControl1.Controls.Add(Me.TabAnalyze)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, -10)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1917, 1057)
        Me.TabControl1.TabIndex = 32
        '
        'TabLogo
        '
        Me.TabLogo.BackColor = System.Drawing.Color.Black
        Me.TabLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabLogo.Controls.Add(Me.PictureBox3)
        Me.TabLogo.Location = New System.Drawing.Point(4, 34)
        Me.TabLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.TabLogo.Name = "TabLogo"
        Me.TabLogo.Size = New System.Drawing.Size(1909, 1019)
        Me.TabLogo.TabIndex = 12
        Me.TabLogo.Text = "Start"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.My.Resources.Resources.Logo_Start
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(158, 280)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1592, 458)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'TabGraph
        '
        Me.TabGraph.BackColor = System.Drawing.Color.Black
        Me.TabGraph.Controls.Add(Me.LabelPowerSource)
        Me.TabGraph.Controls.Add(Me.LabelLosses)
        Me.TabGraph.Controls.Add(Me.ButtonAuto1)
        Me.TabGraph.Controls.Add(Me.ButtonScale)
        Me.TabGraph.Controls.Add(Me.ButtonAuto2)
        Me.TabGraph.Controls.Add(Me.TextBoxY2Max)
        Me.TabGraph.Controls.Add(Me.TextBoxY2Min)
        Me.TabGraph.Controls.Add(Me.Label34)
        Me.TabGraph.Controls.Add(Me.Label35)
        Me.TabGraph.Controls.Add(Me.Label41)
        Me.TabGraph.Controls.Add(Me.TextBoxY1Max)
        Me.TabGraph.Controls.Add(Me.TextBoxY1Min)
        Me.TabGraph.Controls.Add(Me.Label31)
        Me.TabGraph.Controls.Add(Me.Label30)
        Me.TabGraph.Controls.Add(Me.Label42)
        Me.TabGraph.Controls.Add(Me.LabelSeries)
        Me.TabGraph.Controls.Add(Me.LabelTemprpm)
        Me.TabGraph.Controls.Add(Me.LabelS2)
        Me.TabGraph.Controls.Add(Me.LabelS1)
        Me.TabGraph.Controls.Add(Me.LabelS0)
        Me.TabGraph.Controls.Add(Me.LabelT1T)
        Me.TabGraph.Controls.Add(Me.LabelP1T)
        Me.TabGraph.Controls.Add(Me.LabelT3)
        Me.TabGraph.Controls.Add(Me.LabelP3)
        Me.TabGraph.Controls.Add(Me.LabelT2)
        Me.TabGraph.Controls.Add(Me.LabelP2)
        Me.TabGraph.Controls.Add(Me.LabelT1)
        Me.TabGraph.Controls.Add(Me.LabelP1)
        Me.TabGraph.Controls.Add(Me.Chart2)
        Me.TabGraph.Controls.Add(Me.Chart1)
        Me.TabGraph.Controls.Add(Me.Label107)
        Me.TabGraph.Controls.Add(Me.Label106)
        Me.TabGraph.Location = New System.Drawing.Point(4, 34)
        Me.TabGraph.Name = "TabGraph"
        Me.TabGraph.Size = New System.Drawing.Size(1909, 1019)
        Me.TabGraph.TabIndex = 13
        Me.TabGraph.Text = "Graphics"
        '
        'LabelPowerSource
        '
        Me.LabelPowerSource.AutoSize = True
        Me.LabelPowerSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerSource.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LabelPowerSource.Location = New System.Drawing.Point(122, 1)
        Me.LabelPowerSource.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPowerSource.Name = "LabelPowerSource"
        Me.LabelPowerSource.Size = New System.Drawing.Size(289, 25)
        Me.LabelPowerSource.TabIndex = 38
        Me.LabelPowerSource.Text = "Power and Torque at engine:"
        '
        'LabelLosses
        '
        Me.LabelLosses.AutoSize = True
        Me.LabelLosses.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLosses.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LabelLosses.Location = New System.Drawing.Point(1752, 461)
        Me.LabelLosses.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLosses.Name = "LabelLosses"
        Me.LabelLosses.Size = New System.Drawing.Size(25, 25)
        Me.LabelLosses.TabIndex = 37
        Me.LabelLosses.Text = "0"
        Me.LabelLosses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelLosses.Visible = False
        '
        'ButtonAuto1
        '
        Me.ButtonAuto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAuto1.Location = New System.Drawing.Point(31, 798)
        Me.ButtonAuto1.Name = "ButtonAuto1"
        Me.ButtonAuto1.Size = New System.Drawing.Size(60, 30)
        Me.ButtonAuto1.TabIndex = 34
        Me.ButtonAuto1.Text = "Auto"
        Me.ButtonAuto1.UseVisualStyleBackColor = True
        Me.ButtonAuto1.Visible = False
        '
        'ButtonScale
        '
        Me.ButtonScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonScale.Location = New System.Drawing.Point(31, 659)
        Me.ButtonScale.Name = "ButtonScale"
        Me.ButtonScale.Size = New System.Drawing.Size(60, 30)
        Me.ButtonScale.TabIndex = 33
        Me.ButtonScale.Text = "Scale"
        Me.ButtonScale.UseVisualStyleBackColor = True
        '
        'ButtonAuto2
        '
        Me.ButtonAuto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAuto2.Location = New System.Drawing.Point(31, 945)
        Me.ButtonAuto2.Name = "ButtonAuto2"
        Me.ButtonAuto2.Size = New System.Drawing.Size(60, 30)
        Me.ButtonAuto2.TabIndex = 32
        Me.ButtonAuto2.Text = "Auto"
        Me.ButtonAuto2.UseVisualStyleBackColor = True
        Me.ButtonAuto2.Visible = False
        '
        'TextBoxY2Max
        '
        Me.TextBoxY2Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxY2Max.Location = New System.Drawing.Point(46, 913)
        Me.TextBoxY2Max.Name = "TextBoxY2Max"
        Me.TextBoxY2Max.Size = New System.Drawing.Size(45, 26)
        Me.TextBoxY2Max.TabIndex = 31
        Me.TextBoxY2Max.Visible = False
        '
        'TextBoxY2Min
        '
        Me.TextBoxY2Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxY2Min.Location = New System.Drawing.Point(46, 882)
        Me.TextBoxY2Min.Name = "TextBoxY2Min"
        Me.TextBoxY2Min.Size = New System.Drawing.Size(45, 26)
        Me.TextBoxY2Min.TabIndex = 30
        Me.TextBoxY2Min.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Orange
        Me.Label34.Location = New System.Drawing.Point(2, 916)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 20)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "Max:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Orange
        Me.Label35.Location = New System.Drawing.Point(2, 885)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 20)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Min:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Orange
        Me.Label41.Location = New System.Drawing.Point(2, 854)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(95, 20)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Axis Scale 2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Visible = False
        '
        'TextBoxY1Max
        '
        Me.TextBoxY1Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxY1Max.Location = New System.Drawing.Point(46, 766)
        Me.TextBoxY1Max.Name = "TextBoxY1Max"
        Me.TextBoxY1Max.Size = New System.Drawing.Size(45, 26)
        Me.TextBoxY1Max.TabIndex = 26
        Me.TextBoxY1Max.Visible = False
        '
        'TextBoxY1Min
        '
        Me.TextBoxY1Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxY1Min.Location = New System.Drawing.Point(46, 735)
        Me.TextBoxY1Min.Name = "TextBoxY1Min"
        Me.TextBoxY1Min.Size = New System.Drawing.Size(45, 26)
        Me.TextBoxY1Min.TabIndex = 25
        Me.TextBoxY1Min.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Orange
        Me.Label31.Location = New System.Drawing.Point(2, 769)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(42, 20)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Max:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Orange
        Me.Label30.Location = New System.Drawing.Point(2, 738)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 20)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Min:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Orange
        Me.Label42.Location = New System.Drawing.Point(2, 707)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 20)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "Axis Scale 1"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Visible = False
        '
        'LabelSeries
        '
        Me.LabelSeries.AutoSize = True
        Me.LabelSeries.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeries.ForeColor = System.Drawing.Color.White
        Me.LabelSeries.Location = New System.Drawing.Point(1756, 342)
        Me.LabelSeries.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSeries.Name = "LabelSeries"
        Me.LabelSeries.Size = New System.Drawing.Size(68, 24)
        Me.LabelSeries.TabIndex = 18
        Me.LabelSeries.Text = "Pull: 1"
        Me.LabelSeries.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTemprpm
        '
        Me.LabelTemprpm.AutoSize = True
        Me.LabelTemprpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTemprpm.ForeColor = System.Drawing.Color.White
        Me.LabelTemprpm.Location = New System.Drawing.Point(1756, 375)
        Me.LabelTemprpm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTemprpm.Name = "LabelTemprpm"
        Me.LabelTemprpm.Size = New System.Drawing.Size(21, 24)
        Me.LabelTemprpm.TabIndex = 17
        Me.LabelTemprpm.Text = "0"
        Me.LabelTemprpm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelTemprpm.Visible = False
        '
        'LabelS2
        '
        Me.LabelS2.AutoSize = True
        Me.LabelS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS2.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabelS2.Location = New System.Drawing.Point(1752, 598)
        Me.LabelS2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelS2.Name = "LabelS2"
        Me.LabelS2.Size = New System.Drawing.Size(25, 25)
        Me.LabelS2.TabIndex = 15
        Me.LabelS2.Text = "0"
        Me.LabelS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelS2.Visible = False
        '
        'LabelS1
        '
        Me.LabelS1.AutoSize = True
        Me.LabelS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS1.ForeColor = System.Drawing.Color.Orange
        Me.LabelS1.Location = New System.Drawing.Point(1752, 571)
        Me.LabelS1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelS1.Name = "LabelS1"
    End Sub
End Class
