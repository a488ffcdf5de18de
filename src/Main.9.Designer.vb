Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.LabelECUAdvance.Location = New System.Drawing.Point(6, 148)
        Me.LabelECUAdvance.Name = "LabelECUAdvance"
        Me.LabelECUAdvance.Size = New System.Drawing.Size(67, 24)
        Me.LabelECUAdvance.TabIndex = 10
        Me.LabelECUAdvance.Text = "No RX"
        '
        'LabelECUWaterTemp
        '
        Me.LabelECUWaterTemp.AutoSize = True
        Me.LabelECUWaterTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECUWaterTemp.ForeColor = System.Drawing.Color.White
        Me.LabelECUWaterTemp.Location = New System.Drawing.Point(6, 101)
        Me.LabelECUWaterTemp.Name = "LabelECUWaterTemp"
        Me.LabelECUWaterTemp.Size = New System.Drawing.Size(67, 24)
        Me.LabelECUWaterTemp.TabIndex = 8
        Me.LabelECUWaterTemp.Text = "No RX"
        '
        'LabelECUTPS
        '
        Me.LabelECUTPS.AutoSize = True
        Me.LabelECUTPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECUTPS.ForeColor = System.Drawing.Color.White
        Me.LabelECUTPS.Location = New System.Drawing.Point(6, 77)
        Me.LabelECUTPS.Name = "LabelECUTPS"
        Me.LabelECUTPS.Size = New System.Drawing.Size(67, 24)
        Me.LabelECUTPS.TabIndex = 7
        Me.LabelECUTPS.Text = "No RX"
        '
        'LabelEngineRPM
        '
        Me.LabelEngineRPM.AutoSize = True
        Me.LabelEngineRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEngineRPM.ForeColor = System.Drawing.Color.White
        Me.LabelEngineRPM.Location = New System.Drawing.Point(6, 30)
        Me.LabelEngineRPM.Name = "LabelEngineRPM"
        Me.LabelEngineRPM.Size = New System.Drawing.Size(67, 24)
        Me.LabelEngineRPM.TabIndex = 5
        Me.LabelEngineRPM.Text = "No RX"
        '
        'LabelECURPM
        '
        Me.LabelECURPM.AutoSize = True
        Me.LabelECURPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECURPM.ForeColor = System.Drawing.Color.White
        Me.LabelECURPM.Location = New System.Drawing.Point(6, 54)
        Me.LabelECURPM.Name = "LabelECURPM"
        Me.LabelECURPM.Size = New System.Drawing.Size(67, 24)
        Me.LabelECURPM.TabIndex = 6
        Me.LabelECURPM.Text = "No RX"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelEGT8)
        Me.GroupBox7.Controls.Add(Me.LabelEGT7)
        Me.GroupBox7.Controls.Add(Me.LabelEGT5)
        Me.GroupBox7.Controls.Add(Me.LabelEGT6)
        Me.GroupBox7.Controls.Add(Me.LabelEGT4)
        Me.GroupBox7.Controls.Add(Me.LabelEGT3)
        Me.GroupBox7.Controls.Add(Me.LabelEGT1)
        Me.GroupBox7.Controls.Add(Me.LabelEGT2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(468, 165)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(212, 248)
        Me.GroupBox7.TabIndex = 103
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "EGT Inputs"
        '
        'LabelEGT8
        '
        Me.LabelEGT8.AutoSize = True
        Me.LabelEGT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT8.ForeColor = System.Drawing.Color.White
        Me.LabelEGT8.Location = New System.Drawing.Point(6, 211)
        Me.LabelEGT8.Name = "LabelEGT8"
        Me.LabelEGT8.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT8.TabIndex = 12
        Me.LabelEGT8.Text = "No RX"
        '
        'LabelEGT7
        '
        Me.LabelEGT7.AutoSize = True
        Me.LabelEGT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT7.ForeColor = System.Drawing.Color.White
        Me.LabelEGT7.Location = New System.Drawing.Point(6, 185)
        Me.LabelEGT7.Name = "LabelEGT7"
        Me.LabelEGT7.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT7.TabIndex = 11
        Me.LabelEGT7.Text = "No RX"
        '
        'LabelEGT5
        '
        Me.LabelEGT5.AutoSize = True
        Me.LabelEGT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT5.ForeColor = System.Drawing.Color.White
        Me.LabelEGT5.Location = New System.Drawing.Point(6, 133)
        Me.LabelEGT5.Name = "LabelEGT5"
        Me.LabelEGT5.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT5.TabIndex = 9
        Me.LabelEGT5.Text = "No RX"
        '
        'LabelEGT6
        '
        Me.LabelEGT6.AutoSize = True
        Me.LabelEGT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT6.ForeColor = System.Drawing.Color.White
        Me.LabelEGT6.Location = New System.Drawing.Point(6, 159)
        Me.LabelEGT6.Name = "LabelEGT6"
        Me.LabelEGT6.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT6.TabIndex = 10
        Me.LabelEGT6.Text = "No RX"
        '
        'LabelEGT4
        '
        Me.LabelEGT4.AutoSize = True
        Me.LabelEGT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT4.ForeColor = System.Drawing.Color.White
        Me.LabelEGT4.Location = New System.Drawing.Point(6, 107)
        Me.LabelEGT4.Name = "LabelEGT4"
        Me.LabelEGT4.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT4.TabIndex = 8
        Me.LabelEGT4.Text = "No RX"
        '
        'LabelEGT3
        '
        Me.LabelEGT3.AutoSize = True
        Me.LabelEGT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT3.ForeColor = System.Drawing.Color.White
        Me.LabelEGT3.Location = New System.Drawing.Point(6, 81)
        Me.LabelEGT3.Name = "LabelEGT3"
        Me.LabelEGT3.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT3.TabIndex = 7
        Me.LabelEGT3.Text = "No RX"
        '
        'LabelEGT1
        '
        Me.LabelEGT1.AutoSize = True
        Me.LabelEGT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT1.ForeColor = System.Drawing.Color.White
        Me.LabelEGT1.Location = New System.Drawing.Point(6, 29)
        Me.LabelEGT1.Name = "LabelEGT1"
        Me.LabelEGT1.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT1.TabIndex = 5
        Me.LabelEGT1.Text = "No RX"
        '
        'LabelEGT2
        '
        Me.LabelEGT2.AutoSize = True
        Me.LabelEGT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGT2.ForeColor = System.Drawing.Color.White
        Me.LabelEGT2.Location = New System.Drawing.Point(6, 55)
        Me.LabelEGT2.Name = "LabelEGT2"
        Me.LabelEGT2.Size = New System.Drawing.Size(67, 24)
        Me.LabelEGT2.TabIndex = 6
        Me.LabelEGT2.Text = "No RX"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LabelDigital2)
        Me.GroupBox10.Controls.Add(Me.LabelDigital1)
        Me.GroupBox10.Controls.Add(Me.LabelResistive1)
        Me.GroupBox10.Controls.Add(Me.LabelResistive2)
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(696, 30)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(212, 132)
        Me.GroupBox10.TabIndex = 99
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Resistive / Digital"
        '
        'LabelDigital2
        '
        Me.LabelDigital2.AutoSize = True
        Me.LabelDigital2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDigital2.ForeColor = System.Drawing.Color.White
        Me.LabelDigital2.Location = New System.Drawing.Point(6, 100)
        Me.LabelDigital2.Name = "LabelDigital2"
        Me.LabelDigital2.Size = New System.Drawing.Size(67, 24)
        Me.LabelDigital2.TabIndex = 8
        Me.LabelDigital2.Text = "No RX"
        '
        'LabelDigital1
        '
        Me.LabelDigital1.AutoSize = True
        Me.LabelDigital1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDigital1.ForeColor = System.Drawing.Color.White
        Me.LabelDigital1.Location = New System.Drawing.Point(6, 76)
        Me.LabelDigital1.Name = "LabelDigital1"
        Me.LabelDigital1.Size = New System.Drawing.Size(67, 24)
        Me.LabelDigital1.TabIndex = 7
        Me.LabelDigital1.Text = "No RX"
        '
        'LabelResistive1
        '
        Me.LabelResistive1.AutoSize = True
        Me.LabelResistive1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResistive1.ForeColor = System.Drawing.Color.White
        Me.LabelResistive1.Location = New System.Drawing.Point(6, 29)
        Me.LabelResistive1.Name = "LabelResistive1"
        Me.LabelResistive1.Size = New System.Drawing.Size(67, 24)
        Me.LabelResistive1.TabIndex = 5
        Me.LabelResistive1.Text = "No RX"
        '
        'LabelResistive2
        '
        Me.LabelResistive2.AutoSize = True
        Me.LabelResistive2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResistive2.ForeColor = System.Drawing.Color.White
        Me.LabelResistive2.Location = New System.Drawing.Point(6, 53)
        Me.LabelResistive2.Name = "LabelResistive2"
        Me.LabelResistive2.Size = New System.Drawing.Size(67, 24)
        Me.LabelResistive2.TabIndex = 6
        Me.LabelResistive2.Text = "No RX"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.LabelAnalog8)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog7)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog5)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog6)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog4)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog3)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog1)
        Me.GroupBox8.Controls.Add(Me.LabelAnalog2)
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(696, 165)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(212, 248)
        Me.GroupBox8.TabIndex = 104
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Analog Inputs"
        '
        'LabelAnalog8
        '
        Me.LabelAnalog8.AutoSize = True
        Me.LabelAnalog8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog8.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog8.Location = New System.Drawing.Point(6, 210)
        Me.LabelAnalog8.Name = "LabelAnalog8"
        Me.LabelAnalog8.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog8.TabIndex = 12
        Me.LabelAnalog8.Text = "No RX"
        '
        'LabelAnalog7
        '
        Me.LabelAnalog7.AutoSize = True
        Me.LabelAnalog7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog7.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog7.Location = New System.Drawing.Point(6, 184)
        Me.LabelAnalog7.Name = "LabelAnalog7"
        Me.LabelAnalog7.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog7.TabIndex = 11
        Me.LabelAnalog7.Text = "No RX"
        '
        'LabelAnalog5
        '
        Me.LabelAnalog5.AutoSize = True
        Me.LabelAnalog5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog5.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog5.Location = New System.Drawing.Point(6, 132)
        Me.LabelAnalog5.Name = "LabelAnalog5"
        Me.LabelAnalog5.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog5.TabIndex = 9
        Me.LabelAnalog5.Text = "No RX"
        '
        'LabelAnalog6
        '
        Me.LabelAnalog6.AutoSize = True
        Me.LabelAnalog6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog6.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog6.Location = New System.Drawing.Point(6, 158)
        Me.LabelAnalog6.Name = "LabelAnalog6"
        Me.LabelAnalog6.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog6.TabIndex = 10
        Me.LabelAnalog6.Text = "No RX"
        '
        'LabelAnalog4
        '
        Me.LabelAnalog4.AutoSize = True
        Me.LabelAnalog4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog4.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog4.Location = New System.Drawing.Point(6, 106)
        Me.LabelAnalog4.Name = "LabelAnalog4"
        Me.LabelAnalog4.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog4.TabIndex = 8
        Me.LabelAnalog4.Text = "No RX"
        '
        'LabelAnalog3
        '
        Me.LabelAnalog3.AutoSize = True
        Me.LabelAnalog3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog3.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog3.Location = New System.Drawing.Point(6, 80)
        Me.LabelAnalog3.Name = "LabelAnalog3"
        Me.LabelAnalog3.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog3.TabIndex = 7
        Me.LabelAnalog3.Text = "No RX"
        '
        'LabelAnalog1
        '
        Me.LabelAnalog1.AutoSize = True
        Me.LabelAnalog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog1.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog1.Location = New System.Drawing.Point(6, 28)
        Me.LabelAnalog1.Name = "LabelAnalog1"
        Me.LabelAnalog1.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog1.TabIndex = 5
        Me.LabelAnalog1.Text = "No RX"
        '
        'LabelAnalog2
        '
        Me.LabelAnalog2.AutoSize = True
        Me.LabelAnalog2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnalog2.ForeColor = System.Drawing.Color.White
        Me.LabelAnalog2.Location = New System.Drawing.Point(6, 54)
        Me.LabelAnalog2.Name = "LabelAnalog2"
        Me.LabelAnalog2.Size = New System.Drawing.Size(67, 24)
        Me.LabelAnalog2.TabIndex = 6
        Me.LabelAnalog2.Text = "No RX"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.LabelBrakeManual)
        Me.GroupBox9.Controls.Add(Me.LabelRampOn)
        Me.GroupBox9.Controls.Add(Me.LabelBrakeOn)
        Me.GroupBox9.Controls.Add(Me.LabelBrakeRamp)
        Me.GroupBox9.Controls.Add(Me.LabelBrakeTarget)
        Me.GroupBox9.Controls.Add(Me.LabelBrakeLimiter)
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(924, 31)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(212, 175)
        Me.GroupBox9.TabIndex = 100
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Dyno Targets"
        '
        'LabelBrakeManual
        '
        Me.LabelBrakeManual.AutoSize = True
        Me.LabelBrakeManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrakeManual.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeManual.Location = New System.Drawing.Point(6, 145)
        Me.LabelBrakeManual.Name = "LabelBrakeManual"
        Me.LabelBrakeManual.Size = New System.Drawing.Size(67, 24)
        Me.LabelBrakeManual.TabIndex = 10
        Me.LabelBrakeManual.Text = "No RX"
        '
        'LabelRampOn
        '
        Me.LabelRampOn.AutoSize = True
        Me.LabelRampOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRampOn.ForeColor = System.Drawing.Color.White
        Me.LabelRampOn.Location = New System.Drawing.Point(6, 121)
        Me.LabelRampOn.Name = "LabelRampOn"
        Me.LabelRampOn.Size = New System.Drawing.Size(67, 24)
        Me.LabelRampOn.TabIndex = 9
        Me.LabelRampOn.Text = "No RX"
        '
        'LabelBrakeOn
        '
        Me.LabelBrakeOn.AutoSize = True
        Me.LabelBrakeOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrakeOn.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeOn.Location = New System.Drawing.Point(6, 99)
        Me.LabelBrakeOn.Name = "LabelBrakeOn"
        Me.LabelBrakeOn.Size = New System.Drawing.Size(67, 24)
        Me.LabelBrakeOn.TabIndex = 8
        Me.LabelBrakeOn.Text = "No RX"
        '
        'LabelBrakeRamp
        '
        Me.LabelBrakeRamp.AutoSize = True
        Me.LabelBrakeRamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrakeRamp.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeRamp.Location = New System.Drawing.Point(6, 76)
        Me.LabelBrakeRamp.Name = "LabelBrakeRamp"
        Me.LabelBrakeRamp.Size = New System.Drawing.Size(67, 24)
        Me.LabelBrakeRamp.TabIndex = 7
        Me.LabelBrakeRamp.Text = "No RX"
        '
        'LabelBrakeTarget
        '
        Me.LabelBrakeTarget.AutoSize = True
        Me.LabelBrakeTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrakeTarget.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeTarget.Location = New System.Drawing.Point(6, 28)
        Me.LabelBrakeTarget.Name = "LabelBrakeTarget"
        Me.LabelBrakeTarget.Size = New System.Drawing.Size(67, 24)
        Me.LabelBrakeTarget.TabIndex = 5
        Me.LabelBrakeTarget.Text = "No RX"
        '
        'LabelBrakeLimiter
        '
        Me.LabelBrakeLimiter.AutoSize = True
        Me.LabelBrakeLimiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrakeLimiter.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeLimiter.Location = New System.Drawing.Point(6, 52)
        Me.LabelBrakeLimiter.Name = "LabelBrakeLimiter"
        Me.LabelBrakeLimiter.Size = New System.Drawing.Size(67, 24)
        Me.LabelBrakeLimiter.TabIndex = 6
        Me.LabelBrakeLimiter.Text = "No RX"
        '
        'TabAllData
        '
        Me.TabAllData.BackColor = System.Drawing.Color.Black
        Me.TabAllData.Controls.Add(Me.GroupBoxAllLiveExtRPM)
        Me.TabAllData.Controls.Add(Me.GroupBoxAllDataKnock)
        Me.TabAllData.Controls.Add(Me.Label22)
        Me.TabAllData.Controls.Add(Me.GroupBox3)
        Me.TabAllData.Controls.Add(Me.GroupBox2)
        Me.TabAllData.Location = New System.Drawing.Point(4, 34)
        Me.TabAllData.Margin = New System.Windows.Forms.Padding(2)
        Me.TabAllData.Name = "TabAllData"
        Me.TabAllData.Size = New System.Drawing.Size(1909, 1019)
        Me.TabAllData.TabIndex = 18
        Me.TabAllData.Text = "AllData"
        '
        'GroupBoxAllLiveExtRPM
        '
        Me.GroupBoxAllLiveExtRPM.BackColor = System.Drawing.Color.Black
        Me.GroupBoxAllLiveExtRPM.Controls.Add(Me.LabelAllDataEXTRPMData)
        Me.GroupBoxAllLiveExtRPM.Controls.Add(Me.LabelAllDataEXTRPMLabel)
        Me.GroupBoxAllLiveExtRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAllLiveExtRPM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxAllLiveExtRPM.Location = New System.Drawing.Point(1041, 104)
        Me.GroupBoxAllLiveExtRPM.Name = "GroupBoxAllLiveExtRPM"
        Me.GroupBoxAllLiveExtRPM.Size = New System.Drawing.Size(417, 108)
        Me.GroupBoxAllLiveExtRPM.TabIndex = 98
        Me.GroupBoxAllLiveExtRPM.TabStop = False
        Me.GroupBoxAllLiveExtRPM.Text = "Measured Eng. RPM Live"
        '
        'LabelAllDataEXTRPMData
        '
        Me.LabelAllDataEXTRPMData.AutoSize = True
        Me.LabelAllDataEXTRPMData.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataEXTRPMData.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataEXTRPMData.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataEXTRPMData.Location = New System.Drawing.Point(279, 50)
        Me.LabelAllDataEXTRPMData.Name = "LabelAllDataEXTRPMData"
        Me.LabelAllDataEXTRPMData.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataEXTRPMData.TabIndex = 74
        Me.LabelAllDataEXTRPMData.Text = "---"
        '
        'LabelAllDataEXTRPMLabel
        '
        Me.LabelAllDataEXTRPMLabel.AutoSize = True
        Me.LabelAllDataEXTRPMLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataEXTRPMLabel.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataEXTRPMLabel.Location = New System.Drawing.Point(14, 50)
        Me.LabelAllDataEXTRPMLabel.Name = "LabelAllDataEXTRPMLabel"
        Me.LabelAllDataEXTRPMLabel.Size = New System.Drawing.Size(241, 29)
        Me.LabelAllDataEXTRPMLabel.TabIndex = 44
        Me.LabelAllDataEXTRPMLabel.Text = "Measured Eng. RPM:"
        '
        'GroupBoxAllDataKnock
        '
        Me.GroupBoxAllDataKnock.BackColor = System.Drawing.Color.Black
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock14Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock14)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock13Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock13)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock12Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock12)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock11Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock11)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock10Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock10)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock9Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock9)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock8Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock8)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock7Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock7)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock6Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock6)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock5Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock5)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock4Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock4)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock3Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock3)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock2Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock2)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock1Data)
        Me.GroupBoxAllDataKnock.Controls.Add(Me.LabelAllDataKnock1)
        Me.GroupBoxAllDataKnock.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAllDataKnock.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBoxAllDataKnock.Location = New System.Drawing.Point(1478, 104)
        Me.GroupBoxAllDataKnock.Name = "GroupBoxAllDataKnock"
        Me.GroupBoxAllDataKnock.Size = New System.Drawing.Size(388, 478)
        Me.GroupBoxAllDataKnock.TabIndex = 97
        Me.GroupBoxAllDataKnock.TabStop = False
        Me.GroupBoxAllDataKnock.Text = "CAN Knock Sensor"
        '
        'LabelAllDataKnock14Data
        '
        Me.LabelAllDataKnock14Data.AutoSize = True
        Me.LabelAllDataKnock14Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock14Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock14Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock14Data.Location = New System.Drawing.Point(279, 137)
        Me.LabelAllDataKnock14Data.Name = "LabelAllDataKnock14Data"
        Me.LabelAllDataKnock14Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock14Data.TabIndex = 100
        Me.LabelAllDataKnock14Data.Text = "---"
        '
        'LabelAllDataKnock14
        '
        Me.LabelAllDataKnock14.AutoSize = True
        Me.LabelAllDataKnock14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock14.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock14.Location = New System.Drawing.Point(14, 137)
        Me.LabelAllDataKnock14.Name = "LabelAllDataKnock14"
        Me.LabelAllDataKnock14.Size = New System.Drawing.Size(163, 29)
        Me.LabelAllDataKnock14.TabIndex = 99
        Me.LabelAllDataKnock14.Text = "Knock Level2:"
        '
        'LabelAllDataKnock13Data
        '
        Me.LabelAllDataKnock13Data.AutoSize = True
        Me.LabelAllDataKnock13Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock13Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock13Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock13Data.Location = New System.Drawing.Point(279, 108)
        Me.LabelAllDataKnock13Data.Name = "LabelAllDataKnock13Data"
        Me.LabelAllDataKnock13Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock13Data.TabIndex = 98
        Me.LabelAllDataKnock13Data.Text = "---"
        '
        'LabelAllDataKnock13
        '
        Me.LabelAllDataKnock13.AutoSize = True
        Me.LabelAllDataKnock13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock13.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock13.Location = New System.Drawing.Point(14, 108)
        Me.LabelAllDataKnock13.Name = "LabelAllDataKnock13"
        Me.LabelAllDataKnock13.Size = New System.Drawing.Size(163, 29)
        Me.LabelAllDataKnock13.TabIndex = 97
        Me.LabelAllDataKnock13.Text = "Knock Level1:"
        '
        'LabelAllDataKnock12Data
        '
        Me.LabelAllDataKnock12Data.AutoSize = True
        Me.LabelAllDataKnock12Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock12Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock12Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock12Data.Location = New System.Drawing.Point(279, 427)
        Me.LabelAllDataKnock12Data.Name = "LabelAllDataKnock12Data"
        Me.LabelAllDataKnock12Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock12Data.TabIndex = 96
        Me.LabelAllDataKnock12Data.Text = "---"
        '
        'LabelAllDataKnock12
        '
        Me.LabelAllDataKnock12.AutoSize = True
        Me.LabelAllDataKnock12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock12.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock12.Location = New System.Drawing.Point(14, 427)
        Me.LabelAllDataKnock12.Name = "LabelAllDataKnock12"
        Me.LabelAllDataKnock12.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock12.TabIndex = 95
        Me.LabelAllDataKnock12.Text = "Knock Level Cyl8:"
        '
        'LabelAllDataKnock11Data
        '
        Me.LabelAllDataKnock11Data.AutoSize = True
        Me.LabelAllDataKnock11Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock11Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock11Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock11Data.Location = New System.Drawing.Point(279, 398)
        Me.LabelAllDataKnock11Data.Name = "LabelAllDataKnock11Data"
        Me.LabelAllDataKnock11Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock11Data.TabIndex = 94
        Me.LabelAllDataKnock11Data.Text = "---"
        '
        'LabelAllDataKnock11
        '
        Me.LabelAllDataKnock11.AutoSize = True
        Me.LabelAllDataKnock11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock11.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock11.Location = New System.Drawing.Point(14, 398)
        Me.LabelAllDataKnock11.Name = "LabelAllDataKnock11"
        Me.LabelAllDataKnock11.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock11.TabIndex = 93
        Me.LabelAllDataKnock11.Text = "Knock Level Cyl7:"
        '
        'LabelAllDataKnock10Data
        '
        Me.LabelAllDataKnock10Data.AutoSize = True
        Me.LabelAllDataKnock10Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock10Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock10Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock10Data.Location = New System.Drawing.Point(279, 369)
        Me.LabelAllDataKnock10Data.Name = "LabelAllDataKnock10Data"
        Me.LabelAllDataKnock10Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock10Data.TabIndex = 92
        Me.LabelAllDataKnock10Data.Text = "---"
        '
        'LabelAllDataKnock10
        '
        Me.LabelAllDataKnock10.AutoSize = True
        Me.LabelAllDataKnock10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock10.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock10.Location = New System.Drawing.Point(14, 369)
        Me.LabelAllDataKnock10.Name = "LabelAllDataKnock10"
        Me.LabelAllDataKnock10.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock10.TabIndex = 91
        Me.LabelAllDataKnock10.Text = "Knock Level Cyl6:"
        '
        'LabelAllDataKnock9Data
        '
        Me.LabelAllDataKnock9Data.AutoSize = True
        Me.LabelAllDataKnock9Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock9Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock9Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock9Data.Location = New System.Drawing.Point(279, 340)
        Me.LabelAllDataKnock9Data.Name = "LabelAllDataKnock9Data"
        Me.LabelAllDataKnock9Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock9Data.TabIndex = 90
        Me.LabelAllDataKnock9Data.Text = "---"
        '
        'LabelAllDataKnock9
        '
        Me.LabelAllDataKnock9.AutoSize = True
        Me.LabelAllDataKnock9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock9.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock9.Location = New System.Drawing.Point(14, 340)
        Me.LabelAllDataKnock9.Name = "LabelAllDataKnock9"
        Me.LabelAllDataKnock9.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock9.TabIndex = 89
        Me.LabelAllDataKnock9.Text = "Knock Level Cyl5:"
        '
        'LabelAllDataKnock8Data
        '
        Me.LabelAllDataKnock8Data.AutoSize = True
        Me.LabelAllDataKnock8Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock8Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock8Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock8Data.Location = New System.Drawing.Point(279, 311)
        Me.LabelAllDataKnock8Data.Name = "LabelAllDataKnock8Data"
        Me.LabelAllDataKnock8Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock8Data.TabIndex = 88
        Me.LabelAllDataKnock8Data.Text = "---"
        '
        'LabelAllDataKnock8
        '
        Me.LabelAllDataKnock8.AutoSize = True
        Me.LabelAllDataKnock8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock8.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock8.Location = New System.Drawing.Point(14, 311)
        Me.LabelAllDataKnock8.Name = "LabelAllDataKnock8"
        Me.LabelAllDataKnock8.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock8.TabIndex = 87
        Me.LabelAllDataKnock8.Text = "Knock Level Cyl4:"
        '
        'LabelAllDataKnock7Data
        '
        Me.LabelAllDataKnock7Data.AutoSize = True
        Me.LabelAllDataKnock7Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock7Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock7Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock7Data.Location = New System.Drawing.Point(279, 282)
        Me.LabelAllDataKnock7Data.Name = "LabelAllDataKnock7Data"
        Me.LabelAllDataKnock7Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock7Data.TabIndex = 86
        Me.LabelAllDataKnock7Data.Text = "---"
        '
        'LabelAllDataKnock7
        '
        Me.LabelAllDataKnock7.AutoSize = True
        Me.LabelAllDataKnock7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock7.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock7.Location = New System.Drawing.Point(14, 282)
        Me.LabelAllDataKnock7.Name = "LabelAllDataKnock7"
        Me.LabelAllDataKnock7.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock7.TabIndex = 85
        Me.LabelAllDataKnock7.Text = "Knock Level Cyl3:"
        '
        'LabelAllDataKnock6Data
        '
        Me.LabelAllDataKnock6Data.AutoSize = True
        Me.LabelAllDataKnock6Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock6Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock6Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock6Data.Location = New System.Drawing.Point(279, 253)
        Me.LabelAllDataKnock6Data.Name = "LabelAllDataKnock6Data"
        Me.LabelAllDataKnock6Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock6Data.TabIndex = 84
        Me.LabelAllDataKnock6Data.Text = "---"
        '
        'LabelAllDataKnock6
        '
        Me.LabelAllDataKnock6.AutoSize = True
        Me.LabelAllDataKnock6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock6.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock6.Location = New System.Drawing.Point(14, 253)
        Me.LabelAllDataKnock6.Name = "LabelAllDataKnock6"
        Me.LabelAllDataKnock6.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock6.TabIndex = 83
        Me.LabelAllDataKnock6.Text = "Knock Level Cyl2:"
        '
        'LabelAllDataKnock5Data
        '
        Me.LabelAllDataKnock5Data.AutoSize = True
        Me.LabelAllDataKnock5Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock5Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock5Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock5Data.Location = New System.Drawing.Point(279, 224)
        Me.LabelAllDataKnock5Data.Name = "LabelAllDataKnock5Data"
        Me.LabelAllDataKnock5Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock5Data.TabIndex = 82
        Me.LabelAllDataKnock5Data.Text = "---"
        '
        'LabelAllDataKnock5
        '
        Me.LabelAllDataKnock5.AutoSize = True
        Me.LabelAllDataKnock5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock5.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock5.Location = New System.Drawing.Point(14, 224)
        Me.LabelAllDataKnock5.Name = "LabelAllDataKnock5"
        Me.LabelAllDataKnock5.Size = New System.Drawing.Size(203, 29)
        Me.LabelAllDataKnock5.TabIndex = 81
        Me.LabelAllDataKnock5.Text = "Knock Level Cyl1:"
        '
        'LabelAllDataKnock4Data
        '
        Me.LabelAllDataKnock4Data.AutoSize = True
        Me.LabelAllDataKnock4Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock4Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock4Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock4Data.Location = New System.Drawing.Point(279, 195)
        Me.LabelAllDataKnock4Data.Name = "LabelAllDataKnock4Data"
        Me.LabelAllDataKnock4Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock4Data.TabIndex = 80
        Me.LabelAllDataKnock4Data.Text = "---"
        '
        'LabelAllDataKnock4
        '
        Me.LabelAllDataKnock4.AutoSize = True
        Me.LabelAllDataKnock4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock4.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock4.Location = New System.Drawing.Point(14, 195)
        Me.LabelAllDataKnock4.Name = "LabelAllDataKnock4"
        Me.LabelAllDataKnock4.Size = New System.Drawing.Size(164, 29)
        Me.LabelAllDataKnock4.TabIndex = 79
        Me.LabelAllDataKnock4.Text = "Knock Retard:"
        '
        'LabelAllDataKnock3Data
        '
        Me.LabelAllDataKnock3Data.AutoSize = True
        Me.LabelAllDataKnock3Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock3Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock3Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock3Data.Location = New System.Drawing.Point(279, 166)
        Me.LabelAllDataKnock3Data.Name = "LabelAllDataKnock3Data"
        Me.LabelAllDataKnock3Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock3Data.TabIndex = 78
        Me.LabelAllDataKnock3Data.Text = "---"
        '
        'LabelAllDataKnock3
        '
        Me.LabelAllDataKnock3.AutoSize = True
        Me.LabelAllDataKnock3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock3.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock3.Location = New System.Drawing.Point(14, 166)
        Me.LabelAllDataKnock3.Name = "LabelAllDataKnock3"
        Me.LabelAllDataKnock3.Size = New System.Drawing.Size(189, 29)
        Me.LabelAllDataKnock3.TabIndex = 77
        Me.LabelAllDataKnock3.Text = "Knock Treshold:"
        '
        'LabelAllDataKnock2Data
        '
        Me.LabelAllDataKnock2Data.AutoSize = True
        Me.LabelAllDataKnock2Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock2Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock2Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock2Data.Location = New System.Drawing.Point(279, 79)
        Me.LabelAllDataKnock2Data.Name = "LabelAllDataKnock2Data"
        Me.LabelAllDataKnock2Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock2Data.TabIndex = 76
        Me.LabelAllDataKnock2Data.Text = "---"
        '
        'LabelAllDataKnock2
        '
        Me.LabelAllDataKnock2.AutoSize = True
        Me.LabelAllDataKnock2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock2.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock2.Location = New System.Drawing.Point(14, 79)
        Me.LabelAllDataKnock2.Name = "LabelAllDataKnock2"
        Me.LabelAllDataKnock2.Size = New System.Drawing.Size(156, 29)
        Me.LabelAllDataKnock2.TabIndex = 75
        Me.LabelAllDataKnock2.Text = "Knock LOAD:"
        '
        'LabelAllDataKnock1Data
        '
        Me.LabelAllDataKnock1Data.AutoSize = True
        Me.LabelAllDataKnock1Data.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataKnock1Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock1Data.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock1Data.Location = New System.Drawing.Point(279, 50)
        Me.LabelAllDataKnock1Data.Name = "LabelAllDataKnock1Data"
        Me.LabelAllDataKnock1Data.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataKnock1Data.TabIndex = 74
        Me.LabelAllDataKnock1Data.Text = "---"
        '
        'LabelAllDataKnock1
        '
        Me.LabelAllDataKnock1.AutoSize = True
        Me.LabelAllDataKnock1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataKnock1.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataKnock1.Location = New System.Drawing.Point(14, 50)
        Me.LabelAllDataKnock1.Name = "LabelAllDataKnock1"
        Me.LabelAllDataKnock1.Size = New System.Drawing.Size(145, 29)
        Me.LabelAllDataKnock1.TabIndex = 44
        Me.LabelAllDataKnock1.Text = "Knock RPM:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(472, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(359, 73)
        Me.Label22.TabIndex = 88
        Me.Label22.Text = "All live data"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Black
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda12Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda12Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda11Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda11Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda10Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda10Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda9Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda9Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda8Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda8Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda7Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda7Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda6Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda6Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda5Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda5Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda4Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda4Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda3Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda3Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda2Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda2Lbl)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda1Val)
        Me.GroupBox3.Controls.Add(Me.LabelAllDataLambda1Lbl)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(458, 104)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(388, 417)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lambda Live"
        '
        'LabelAllDataLambda12Val
        '
        Me.LabelAllDataLambda12Val.AutoSize = True
        Me.LabelAllDataLambda12Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda12Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda12Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda12Val.Location = New System.Drawing.Point(279, 369)
        Me.LabelAllDataLambda12Val.Name = "LabelAllDataLambda12Val"
        Me.LabelAllDataLambda12Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda12Val.TabIndex = 96
        Me.LabelAllDataLambda12Val.Text = "---"
        '
        'LabelAllDataLambda12Lbl
        '
        Me.LabelAllDataLambda12Lbl.AutoSize = True
        Me.LabelAllDataLambda12Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda12Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda12Lbl.Location = New System.Drawing.Point(14, 369)
        Me.LabelAllDataLambda12Lbl.Name = "LabelAllDataLambda12Lbl"
        Me.LabelAllDataLambda12Lbl.Size = New System.Drawing.Size(132, 29)
        Me.LabelAllDataLambda12Lbl.TabIndex = 95
        Me.LabelAllDataLambda12Lbl.Text = "Lambda12:"
        '
        'LabelAllDataLambda11Val
        '
        Me.LabelAllDataLambda11Val.AutoSize = True
        Me.LabelAllDataLambda11Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda11Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda11Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda11Val.Location = New System.Drawing.Point(279, 340)
        Me.LabelAllDataLambda11Val.Name = "LabelAllDataLambda11Val"
        Me.LabelAllDataLambda11Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda11Val.TabIndex = 94
        Me.LabelAllDataLambda11Val.Text = "---"
        '
        'LabelAllDataLambda11Lbl
        '
        Me.LabelAllDataLambda11Lbl.AutoSize = True
        Me.LabelAllDataLambda11Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda11Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda11Lbl.Location = New System.Drawing.Point(14, 340)
        Me.LabelAllDataLambda11Lbl.Name = "LabelAllDataLambda11Lbl"
        Me.LabelAllDataLambda11Lbl.Size = New System.Drawing.Size(132, 29)
        Me.LabelAllDataLambda11Lbl.TabIndex = 93
        Me.LabelAllDataLambda11Lbl.Text = "Lambda11:"
        '
        'LabelAllDataLambda10Val
        '
        Me.LabelAllDataLambda10Val.AutoSize = True
        Me.LabelAllDataLambda10Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda10Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda10Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda10Val.Location = New System.Drawing.Point(279, 311)
        Me.LabelAllDataLambda10Val.Name = "LabelAllDataLambda10Val"
        Me.LabelAllDataLambda10Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda10Val.TabIndex = 92
        Me.LabelAllDataLambda10Val.Text = "---"
        '
        'LabelAllDataLambda10Lbl
        '
        Me.LabelAllDataLambda10Lbl.AutoSize = True
        Me.LabelAllDataLambda10Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda10Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda10Lbl.Location = New System.Drawing.Point(14, 311)
        Me.LabelAllDataLambda10Lbl.Name = "LabelAllDataLambda10Lbl"
        Me.LabelAllDataLambda10Lbl.Size = New System.Drawing.Size(132, 29)
        Me.LabelAllDataLambda10Lbl.TabIndex = 91
        Me.LabelAllDataLambda10Lbl.Text = "Lambda10:"
        '
        'LabelAllDataLambda9Val
        '
        Me.LabelAllDataLambda9Val.AutoSize = True
        Me.LabelAllDataLambda9Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda9Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda9Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda9Val.Location = New System.Drawing.Point(279, 282)
        Me.LabelAllDataLambda9Val.Name = "LabelAllDataLambda9Val"
        Me.LabelAllDataLambda9Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda9Val.TabIndex = 90
        Me.LabelAllDataLambda9Val.Text = "---"
        '
        'LabelAllDataLambda9Lbl
        '
        Me.LabelAllDataLambda9Lbl.AutoSize = True
        Me.LabelAllDataLambda9Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda9Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda9Lbl.Location = New System.Drawing.Point(14, 282)
        Me.LabelAllDataLambda9Lbl.Name = "LabelAllDataLambda9Lbl"
        Me.LabelAllDataLambda9Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda9Lbl.TabIndex = 89
        Me.LabelAllDataLambda9Lbl.Text = "Lambda9:"
        '
        'LabelAllDataLambda8Val
        '
        Me.LabelAllDataLambda8Val.AutoSize = True
        Me.LabelAllDataLambda8Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda8Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda8Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda8Val.Location = New System.Drawing.Point(279, 253)
        Me.LabelAllDataLambda8Val.Name = "LabelAllDataLambda8Val"
        Me.LabelAllDataLambda8Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda8Val.TabIndex = 88
        Me.LabelAllDataLambda8Val.Text = "---"
        '
        'LabelAllDataLambda8Lbl
        '
        Me.LabelAllDataLambda8Lbl.AutoSize = True
        Me.LabelAllDataLambda8Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda8Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda8Lbl.Location = New System.Drawing.Point(14, 253)
        Me.LabelAllDataLambda8Lbl.Name = "LabelAllDataLambda8Lbl"
        Me.LabelAllDataLambda8Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda8Lbl.TabIndex = 87
        Me.LabelAllDataLambda8Lbl.Text = "Lambda8:"
        '
        'LabelAllDataLambda7Val
        '
        Me.LabelAllDataLambda7Val.AutoSize = True
        Me.LabelAllDataLambda7Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda7Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda7Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda7Val.Location = New System.Drawing.Point(279, 224)
        Me.LabelAllDataLambda7Val.Name = "LabelAllDataLambda7Val"
        Me.LabelAllDataLambda7Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda7Val.TabIndex = 86
        Me.LabelAllDataLambda7Val.Text = "---"
        '
        'LabelAllDataLambda7Lbl
        '
        Me.LabelAllDataLambda7Lbl.AutoSize = True
        Me.LabelAllDataLambda7Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda7Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda7Lbl.Location = New System.Drawing.Point(14, 224)
        Me.LabelAllDataLambda7Lbl.Name = "LabelAllDataLambda7Lbl"
        Me.LabelAllDataLambda7Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda7Lbl.TabIndex = 85
        Me.LabelAllDataLambda7Lbl.Text = "Lambda7:"
        '
        'LabelAllDataLambda6Val
        '
        Me.LabelAllDataLambda6Val.AutoSize = True
        Me.LabelAllDataLambda6Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda6Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda6Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda6Val.Location = New System.Drawing.Point(279, 195)
        Me.LabelAllDataLambda6Val.Name = "LabelAllDataLambda6Val"
        Me.LabelAllDataLambda6Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda6Val.TabIndex = 84
        Me.LabelAllDataLambda6Val.Text = "---"
        '
        'LabelAllDataLambda6Lbl
        '
        Me.LabelAllDataLambda6Lbl.AutoSize = True
        Me.LabelAllDataLambda6Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda6Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda6Lbl.Location = New System.Drawing.Point(14, 195)
        Me.LabelAllDataLambda6Lbl.Name = "LabelAllDataLambda6Lbl"
        Me.LabelAllDataLambda6Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda6Lbl.TabIndex = 83
        Me.LabelAllDataLambda6Lbl.Text = "Lambda6:"
        '
        'LabelAllDataLambda5Val
        '
        Me.LabelAllDataLambda5Val.AutoSize = True
        Me.LabelAllDataLambda5Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LabelAllDataLambda5Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda5Val.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda5Val.Location = New System.Drawing.Point(279, 166)
        Me.LabelAllDataLambda5Val.Name = "LabelAllDataLambda5Val"
        Me.LabelAllDataLambda5Val.Size = New System.Drawing.Size(37, 29)
        Me.LabelAllDataLambda5Val.TabIndex = 82
        Me.LabelAllDataLambda5Val.Text = "---"
        '
        'LabelAllDataLambda5Lbl
        '
        Me.LabelAllDataLambda5Lbl.AutoSize = True
        Me.LabelAllDataLambda5Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAllDataLambda5Lbl.ForeColor = System.Drawing.Color.White
        Me.LabelAllDataLambda5Lbl.Location = New System.Drawing.Point(14, 166)
        Me.LabelAllDataLambda5Lbl.Name = "LabelAllDataLambda5Lbl"
        Me.LabelAllDataLambda5Lbl.Size = New System.Drawing.Size(119, 29)
        Me.LabelAllDataLambda5Lbl.TabIndex = 81
        Me.LabelAllDataLambda5Lbl.Text = "Lambda5:"
        '
        'LabelAllDataLambda4Val
        '
        Me.LabelAllDataLambda4Val.AutoSize = True
        Me.LabelAllDataLambda4Val.BackColor = System.Drawing.SystemColors.InactiveCaptionText
    End Sub

End Class
