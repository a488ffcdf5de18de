Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.ComboBoxA3.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA3.Location = New System.Drawing.Point(270, 156)
        Me.ComboBoxA3.Name = "ComboBoxA3"
        Me.ComboBoxA3.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA3.TabIndex = 51
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(14, 50)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(259, 29)
        Me.Label141.TabIndex = 44
        Me.Label141.Text = "Channel / Value Name:"
        '
        'Math3NameTextBox
        '
        Me.Math3NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math3NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math3NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math3NameTextBox.MaxLength = 14
        Me.Math3NameTextBox.Name = "Math3NameTextBox"
        Me.Math3NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math3NameTextBox.TabIndex = 43
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Black
        Me.GroupBox20.Controls.Add(Me.Label132)
        Me.GroupBox20.Controls.Add(Me.TextDecimal2)
        Me.GroupBox20.Controls.Add(Me.LabelMathResult2)
        Me.GroupBox20.Controls.Add(Me.Label134)
        Me.GroupBox20.Controls.Add(Me.Label135)
        Me.GroupBox20.Controls.Add(Me.ComboBoxB2)
        Me.GroupBox20.Controls.Add(Me.ComboBoxO2)
        Me.GroupBox20.Controls.Add(Me.ComboBoxA2)
        Me.GroupBox20.Controls.Add(Me.Label136)
        Me.GroupBox20.Controls.Add(Me.Math2NameTextBox)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox20.Location = New System.Drawing.Point(660, 148)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox20.TabIndex = 67
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Math Channel 2"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(15, 209)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(314, 29)
        Me.Label132.TabIndex = 59
        Me.Label132.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal2
        '
        Me.TextDecimal2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal2.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal2.Name = "TextDecimal2"
        Me.TextDecimal2.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal2.TabIndex = 58
        Me.TextDecimal2.Text = "1"
        Me.TextDecimal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult2
        '
        Me.LabelMathResult2.AutoSize = True
        Me.LabelMathResult2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult2.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult2.Name = "LabelMathResult2"
        Me.LabelMathResult2.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult2.TabIndex = 57
        Me.LabelMathResult2.Text = "Math Value After Formula = ---"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Location = New System.Drawing.Point(14, 106)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(108, 29)
        Me.Label134.TabIndex = 55
        Me.Label134.Text = "Formula:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(15, 156)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(247, 29)
        Me.Label135.TabIndex = 54
        Me.Label135.Text = "Math Channel Value ="
        '
        'ComboBoxB2
        '
        Me.ComboBoxB2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB2.FormattingEnabled = True
        Me.ComboBoxB2.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB2.Location = New System.Drawing.Point(457, 155)
        Me.ComboBoxB2.Name = "ComboBoxB2"
        Me.ComboBoxB2.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB2.TabIndex = 53
        '
        'ComboBoxO2
        '
        Me.ComboBoxO2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO2.FormattingEnabled = True
        Me.ComboBoxO2.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO2.Location = New System.Drawing.Point(399, 155)
        Me.ComboBoxO2.Name = "ComboBoxO2"
        Me.ComboBoxO2.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO2.TabIndex = 52
        '
        'ComboBoxA2
        '
        Me.ComboBoxA2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA2.FormattingEnabled = True
        Me.ComboBoxA2.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA2.Location = New System.Drawing.Point(268, 156)
        Me.ComboBoxA2.Name = "ComboBoxA2"
        Me.ComboBoxA2.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA2.TabIndex = 51
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(14, 50)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(259, 29)
        Me.Label136.TabIndex = 44
        Me.Label136.Text = "Channel / Value Name:"
        '
        'Math2NameTextBox
        '
        Me.Math2NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math2NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math2NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math2NameTextBox.MaxLength = 14
        Me.Math2NameTextBox.Name = "Math2NameTextBox"
        Me.Math2NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math2NameTextBox.TabIndex = 43
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Black
        Me.GroupBox19.Controls.Add(Me.Label127)
        Me.GroupBox19.Controls.Add(Me.TextDecimal5)
        Me.GroupBox19.Controls.Add(Me.LabelMathResult5)
        Me.GroupBox19.Controls.Add(Me.Label129)
        Me.GroupBox19.Controls.Add(Me.Label130)
        Me.GroupBox19.Controls.Add(Me.ComboBoxB5)
        Me.GroupBox19.Controls.Add(Me.ComboBoxO5)
        Me.GroupBox19.Controls.Add(Me.ComboBoxA5)
        Me.GroupBox19.Controls.Add(Me.Label131)
        Me.GroupBox19.Controls.Add(Me.Math5NameTextBox)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox19.Location = New System.Drawing.Point(660, 565)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox19.TabIndex = 64
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Math Channel 5"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(15, 209)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(314, 29)
        Me.Label127.TabIndex = 59
        Me.Label127.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal5
        '
        Me.TextDecimal5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal5.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal5.Name = "TextDecimal5"
        Me.TextDecimal5.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal5.TabIndex = 58
        Me.TextDecimal5.Text = "1"
        Me.TextDecimal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult5
        '
        Me.LabelMathResult5.AutoSize = True
        Me.LabelMathResult5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult5.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult5.Name = "LabelMathResult5"
        Me.LabelMathResult5.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult5.TabIndex = 57
        Me.LabelMathResult5.Text = "Math Value After Formula = ---"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Location = New System.Drawing.Point(14, 106)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(108, 29)
        Me.Label129.TabIndex = 55
        Me.Label129.Text = "Formula:"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(15, 156)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(247, 29)
        Me.Label130.TabIndex = 54
        Me.Label130.Text = "Math Channel Value ="
        '
        'ComboBoxB5
        '
        Me.ComboBoxB5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB5.FormattingEnabled = True
        Me.ComboBoxB5.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB5.Location = New System.Drawing.Point(457, 160)
        Me.ComboBoxB5.Name = "ComboBoxB5"
        Me.ComboBoxB5.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB5.TabIndex = 53
        '
        'ComboBoxO5
        '
        Me.ComboBoxO5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO5.FormattingEnabled = True
        Me.ComboBoxO5.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO5.Location = New System.Drawing.Point(399, 160)
        Me.ComboBoxO5.Name = "ComboBoxO5"
        Me.ComboBoxO5.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO5.TabIndex = 52
        '
        'ComboBoxA5
        '
        Me.ComboBoxA5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA5.FormattingEnabled = True
        Me.ComboBoxA5.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA5.Location = New System.Drawing.Point(268, 160)
        Me.ComboBoxA5.Name = "ComboBoxA5"
        Me.ComboBoxA5.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA5.TabIndex = 51
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(14, 50)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(259, 29)
        Me.Label131.TabIndex = 44
        Me.Label131.Text = "Channel / Value Name:"
        '
        'Math5NameTextBox
        '
        Me.Math5NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math5NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math5NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math5NameTextBox.MaxLength = 14
        Me.Math5NameTextBox.Name = "Math5NameTextBox"
        Me.Math5NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math5NameTextBox.TabIndex = 43
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Black
        Me.GroupBox18.Controls.Add(Me.Label16)
        Me.GroupBox18.Controls.Add(Me.TextDecimal4)
        Me.GroupBox18.Controls.Add(Me.LabelMathResult4)
        Me.GroupBox18.Controls.Add(Me.Label18)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.ComboBoxB4)
        Me.GroupBox18.Controls.Add(Me.ComboBoxO4)
        Me.GroupBox18.Controls.Add(Me.ComboBoxA4)
        Me.GroupBox18.Controls.Add(Me.Label126)
        Me.GroupBox18.Controls.Add(Me.Math4NameTextBox)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox18.Location = New System.Drawing.Point(38, 565)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox18.TabIndex = 65
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Math Channel 4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(15, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(314, 29)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal4
        '
        Me.TextDecimal4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal4.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal4.Name = "TextDecimal4"
        Me.TextDecimal4.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal4.TabIndex = 58
        Me.TextDecimal4.Text = "1"
        Me.TextDecimal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult4
        '
        Me.LabelMathResult4.AutoSize = True
        Me.LabelMathResult4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult4.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult4.Name = "LabelMathResult4"
        Me.LabelMathResult4.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult4.TabIndex = 57
        Me.LabelMathResult4.Text = "Math Value After Formula = ---"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(14, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 29)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Formula:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(15, 156)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(247, 29)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Math Channel Value ="
        '
        'ComboBoxB4
        '
        Me.ComboBoxB4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB4.FormattingEnabled = True
        Me.ComboBoxB4.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB4.Location = New System.Drawing.Point(454, 160)
        Me.ComboBoxB4.Name = "ComboBoxB4"
        Me.ComboBoxB4.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB4.TabIndex = 53
        '
        'ComboBoxO4
        '
        Me.ComboBoxO4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO4.FormattingEnabled = True
        Me.ComboBoxO4.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO4.Location = New System.Drawing.Point(396, 160)
        Me.ComboBoxO4.Name = "ComboBoxO4"
        Me.ComboBoxO4.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO4.TabIndex = 52
        '
        'ComboBoxA4
        '
        Me.ComboBoxA4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA4.FormattingEnabled = True
        Me.ComboBoxA4.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA4.Location = New System.Drawing.Point(265, 160)
        Me.ComboBoxA4.Name = "ComboBoxA4"
        Me.ComboBoxA4.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA4.TabIndex = 51
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(14, 50)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(259, 29)
        Me.Label126.TabIndex = 44
        Me.Label126.Text = "Channel / Value Name:"
        '
        'Math4NameTextBox
        '
        Me.Math4NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math4NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math4NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math4NameTextBox.MaxLength = 14
        Me.Math4NameTextBox.Name = "Math4NameTextBox"
        Me.Math4NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math4NameTextBox.TabIndex = 43
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Black
        Me.GroupBox35.Controls.Add(Me.Label20)
        Me.GroupBox35.Controls.Add(Me.TextDecimal1)
        Me.GroupBox35.Controls.Add(Me.LabelMathResult1)
        Me.GroupBox35.Controls.Add(Me.Label19)
        Me.GroupBox35.Controls.Add(Me.Label68)
        Me.GroupBox35.Controls.Add(Me.ComboBoxB1)
        Me.GroupBox35.Controls.Add(Me.ComboBoxO1)
        Me.GroupBox35.Controls.Add(Me.ComboBoxA1)
        Me.GroupBox35.Controls.Add(Me.Label67)
        Me.GroupBox35.Controls.Add(Me.Math1NameTextBox)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox35.Location = New System.Drawing.Point(38, 148)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox35.TabIndex = 62
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Math Channel 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(15, 209)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(314, 29)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal1
        '
        Me.TextDecimal1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal1.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal1.Name = "TextDecimal1"
        Me.TextDecimal1.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal1.TabIndex = 58
        Me.TextDecimal1.Text = "1"
        Me.TextDecimal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult1
        '
        Me.LabelMathResult1.AutoSize = True
        Me.LabelMathResult1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult1.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult1.Name = "LabelMathResult1"
        Me.LabelMathResult1.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult1.TabIndex = 57
        Me.LabelMathResult1.Text = "Math Value After Formula = ---"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(14, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 29)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "Formula:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(15, 156)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(247, 29)
        Me.Label68.TabIndex = 54
        Me.Label68.Text = "Math Channel Value ="
        '
        'ComboBoxB1
        '
        Me.ComboBoxB1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB1.FormattingEnabled = True
        Me.ComboBoxB1.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB1.Location = New System.Drawing.Point(454, 156)
        Me.ComboBoxB1.Name = "ComboBoxB1"
        Me.ComboBoxB1.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB1.TabIndex = 53
        '
        'ComboBoxO1
        '
        Me.ComboBoxO1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO1.FormattingEnabled = True
        Me.ComboBoxO1.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO1.Location = New System.Drawing.Point(396, 155)
        Me.ComboBoxO1.Name = "ComboBoxO1"
        Me.ComboBoxO1.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO1.TabIndex = 52
        '
        'ComboBoxA1
        '
        Me.ComboBoxA1.AutoCompleteCustomSource.AddRange(New String() {"RPM", "Mixture", "EGT", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Math2", "Math3", "Math4", "Math5", "Math6", "Decimal"})
        Me.ComboBoxA1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA1.FormattingEnabled = True
        Me.ComboBoxA1.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA1.Location = New System.Drawing.Point(265, 156)
        Me.ComboBoxA1.Name = "ComboBoxA1"
        Me.ComboBoxA1.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA1.TabIndex = 51
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(14, 50)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(259, 29)
        Me.Label67.TabIndex = 44
        Me.Label67.Text = "Channel / Value Name:"
        '
        'Math1NameTextBox
        '
        Me.Math1NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math1NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math1NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math1NameTextBox.MaxLength = 14
        Me.Math1NameTextBox.Name = "Math1NameTextBox"
        Me.Math1NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math1NameTextBox.TabIndex = 43
        '
        'TabAnalogs
        '
        Me.TabAnalogs.BackColor = System.Drawing.Color.Black
        Me.TabAnalogs.Controls.Add(Me.GroupBox53)
        Me.TabAnalogs.Controls.Add(Me.GroupBox44)
        Me.TabAnalogs.Controls.Add(Me.GroupBox43)
        Me.TabAnalogs.Controls.Add(Me.GroupBox52)
        Me.TabAnalogs.Location = New System.Drawing.Point(4, 34)
        Me.TabAnalogs.Margin = New System.Windows.Forms.Padding(2)
        Me.TabAnalogs.Name = "TabAnalogs"
        Me.TabAnalogs.Size = New System.Drawing.Size(1909, 1019)
        Me.TabAnalogs.TabIndex = 4
        Me.TabAnalogs.Text = "Analogs"
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.Color.Black
        Me.GroupBox53.Controls.Add(Me.ComboBoxAnalog4CalibSel)
        Me.GroupBox53.Controls.Add(Me.Label175)
        Me.GroupBox53.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox53.Controls.Add(Me.TextBox171)
        Me.GroupBox53.Controls.Add(Me.TextBox172)
        Me.GroupBox53.Controls.Add(Me.TextBox173)
        Me.GroupBox53.Controls.Add(Me.TextBox174)
        Me.GroupBox53.Controls.Add(Me.TextBox175)
        Me.GroupBox53.Controls.Add(Me.TextBoxAnalog4C1)
        Me.GroupBox53.Controls.Add(Me.TextBoxAnalog4C2)
        Me.GroupBox53.Controls.Add(Me.TextBox178)
        Me.GroupBox53.Controls.Add(Me.TextBox179)
        Me.GroupBox53.Controls.Add(Me.TextBox180)
        Me.GroupBox53.Controls.Add(Me.TextBox181)
        Me.GroupBox53.Controls.Add(Me.TextBox182)
        Me.GroupBox53.Controls.Add(Me.TextBoxAnalog4V1)
        Me.GroupBox53.Controls.Add(Me.Label176)
        Me.GroupBox53.Controls.Add(Me.TextBoxAnalog4V2)
        Me.GroupBox53.Controls.Add(Me.Analog4ConvLabel)
        Me.GroupBox53.Controls.Add(Me.Label178)
        Me.GroupBox53.Controls.Add(Me.Label179)
        Me.GroupBox53.Controls.Add(Me.TextBoxAnalogName4)
        Me.GroupBox53.Controls.Add(Me.Label180)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox53.Location = New System.Drawing.Point(986, 534)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(589, 371)
        Me.GroupBox53.TabIndex = 88
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Analog Channel 4"
        '
        'ComboBoxAnalog4CalibSel
        '
        Me.ComboBoxAnalog4CalibSel.AllowDrop = True
        Me.ComboBoxAnalog4CalibSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAnalog4CalibSel.FormattingEnabled = True
        Me.ComboBoxAnalog4CalibSel.Items.AddRange(New Object() {"Manual 2 point calibration", "Bosch Temp sensor"})
        Me.ComboBoxAnalog4CalibSel.Location = New System.Drawing.Point(19, 125)
        Me.ComboBoxAnalog4CalibSel.Name = "ComboBoxAnalog4CalibSel"
        Me.ComboBoxAnalog4CalibSel.Size = New System.Drawing.Size(556, 39)
        Me.ComboBoxAnalog4CalibSel.TabIndex = 84
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Location = New System.Drawing.Point(15, 313)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(151, 29)
        Me.Label175.TabIndex = 81
        Me.Label175.Text = "Filtering (%):"
        Me.Label175.Visible = False
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Enabled = False
        Me.NumericUpDown25.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.Location = New System.Drawing.Point(180, 311)
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown25.TabIndex = 82
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown25.Visible = False
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox171.Enabled = False
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(314, 224)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(60, 31)
        Me.TextBox171.TabIndex = 77
        Me.TextBox171.Visible = False
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox172.Enabled = False
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(448, 224)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(60, 31)
        Me.TextBox172.TabIndex = 79
        Me.TextBox172.Visible = False
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox173.Enabled = False
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(381, 224)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(60, 31)
        Me.TextBox173.TabIndex = 78
        Me.TextBox173.Visible = False
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox174.Enabled = False
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(515, 224)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(60, 31)
        Me.TextBox174.TabIndex = 80
        Me.TextBox174.Visible = False
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox175.Enabled = False
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(247, 224)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(60, 31)
        Me.TextBox175.TabIndex = 76
        Me.TextBox175.Visible = False
        '
        'TextBoxAnalog4C1
        '
        Me.TextBoxAnalog4C1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog4C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog4C1.Location = New System.Drawing.Point(113, 224)
        Me.TextBoxAnalog4C1.Name = "TextBoxAnalog4C1"
        Me.TextBoxAnalog4C1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog4C1.TabIndex = 74
        Me.TextBoxAnalog4C1.Text = "0"
        Me.TextBoxAnalog4C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAnalog4C2
        '
        Me.TextBoxAnalog4C2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog4C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog4C2.Location = New System.Drawing.Point(180, 224)
        Me.TextBoxAnalog4C2.Name = "TextBoxAnalog4C2"
        Me.TextBoxAnalog4C2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog4C2.TabIndex = 75
        Me.TextBoxAnalog4C2.Text = "0"
        Me.TextBoxAnalog4C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox178.Enabled = False
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(314, 179)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(60, 31)
        Me.TextBox178.TabIndex = 64
        Me.TextBox178.Visible = False
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox179.Enabled = False
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(448, 179)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(60, 31)
        Me.TextBox179.TabIndex = 68
        Me.TextBox179.Visible = False
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox180.Enabled = False
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(381, 179)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(60, 31)
        Me.TextBox180.TabIndex = 66
        Me.TextBox180.Visible = False
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox181.Enabled = False
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(515, 179)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(60, 31)
        Me.TextBox181.TabIndex = 70
        Me.TextBox181.Visible = False
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox182.Enabled = False
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.Location = New System.Drawing.Point(247, 179)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(60, 31)
        Me.TextBox182.TabIndex = 62
        Me.TextBox182.Visible = False
        '
        'TextBoxAnalog4V1
        '
        Me.TextBoxAnalog4V1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog4V1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog4V1.Location = New System.Drawing.Point(113, 179)
        Me.TextBoxAnalog4V1.Name = "TextBoxAnalog4V1"
        Me.TextBoxAnalog4V1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog4V1.TabIndex = 58
        Me.TextBoxAnalog4V1.Text = "0"
        Me.TextBoxAnalog4V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(14, 179)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(95, 29)
        Me.Label176.TabIndex = 73
        Me.Label176.Text = "Voltage"
        '
        'TextBoxAnalog4V2
        '
        Me.TextBoxAnalog4V2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog4V2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog4V2.Location = New System.Drawing.Point(180, 179)
        Me.TextBoxAnalog4V2.Name = "TextBoxAnalog4V2"
        Me.TextBoxAnalog4V2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog4V2.TabIndex = 60
        Me.TextBoxAnalog4V2.Text = "0"
        Me.TextBoxAnalog4V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Analog4ConvLabel
        '
        Me.Analog4ConvLabel.AutoSize = True
        Me.Analog4ConvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analog4ConvLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Analog4ConvLabel.Location = New System.Drawing.Point(15, 271)
        Me.Analog4ConvLabel.Name = "Analog4ConvLabel"
        Me.Analog4ConvLabel.Size = New System.Drawing.Size(241, 29)
        Me.Analog4ConvLabel.TabIndex = 57
        Me.Analog4ConvLabel.Text = "Converted Value = ---"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label178.Location = New System.Drawing.Point(14, 93)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(135, 29)
        Me.Label178.TabIndex = 55
        Me.Label178.Text = "Calibration:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(14, 50)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(259, 29)
        Me.Label179.TabIndex = 44
        Me.Label179.Text = "Channel / Value Name:"
        '
        'TextBoxAnalogName4
        '
        Me.TextBoxAnalogName4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalogName4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalogName4.Location = New System.Drawing.Point(313, 47)
        Me.TextBoxAnalogName4.MaxLength = 14
        Me.TextBoxAnalogName4.Name = "TextBoxAnalogName4"
        Me.TextBoxAnalogName4.Size = New System.Drawing.Size(262, 35)
        Me.TextBoxAnalogName4.TabIndex = 43
        Me.TextBoxAnalogName4.Text = "Analog 4"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(14, 224)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(74, 29)
        Me.Label180.TabIndex = 72
        Me.Label180.Text = "Value"
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Black
        Me.GroupBox44.Controls.Add(Me.ComboBoxAnalog3CalibSel)
        Me.GroupBox44.Controls.Add(Me.Label169)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox44.Controls.Add(Me.TextBox156)
        Me.GroupBox44.Controls.Add(Me.TextBox157)
        Me.GroupBox44.Controls.Add(Me.TextBox158)
        Me.GroupBox44.Controls.Add(Me.TextBox159)
        Me.GroupBox44.Controls.Add(Me.TextBox160)
        Me.GroupBox44.Controls.Add(Me.TextBoxAnalog3C1)
        Me.GroupBox44.Controls.Add(Me.TextBoxAnalog3C2)
        Me.GroupBox44.Controls.Add(Me.TextBox163)
        Me.GroupBox44.Controls.Add(Me.TextBox164)
        Me.GroupBox44.Controls.Add(Me.TextBox165)
        Me.GroupBox44.Controls.Add(Me.TextBox166)
        Me.GroupBox44.Controls.Add(Me.TextBox167)
        Me.GroupBox44.Controls.Add(Me.TextBoxAnalog3V1)
        Me.GroupBox44.Controls.Add(Me.Label170)
        Me.GroupBox44.Controls.Add(Me.TextBoxAnalog3V2)
        Me.GroupBox44.Controls.Add(Me.Analog3ConvLabel)
        Me.GroupBox44.Controls.Add(Me.Label172)
        Me.GroupBox44.Controls.Add(Me.Label173)
        Me.GroupBox44.Controls.Add(Me.TextBoxAnalogName3)
        Me.GroupBox44.Controls.Add(Me.Label174)
        Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox44.Location = New System.Drawing.Point(333, 534)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(589, 371)
        Me.GroupBox44.TabIndex = 86
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Analog Channel 3"
        '
        'ComboBoxAnalog3CalibSel
        '
        Me.ComboBoxAnalog3CalibSel.AllowDrop = True
        Me.ComboBoxAnalog3CalibSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAnalog3CalibSel.FormattingEnabled = True
        Me.ComboBoxAnalog3CalibSel.Items.AddRange(New Object() {"Manual 2 point calibration", "Bosch Temp sensor"})
        Me.ComboBoxAnalog3CalibSel.Location = New System.Drawing.Point(19, 125)
        Me.ComboBoxAnalog3CalibSel.Name = "ComboBoxAnalog3CalibSel"
        Me.ComboBoxAnalog3CalibSel.Size = New System.Drawing.Size(556, 39)
        Me.ComboBoxAnalog3CalibSel.TabIndex = 84
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(15, 313)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(151, 29)
        Me.Label169.TabIndex = 81
        Me.Label169.Text = "Filtering (%):"
        Me.Label169.Visible = False
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Enabled = False
        Me.NumericUpDown24.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.Location = New System.Drawing.Point(180, 311)
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown24.TabIndex = 82
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown24.Visible = False
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox156.Enabled = False
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(314, 224)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(60, 31)
        Me.TextBox156.TabIndex = 77
        Me.TextBox156.Visible = False
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox157.Enabled = False
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(448, 224)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(60, 31)
        Me.TextBox157.TabIndex = 79
        Me.TextBox157.Visible = False
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox158.Enabled = False
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(381, 224)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(60, 31)
        Me.TextBox158.TabIndex = 78
        Me.TextBox158.Visible = False
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox159.Enabled = False
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(515, 224)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(60, 31)
        Me.TextBox159.TabIndex = 80
        Me.TextBox159.Visible = False
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox160.Enabled = False
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(247, 224)
        Me.TextBox160.Name = "TextBox160"
    End Sub

End Class
