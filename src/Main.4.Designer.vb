Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim ChartArea53 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend53 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series53 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint285 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 120.0R)
        Dim DataPoint286 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint287 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint288 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 240.0R)
        Dim ChartArea54 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend54 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series54 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint289 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 120.0R)
        Dim DataPoint290 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint291 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 240.0R)
        GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw3)
        GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque7)
        GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque3)
        GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GroupBox12.Location = New System.Drawing.Point(985, 119)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(568, 370)
        GroupBox12.TabIndex = 105
        GroupBox12.TabStop = False
        GroupBox12.Text = "Hub 1 Right"
        '
        'TextBoxInertia1R
        '
        Me.TextBoxInertia1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInertia1R.Location = New System.Drawing.Point(197, 36)
        Me.TextBoxInertia1R.Name = "TextBoxInertia1R"
        Me.TextBoxInertia1R.Size = New System.Drawing.Size(115, 29)
        Me.TextBoxInertia1R.TabIndex = 62
        Me.TextBoxInertia1R.Text = "723"
        Me.TextBoxInertia1R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDynamic1R
        '
        Me.LabelDynamic1R.AutoSize = True
        Me.LabelDynamic1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelDynamic1R.ForeColor = System.Drawing.Color.White
        Me.LabelDynamic1R.Location = New System.Drawing.Point(11, 332)
        Me.LabelDynamic1R.Name = "LabelDynamic1R"
        Me.LabelDynamic1R.Size = New System.Drawing.Size(378, 25)
        Me.LabelDynamic1R.TabIndex = 61
        Me.LabelDynamic1R.Text = "Real Time Dynamic Torque Value = ---"
        '
        'LabelTorque1R
        '
        Me.LabelTorque1R.AutoSize = True
        Me.LabelTorque1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTorque1R.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTorque1R.Location = New System.Drawing.Point(11, 212)
        Me.LabelTorque1R.Name = "LabelTorque1R"
        Me.LabelTorque1R.Size = New System.Drawing.Size(289, 25)
        Me.LabelTorque1R.TabIndex = 59
        Me.LabelTorque1R.Text = "Real Time Torque Value = ---"
        '
        'LabelLoadCell1R
        '
        Me.LabelLoadCell1R.AutoSize = True
        Me.LabelLoadCell1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadCell1R.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoadCell1R.Location = New System.Drawing.Point(11, 182)
        Me.LabelLoadCell1R.Name = "LabelLoadCell1R"
        Me.LabelLoadCell1R.Size = New System.Drawing.Size(360, 25)
        Me.LabelLoadCell1R.TabIndex = 58
        Me.LabelLoadCell1R.Text = "Real Time Load Cell Raw Value = ---"
        '
        'LabelBrakeTemp1R
        '
        Me.LabelBrakeTemp1R.AutoSize = True
        Me.LabelBrakeTemp1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeTemp1R.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeTemp1R.Location = New System.Drawing.Point(11, 302)
        Me.LabelBrakeTemp1R.Name = "LabelBrakeTemp1R"
        Me.LabelBrakeTemp1R.Size = New System.Drawing.Size(405, 25)
        Me.LabelBrakeTemp1R.TabIndex = 6
        Me.LabelBrakeTemp1R.Text = "Real Time Brake Temperature Value = ---"
        '
        'LabelBrakeDuty1R
        '
        Me.LabelBrakeDuty1R.AutoSize = True
        Me.LabelBrakeDuty1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeDuty1R.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeDuty1R.Location = New System.Drawing.Point(11, 272)
        Me.LabelBrakeDuty1R.Name = "LabelBrakeDuty1R"
        Me.LabelBrakeDuty1R.Size = New System.Drawing.Size(327, 25)
        Me.LabelBrakeDuty1R.TabIndex = 6
        Me.LabelBrakeDuty1R.Text = "Real Time Brake Duty Value = ---"
        '
        'LabelRPM1R
        '
        Me.LabelRPM1R.AutoSize = True
        Me.LabelRPM1R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelRPM1R.ForeColor = System.Drawing.Color.White
        Me.LabelRPM1R.Location = New System.Drawing.Point(11, 242)
        Me.LabelRPM1R.Name = "LabelRPM1R"
        Me.LabelRPM1R.Size = New System.Drawing.Size(268, 25)
        Me.LabelRPM1R.TabIndex = 6
        Me.LabelRPM1R.Text = "Real Time RPM Value = ---"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(12, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(224, 25)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Load Cell Calibration :"
        '
        'TextBoxLoadCell1RTorque4
        '
        Me.TextBoxLoadCell1RTorque4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque4.Location = New System.Drawing.Point(317, 146)
        Me.TextBoxLoadCell1RTorque4.Name = "TextBoxLoadCell1RTorque4"
        Me.TextBoxLoadCell1RTorque4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque4.TabIndex = 13
        Me.TextBoxLoadCell1RTorque4.Text = "0"
        Me.TextBoxLoadCell1RTorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RTorque4.Visible = False
        '
        'TextBoxLoadCell1RTorque5
        '
        Me.TextBoxLoadCell1RTorque5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque5.Location = New System.Drawing.Point(377, 146)
        Me.TextBoxLoadCell1RTorque5.Name = "TextBoxLoadCell1RTorque5"
        Me.TextBoxLoadCell1RTorque5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque5.TabIndex = 15
        Me.TextBoxLoadCell1RTorque5.Text = "0"
        Me.TextBoxLoadCell1RTorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RTorque5.Visible = False
        '
        'TextBoxLoadCell1RRaw5
        '
        Me.TextBoxLoadCell1RRaw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw5.Location = New System.Drawing.Point(377, 109)
        Me.TextBoxLoadCell1RRaw5.Name = "TextBoxLoadCell1RRaw5"
        Me.TextBoxLoadCell1RRaw5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw5.TabIndex = 14
        Me.TextBoxLoadCell1RRaw5.Text = "0"
        Me.TextBoxLoadCell1RRaw5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RRaw5.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(12, 38)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(138, 25)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Inertia Value:"
        '
        'TextBoxLoadCell1RRaw6
        '
        Me.TextBoxLoadCell1RRaw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw6.Location = New System.Drawing.Point(437, 109)
        Me.TextBoxLoadCell1RRaw6.Name = "TextBoxLoadCell1RRaw6"
        Me.TextBoxLoadCell1RRaw6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw6.TabIndex = 16
        Me.TextBoxLoadCell1RRaw6.Text = "0"
        Me.TextBoxLoadCell1RRaw6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RRaw6.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(11, 111)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(115, 25)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "Raw Value"
        '
        'TextBoxLoadCell1RRaw2
        '
        Me.TextBoxLoadCell1RRaw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw2.Location = New System.Drawing.Point(197, 109)
        Me.TextBoxLoadCell1RRaw2.Name = "TextBoxLoadCell1RRaw2"
        Me.TextBoxLoadCell1RRaw2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw2.TabIndex = 8
        Me.TextBoxLoadCell1RRaw2.Text = "723"
        Me.TextBoxLoadCell1RRaw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1RTorque6
        '
        Me.TextBoxLoadCell1RTorque6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque6.Location = New System.Drawing.Point(437, 146)
        Me.TextBoxLoadCell1RTorque6.Name = "TextBoxLoadCell1RTorque6"
        Me.TextBoxLoadCell1RTorque6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque6.TabIndex = 17
        Me.TextBoxLoadCell1RTorque6.Text = "0"
        Me.TextBoxLoadCell1RTorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RTorque6.Visible = False
        '
        'TextBoxLoadCell1RTorque2
        '
        Me.TextBoxLoadCell1RTorque2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque2.Location = New System.Drawing.Point(197, 146)
        Me.TextBoxLoadCell1RTorque2.Name = "TextBoxLoadCell1RTorque2"
        Me.TextBoxLoadCell1RTorque2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque2.TabIndex = 9
        Me.TextBoxLoadCell1RTorque2.Text = "250"
        Me.TextBoxLoadCell1RTorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1RRaw4
        '
        Me.TextBoxLoadCell1RRaw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw4.Location = New System.Drawing.Point(317, 109)
        Me.TextBoxLoadCell1RRaw4.Name = "TextBoxLoadCell1RRaw4"
        Me.TextBoxLoadCell1RRaw4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw4.TabIndex = 12
        Me.TextBoxLoadCell1RRaw4.Text = "0"
        Me.TextBoxLoadCell1RRaw4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RRaw4.Visible = False
        '
        'TextBoxLoadCell1RTorque1
        '
        Me.TextBoxLoadCell1RTorque1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque1.Location = New System.Drawing.Point(137, 146)
        Me.TextBoxLoadCell1RTorque1.Name = "TextBoxLoadCell1RTorque1"
        Me.TextBoxLoadCell1RTorque1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque1.TabIndex = 7
        Me.TextBoxLoadCell1RTorque1.Text = "0"
        Me.TextBoxLoadCell1RTorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(11, 148)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(118, 25)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Torque Nm"
        '
        'TextBoxLoadCell1RRaw7
        '
        Me.TextBoxLoadCell1RRaw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw7.Location = New System.Drawing.Point(497, 109)
        Me.TextBoxLoadCell1RRaw7.Name = "TextBoxLoadCell1RRaw7"
        Me.TextBoxLoadCell1RRaw7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw7.TabIndex = 18
        Me.TextBoxLoadCell1RRaw7.Text = "0"
        Me.TextBoxLoadCell1RRaw7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RRaw7.Visible = False
        '
        'TextBoxLoadCell1RRaw1
        '
        Me.TextBoxLoadCell1RRaw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw1.Location = New System.Drawing.Point(136, 109)
        Me.TextBoxLoadCell1RRaw1.Name = "TextBoxLoadCell1RRaw1"
        Me.TextBoxLoadCell1RRaw1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw1.TabIndex = 6
        Me.TextBoxLoadCell1RRaw1.Text = "564"
        Me.TextBoxLoadCell1RRaw1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1RRaw3
        '
        Me.TextBoxLoadCell1RRaw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RRaw3.Location = New System.Drawing.Point(257, 109)
        Me.TextBoxLoadCell1RRaw3.Name = "TextBoxLoadCell1RRaw3"
        Me.TextBoxLoadCell1RRaw3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RRaw3.TabIndex = 10
        Me.TextBoxLoadCell1RRaw3.Text = "0"
        Me.TextBoxLoadCell1RRaw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RRaw3.Visible = False
        '
        'TextBoxLoadCell1RTorque7
        '
        Me.TextBoxLoadCell1RTorque7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque7.Location = New System.Drawing.Point(497, 146)
        Me.TextBoxLoadCell1RTorque7.Name = "TextBoxLoadCell1RTorque7"
        Me.TextBoxLoadCell1RTorque7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque7.TabIndex = 19
        Me.TextBoxLoadCell1RTorque7.Text = "0"
        Me.TextBoxLoadCell1RTorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RTorque7.Visible = False
        '
        'TextBoxLoadCell1RTorque3
        '
        Me.TextBoxLoadCell1RTorque3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1RTorque3.Location = New System.Drawing.Point(257, 146)
        Me.TextBoxLoadCell1RTorque3.Name = "TextBoxLoadCell1RTorque3"
        Me.TextBoxLoadCell1RTorque3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1RTorque3.TabIndex = 11
        Me.TextBoxLoadCell1RTorque3.Text = "0"
        Me.TextBoxLoadCell1RTorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1RTorque3.Visible = False
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Black
        Me.GroupBox31.Controls.Add(Me.TextBoxInertia2L)
        Me.GroupBox31.Controls.Add(Me.LabelDynamic2L)
        Me.GroupBox31.Controls.Add(Me.LabelTorque2L)
        Me.GroupBox31.Controls.Add(Me.LabelBrakeTemp2L)
        Me.GroupBox31.Controls.Add(Me.LabelBrakeDuty2L)
        Me.GroupBox31.Controls.Add(Me.LabelRPM2L)
        Me.GroupBox31.Controls.Add(Me.LabelLoadCell2L)
        Me.GroupBox31.Controls.Add(Me.Label69)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque4)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque5)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw5)
        Me.GroupBox31.Controls.Add(Me.Label70)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw6)
        Me.GroupBox31.Controls.Add(Me.Label71)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw2)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque6)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque2)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw4)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque1)
        Me.GroupBox31.Controls.Add(Me.Label90)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw7)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw1)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LRaw3)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque7)
        Me.GroupBox31.Controls.Add(Me.TextBoxLoadCell2LTorque3)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox31.Location = New System.Drawing.Point(355, 530)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(568, 370)
        Me.GroupBox31.TabIndex = 106
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Hub 2 Left"
        '
        'TextBoxInertia2L
        '
        Me.TextBoxInertia2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInertia2L.Location = New System.Drawing.Point(197, 36)
        Me.TextBoxInertia2L.Name = "TextBoxInertia2L"
        Me.TextBoxInertia2L.Size = New System.Drawing.Size(115, 29)
        Me.TextBoxInertia2L.TabIndex = 62
        Me.TextBoxInertia2L.Text = "723"
        Me.TextBoxInertia2L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDynamic2L
        '
        Me.LabelDynamic2L.AutoSize = True
        Me.LabelDynamic2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelDynamic2L.ForeColor = System.Drawing.Color.White
        Me.LabelDynamic2L.Location = New System.Drawing.Point(11, 332)
        Me.LabelDynamic2L.Name = "LabelDynamic2L"
        Me.LabelDynamic2L.Size = New System.Drawing.Size(378, 25)
        Me.LabelDynamic2L.TabIndex = 61
        Me.LabelDynamic2L.Text = "Real Time Dynamic Torque Value = ---"
        '
        'LabelTorque2L
        '
        Me.LabelTorque2L.AutoSize = True
        Me.LabelTorque2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTorque2L.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTorque2L.Location = New System.Drawing.Point(11, 212)
        Me.LabelTorque2L.Name = "LabelTorque2L"
        Me.LabelTorque2L.Size = New System.Drawing.Size(289, 25)
        Me.LabelTorque2L.TabIndex = 59
        Me.LabelTorque2L.Text = "Real Time Torque Value = ---"
        '
        'LabelBrakeTemp2L
        '
        Me.LabelBrakeTemp2L.AutoSize = True
        Me.LabelBrakeTemp2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeTemp2L.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeTemp2L.Location = New System.Drawing.Point(11, 302)
        Me.LabelBrakeTemp2L.Name = "LabelBrakeTemp2L"
        Me.LabelBrakeTemp2L.Size = New System.Drawing.Size(405, 25)
        Me.LabelBrakeTemp2L.TabIndex = 7
        Me.LabelBrakeTemp2L.Text = "Real Time Brake Temperature Value = ---"
        '
        'LabelBrakeDuty2L
        '
        Me.LabelBrakeDuty2L.AutoSize = True
        Me.LabelBrakeDuty2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeDuty2L.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeDuty2L.Location = New System.Drawing.Point(11, 272)
        Me.LabelBrakeDuty2L.Name = "LabelBrakeDuty2L"
        Me.LabelBrakeDuty2L.Size = New System.Drawing.Size(327, 25)
        Me.LabelBrakeDuty2L.TabIndex = 7
        Me.LabelBrakeDuty2L.Text = "Real Time Brake Duty Value = ---"
        '
        'LabelRPM2L
        '
        Me.LabelRPM2L.AutoSize = True
        Me.LabelRPM2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelRPM2L.ForeColor = System.Drawing.Color.White
        Me.LabelRPM2L.Location = New System.Drawing.Point(11, 242)
        Me.LabelRPM2L.Name = "LabelRPM2L"
        Me.LabelRPM2L.Size = New System.Drawing.Size(268, 25)
        Me.LabelRPM2L.TabIndex = 7
        Me.LabelRPM2L.Text = "Real Time RPM Value = ---"
        '
        'LabelLoadCell2L
        '
        Me.LabelLoadCell2L.AutoSize = True
        Me.LabelLoadCell2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadCell2L.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoadCell2L.Location = New System.Drawing.Point(11, 182)
        Me.LabelLoadCell2L.Name = "LabelLoadCell2L"
        Me.LabelLoadCell2L.Size = New System.Drawing.Size(360, 25)
        Me.LabelLoadCell2L.TabIndex = 58
        Me.LabelLoadCell2L.Text = "Real Time Load Cell Raw Value = ---"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(11, 75)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(224, 25)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "Load Cell Calibration :"
        '
        'TextBoxLoadCell2LTorque4
        '
        Me.TextBoxLoadCell2LTorque4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque4.Location = New System.Drawing.Point(317, 146)
        Me.TextBoxLoadCell2LTorque4.Name = "TextBoxLoadCell2LTorque4"
        Me.TextBoxLoadCell2LTorque4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque4.TabIndex = 13
        Me.TextBoxLoadCell2LTorque4.Text = "0"
        Me.TextBoxLoadCell2LTorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LTorque4.Visible = False
        '
        'TextBoxLoadCell2LTorque5
        '
        Me.TextBoxLoadCell2LTorque5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque5.Location = New System.Drawing.Point(377, 146)
        Me.TextBoxLoadCell2LTorque5.Name = "TextBoxLoadCell2LTorque5"
        Me.TextBoxLoadCell2LTorque5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque5.TabIndex = 15
        Me.TextBoxLoadCell2LTorque5.Text = "0"
        Me.TextBoxLoadCell2LTorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LTorque5.Visible = False
        '
        'TextBoxLoadCell2LRaw5
        '
        Me.TextBoxLoadCell2LRaw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw5.Location = New System.Drawing.Point(377, 109)
        Me.TextBoxLoadCell2LRaw5.Name = "TextBoxLoadCell2LRaw5"
        Me.TextBoxLoadCell2LRaw5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw5.TabIndex = 14
        Me.TextBoxLoadCell2LRaw5.Text = "0"
        Me.TextBoxLoadCell2LRaw5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LRaw5.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(11, 38)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(138, 25)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Inertia Value:"
        '
        'TextBoxLoadCell2LRaw6
        '
        Me.TextBoxLoadCell2LRaw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw6.Location = New System.Drawing.Point(437, 109)
        Me.TextBoxLoadCell2LRaw6.Name = "TextBoxLoadCell2LRaw6"
        Me.TextBoxLoadCell2LRaw6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw6.TabIndex = 16
        Me.TextBoxLoadCell2LRaw6.Text = "0"
        Me.TextBoxLoadCell2LRaw6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LRaw6.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(11, 111)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(115, 25)
        Me.Label71.TabIndex = 21
        Me.Label71.Text = "Raw Value"
        '
        'TextBoxLoadCell2LRaw2
        '
        Me.TextBoxLoadCell2LRaw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw2.Location = New System.Drawing.Point(197, 109)
        Me.TextBoxLoadCell2LRaw2.Name = "TextBoxLoadCell2LRaw2"
        Me.TextBoxLoadCell2LRaw2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw2.TabIndex = 8
        Me.TextBoxLoadCell2LRaw2.Text = "723"
        Me.TextBoxLoadCell2LRaw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2LTorque6
        '
        Me.TextBoxLoadCell2LTorque6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque6.Location = New System.Drawing.Point(437, 146)
        Me.TextBoxLoadCell2LTorque6.Name = "TextBoxLoadCell2LTorque6"
        Me.TextBoxLoadCell2LTorque6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque6.TabIndex = 17
        Me.TextBoxLoadCell2LTorque6.Text = "0"
        Me.TextBoxLoadCell2LTorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LTorque6.Visible = False
        '
        'TextBoxLoadCell2LTorque2
        '
        Me.TextBoxLoadCell2LTorque2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque2.Location = New System.Drawing.Point(197, 146)
        Me.TextBoxLoadCell2LTorque2.Name = "TextBoxLoadCell2LTorque2"
        Me.TextBoxLoadCell2LTorque2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque2.TabIndex = 9
        Me.TextBoxLoadCell2LTorque2.Text = "250"
        Me.TextBoxLoadCell2LTorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2LRaw4
        '
        Me.TextBoxLoadCell2LRaw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw4.Location = New System.Drawing.Point(317, 109)
        Me.TextBoxLoadCell2LRaw4.Name = "TextBoxLoadCell2LRaw4"
        Me.TextBoxLoadCell2LRaw4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw4.TabIndex = 12
        Me.TextBoxLoadCell2LRaw4.Text = "0"
        Me.TextBoxLoadCell2LRaw4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LRaw4.Visible = False
        '
        'TextBoxLoadCell2LTorque1
        '
        Me.TextBoxLoadCell2LTorque1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque1.Location = New System.Drawing.Point(137, 146)
        Me.TextBoxLoadCell2LTorque1.Name = "TextBoxLoadCell2LTorque1"
        Me.TextBoxLoadCell2LTorque1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque1.TabIndex = 7
        Me.TextBoxLoadCell2LTorque1.Text = "0"
        Me.TextBoxLoadCell2LTorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(11, 148)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(118, 25)
        Me.Label90.TabIndex = 20
        Me.Label90.Text = "Torque Nm"
        '
        'TextBoxLoadCell2LRaw7
        '
        Me.TextBoxLoadCell2LRaw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw7.Location = New System.Drawing.Point(497, 109)
        Me.TextBoxLoadCell2LRaw7.Name = "TextBoxLoadCell2LRaw7"
        Me.TextBoxLoadCell2LRaw7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw7.TabIndex = 18
        Me.TextBoxLoadCell2LRaw7.Text = "0"
        Me.TextBoxLoadCell2LRaw7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LRaw7.Visible = False
        '
        'TextBoxLoadCell2LRaw1
        '
        Me.TextBoxLoadCell2LRaw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw1.Location = New System.Drawing.Point(137, 109)
        Me.TextBoxLoadCell2LRaw1.Name = "TextBoxLoadCell2LRaw1"
        Me.TextBoxLoadCell2LRaw1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw1.TabIndex = 6
        Me.TextBoxLoadCell2LRaw1.Text = "564"
        Me.TextBoxLoadCell2LRaw1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2LRaw3
        '
        Me.TextBoxLoadCell2LRaw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LRaw3.Location = New System.Drawing.Point(257, 109)
        Me.TextBoxLoadCell2LRaw3.Name = "TextBoxLoadCell2LRaw3"
        Me.TextBoxLoadCell2LRaw3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LRaw3.TabIndex = 10
        Me.TextBoxLoadCell2LRaw3.Text = "0"
        Me.TextBoxLoadCell2LRaw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LRaw3.Visible = False
        '
        'TextBoxLoadCell2LTorque7
        '
        Me.TextBoxLoadCell2LTorque7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque7.Location = New System.Drawing.Point(497, 146)
        Me.TextBoxLoadCell2LTorque7.Name = "TextBoxLoadCell2LTorque7"
        Me.TextBoxLoadCell2LTorque7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque7.TabIndex = 19
        Me.TextBoxLoadCell2LTorque7.Text = "0"
        Me.TextBoxLoadCell2LTorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LTorque7.Visible = False
        '
        'TextBoxLoadCell2LTorque3
        '
        Me.TextBoxLoadCell2LTorque3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2LTorque3.Location = New System.Drawing.Point(257, 146)
        Me.TextBoxLoadCell2LTorque3.Name = "TextBoxLoadCell2LTorque3"
        Me.TextBoxLoadCell2LTorque3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2LTorque3.TabIndex = 11
        Me.TextBoxLoadCell2LTorque3.Text = "0"
        Me.TextBoxLoadCell2LTorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2LTorque3.Visible = False
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Black
        Me.GroupBox38.Controls.Add(Me.TextBoxInertia1L)
        Me.GroupBox38.Controls.Add(Me.LabelDynamic1L)
        Me.GroupBox38.Controls.Add(Me.LabelTorque1L)
        Me.GroupBox38.Controls.Add(Me.LabelLoadCell1L)
        Me.GroupBox38.Controls.Add(Me.LabelBrakeTemp1L)
        Me.GroupBox38.Controls.Add(Me.LabelBrakeDuty1L)
        Me.GroupBox38.Controls.Add(Me.LabelRPM1L)
        Me.GroupBox38.Controls.Add(Me.Label103)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque4)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque5)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw5)
        Me.GroupBox38.Controls.Add(Me.Label74)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw6)
        Me.GroupBox38.Controls.Add(Me.Label73)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw2)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque6)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque2)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw4)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque1)
        Me.GroupBox38.Controls.Add(Me.Label72)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw7)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw1)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LRaw3)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque7)
        Me.GroupBox38.Controls.Add(Me.TextBoxLoadCell1LTorque3)
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox38.Location = New System.Drawing.Point(355, 119)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(568, 370)
        Me.GroupBox38.TabIndex = 104
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Hub 1 Left"
        '
        'TextBoxInertia1L
        '
        Me.TextBoxInertia1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInertia1L.Location = New System.Drawing.Point(197, 36)
        Me.TextBoxInertia1L.Name = "TextBoxInertia1L"
        Me.TextBoxInertia1L.Size = New System.Drawing.Size(115, 29)
        Me.TextBoxInertia1L.TabIndex = 61
        Me.TextBoxInertia1L.Text = "723"
        Me.TextBoxInertia1L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDynamic1L
        '
        Me.LabelDynamic1L.AutoSize = True
        Me.LabelDynamic1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelDynamic1L.ForeColor = System.Drawing.Color.White
        Me.LabelDynamic1L.Location = New System.Drawing.Point(11, 332)
        Me.LabelDynamic1L.Name = "LabelDynamic1L"
        Me.LabelDynamic1L.Size = New System.Drawing.Size(378, 25)
        Me.LabelDynamic1L.TabIndex = 60
        Me.LabelDynamic1L.Text = "Real Time Dynamic Torque Value = ---"
        '
        'LabelTorque1L
        '
        Me.LabelTorque1L.AutoSize = True
        Me.LabelTorque1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTorque1L.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTorque1L.Location = New System.Drawing.Point(11, 212)
        Me.LabelTorque1L.Name = "LabelTorque1L"
        Me.LabelTorque1L.Size = New System.Drawing.Size(289, 25)
        Me.LabelTorque1L.TabIndex = 59
        Me.LabelTorque1L.Text = "Real Time Torque Value = ---"
        '
        'LabelLoadCell1L
        '
        Me.LabelLoadCell1L.AutoSize = True
        Me.LabelLoadCell1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadCell1L.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoadCell1L.Location = New System.Drawing.Point(11, 182)
        Me.LabelLoadCell1L.Name = "LabelLoadCell1L"
        Me.LabelLoadCell1L.Size = New System.Drawing.Size(360, 25)
        Me.LabelLoadCell1L.TabIndex = 58
        Me.LabelLoadCell1L.Text = "Real Time Load Cell Raw Value = ---"
        '
        'LabelBrakeTemp1L
        '
        Me.LabelBrakeTemp1L.AutoSize = True
        Me.LabelBrakeTemp1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeTemp1L.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeTemp1L.Location = New System.Drawing.Point(11, 302)
        Me.LabelBrakeTemp1L.Name = "LabelBrakeTemp1L"
        Me.LabelBrakeTemp1L.Size = New System.Drawing.Size(405, 25)
        Me.LabelBrakeTemp1L.TabIndex = 5
        Me.LabelBrakeTemp1L.Text = "Real Time Brake Temperature Value = ---"
        '
        'LabelBrakeDuty1L
        '
        Me.LabelBrakeDuty1L.AutoSize = True
        Me.LabelBrakeDuty1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeDuty1L.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeDuty1L.Location = New System.Drawing.Point(11, 272)
        Me.LabelBrakeDuty1L.Name = "LabelBrakeDuty1L"
        Me.LabelBrakeDuty1L.Size = New System.Drawing.Size(327, 25)
        Me.LabelBrakeDuty1L.TabIndex = 5
        Me.LabelBrakeDuty1L.Text = "Real Time Brake Duty Value = ---"
        '
        'LabelRPM1L
        '
        Me.LabelRPM1L.AutoSize = True
        Me.LabelRPM1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelRPM1L.ForeColor = System.Drawing.Color.White
        Me.LabelRPM1L.Location = New System.Drawing.Point(11, 242)
        Me.LabelRPM1L.Name = "LabelRPM1L"
        Me.LabelRPM1L.Size = New System.Drawing.Size(268, 25)
        Me.LabelRPM1L.TabIndex = 5
        Me.LabelRPM1L.Text = "Real Time RPM Value = ---"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(11, 75)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(224, 25)
        Me.Label103.TabIndex = 29
        Me.Label103.Text = "Load Cell Calibration :"
        '
        'TextBoxLoadCell1LTorque4
        '
        Me.TextBoxLoadCell1LTorque4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque4.Location = New System.Drawing.Point(317, 146)
        Me.TextBoxLoadCell1LTorque4.Name = "TextBoxLoadCell1LTorque4"
        Me.TextBoxLoadCell1LTorque4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque4.TabIndex = 13
        Me.TextBoxLoadCell1LTorque4.Text = "0"
        Me.TextBoxLoadCell1LTorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LTorque4.Visible = False
        '
        'TextBoxLoadCell1LTorque5
        '
        Me.TextBoxLoadCell1LTorque5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque5.Location = New System.Drawing.Point(377, 146)
        Me.TextBoxLoadCell1LTorque5.Name = "TextBoxLoadCell1LTorque5"
        Me.TextBoxLoadCell1LTorque5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque5.TabIndex = 15
        Me.TextBoxLoadCell1LTorque5.Text = "0"
        Me.TextBoxLoadCell1LTorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LTorque5.Visible = False
        '
        'TextBoxLoadCell1LRaw5
        '
        Me.TextBoxLoadCell1LRaw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw5.Location = New System.Drawing.Point(377, 109)
        Me.TextBoxLoadCell1LRaw5.Name = "TextBoxLoadCell1LRaw5"
        Me.TextBoxLoadCell1LRaw5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw5.TabIndex = 14
        Me.TextBoxLoadCell1LRaw5.Text = "0"
        Me.TextBoxLoadCell1LRaw5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LRaw5.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(11, 38)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(138, 25)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Inertia Value:"
        '
        'TextBoxLoadCell1LRaw6
        '
        Me.TextBoxLoadCell1LRaw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw6.Location = New System.Drawing.Point(437, 109)
        Me.TextBoxLoadCell1LRaw6.Name = "TextBoxLoadCell1LRaw6"
        Me.TextBoxLoadCell1LRaw6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw6.TabIndex = 16
        Me.TextBoxLoadCell1LRaw6.Text = "0"
        Me.TextBoxLoadCell1LRaw6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LRaw6.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(11, 111)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(115, 25)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "Raw Value"
        '
        'TextBoxLoadCell1LRaw2
        '
        Me.TextBoxLoadCell1LRaw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw2.Location = New System.Drawing.Point(197, 109)
        Me.TextBoxLoadCell1LRaw2.Name = "TextBoxLoadCell1LRaw2"
        Me.TextBoxLoadCell1LRaw2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw2.TabIndex = 8
        Me.TextBoxLoadCell1LRaw2.Text = "723"
        Me.TextBoxLoadCell1LRaw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1LTorque6
        '
        Me.TextBoxLoadCell1LTorque6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque6.Location = New System.Drawing.Point(437, 146)
        Me.TextBoxLoadCell1LTorque6.Name = "TextBoxLoadCell1LTorque6"
        Me.TextBoxLoadCell1LTorque6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque6.TabIndex = 17
        Me.TextBoxLoadCell1LTorque6.Text = "0"
        Me.TextBoxLoadCell1LTorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LTorque6.Visible = False
        '
        'TextBoxLoadCell1LTorque2
        '
        Me.TextBoxLoadCell1LTorque2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque2.Location = New System.Drawing.Point(197, 146)
        Me.TextBoxLoadCell1LTorque2.Name = "TextBoxLoadCell1LTorque2"
        Me.TextBoxLoadCell1LTorque2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque2.TabIndex = 9
        Me.TextBoxLoadCell1LTorque2.Text = "250"
        Me.TextBoxLoadCell1LTorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1LRaw4
        '
        Me.TextBoxLoadCell1LRaw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw4.Location = New System.Drawing.Point(317, 109)
        Me.TextBoxLoadCell1LRaw4.Name = "TextBoxLoadCell1LRaw4"
        Me.TextBoxLoadCell1LRaw4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw4.TabIndex = 12
        Me.TextBoxLoadCell1LRaw4.Text = "0"
        Me.TextBoxLoadCell1LRaw4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LRaw4.Visible = False
        '
        'TextBoxLoadCell1LTorque1
        '
        Me.TextBoxLoadCell1LTorque1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque1.Location = New System.Drawing.Point(137, 146)
        Me.TextBoxLoadCell1LTorque1.Name = "TextBoxLoadCell1LTorque1"
        Me.TextBoxLoadCell1LTorque1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque1.TabIndex = 7
        Me.TextBoxLoadCell1LTorque1.Text = "0"
        Me.TextBoxLoadCell1LTorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(11, 148)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(118, 25)
        Me.Label72.TabIndex = 20
        Me.Label72.Text = "Torque Nm"
        '
        'TextBoxLoadCell1LRaw7
        '
        Me.TextBoxLoadCell1LRaw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw7.Location = New System.Drawing.Point(497, 109)
        Me.TextBoxLoadCell1LRaw7.Name = "TextBoxLoadCell1LRaw7"
        Me.TextBoxLoadCell1LRaw7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw7.TabIndex = 18
        Me.TextBoxLoadCell1LRaw7.Text = "0"
        Me.TextBoxLoadCell1LRaw7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LRaw7.Visible = False
        '
        'TextBoxLoadCell1LRaw1
        '
        Me.TextBoxLoadCell1LRaw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw1.Location = New System.Drawing.Point(137, 109)
        Me.TextBoxLoadCell1LRaw1.Name = "TextBoxLoadCell1LRaw1"
        Me.TextBoxLoadCell1LRaw1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw1.TabIndex = 6
        Me.TextBoxLoadCell1LRaw1.Text = "564"
        Me.TextBoxLoadCell1LRaw1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell1LRaw3
        '
        Me.TextBoxLoadCell1LRaw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LRaw3.Location = New System.Drawing.Point(257, 109)
        Me.TextBoxLoadCell1LRaw3.Name = "TextBoxLoadCell1LRaw3"
        Me.TextBoxLoadCell1LRaw3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LRaw3.TabIndex = 10
        Me.TextBoxLoadCell1LRaw3.Text = "0"
        Me.TextBoxLoadCell1LRaw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LRaw3.Visible = False
        '
        'TextBoxLoadCell1LTorque7
        '
        Me.TextBoxLoadCell1LTorque7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque7.Location = New System.Drawing.Point(497, 146)
        Me.TextBoxLoadCell1LTorque7.Name = "TextBoxLoadCell1LTorque7"
        Me.TextBoxLoadCell1LTorque7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque7.TabIndex = 19
        Me.TextBoxLoadCell1LTorque7.Text = "0"
        Me.TextBoxLoadCell1LTorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LTorque7.Visible = False
        '
        'TextBoxLoadCell1LTorque3
        '
        Me.TextBoxLoadCell1LTorque3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell1LTorque3.Location = New System.Drawing.Point(257, 146)
        Me.TextBoxLoadCell1LTorque3.Name = "TextBoxLoadCell1LTorque3"
        Me.TextBoxLoadCell1LTorque3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell1LTorque3.TabIndex = 11
        Me.TextBoxLoadCell1LTorque3.Text = "0"
        Me.TextBoxLoadCell1LTorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell1LTorque3.Visible = False
        '
        'TabRealTime
        '
        Me.TabRealTime.BackColor = System.Drawing.Color.Black
        Me.TabRealTime.Controls.Add(Me.LabelHubRealTime)
        Me.TabRealTime.Controls.Add(Me.Label112)
        Me.TabRealTime.Controls.Add(Me.ChartHub)
        Me.TabRealTime.Controls.Add(Me.LabelRPMRealTime)
        Me.TabRealTime.Controls.Add(Me.Label109)
        Me.TabRealTime.Controls.Add(Me.ChartRPM)
        Me.TabRealTime.Controls.Add(Me.GroupBoxBigLower)
        Me.TabRealTime.Controls.Add(Me.GroupBoxTopRight)
        Me.TabRealTime.Controls.Add(Me.Label12)
        Me.TabRealTime.Controls.Add(Me.Label13)
        Me.TabRealTime.Controls.Add(Me.ProgressBarDuty2R)
        Me.TabRealTime.Controls.Add(Me.ProgressBarDuty2L)
        Me.TabRealTime.Controls.Add(Me.GroupBoxLowerLeft)
        Me.TabRealTime.Controls.Add(Me.GroupBoxLowerRight)
        Me.TabRealTime.Controls.Add(Me.GroupBoxTopLeft)
        Me.TabRealTime.Controls.Add(Me.GroupBoxBigUpper)
        Me.TabRealTime.Controls.Add(Me.Label26)
        Me.TabRealTime.Controls.Add(Me.Label27)
        Me.TabRealTime.Controls.Add(Me.ProgressBarDuty1R)
        Me.TabRealTime.Controls.Add(Me.ProgressBarDuty1L)
        Me.TabRealTime.Controls.Add(Me.GroupBox22)
        Me.TabRealTime.Controls.Add(Me.GroupBox15)
        Me.TabRealTime.Controls.Add(Me.ButtonRealTime)
        Me.TabRealTime.Location = New System.Drawing.Point(4, 34)
        Me.TabRealTime.Margin = New System.Windows.Forms.Padding(2)
        Me.TabRealTime.Name = "TabRealTime"
        Me.TabRealTime.Size = New System.Drawing.Size(1909, 1019)
        Me.TabRealTime.TabIndex = 3
        Me.TabRealTime.Text = "Real Time Tuning"
        '
        'LabelHubRealTime
        '
        Me.LabelHubRealTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHubRealTime.ForeColor = System.Drawing.Color.White
        Me.LabelHubRealTime.Location = New System.Drawing.Point(910, 871)
        Me.LabelHubRealTime.Name = "LabelHubRealTime"
        Me.LabelHubRealTime.Size = New System.Drawing.Size(261, 92)
        Me.LabelHubRealTime.TabIndex = 78
        Me.LabelHubRealTime.Text = "---"
        Me.LabelHubRealTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(952, 823)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(180, 42)
        Me.Label112.TabIndex = 77
        Me.Label112.Text = "Hub RPM"
        '
        'ChartHub
        '
        Me.ChartHub.BackColor = System.Drawing.Color.Black
        Me.ChartHub.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea53.BackColor = System.Drawing.Color.Black
        ChartArea53.Name = "ChartArea1"
        Me.ChartHub.ChartAreas.Add(ChartArea53)
        Legend53.Enabled = False
        Legend53.Name = "Legend1"
        Me.ChartHub.Legends.Add(Legend53)
        Me.ChartHub.Location = New System.Drawing.Point(743, 571)
        Me.ChartHub.Name = "ChartHub"
        Series53.ChartArea = "ChartArea1"
        Series53.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
        Series53.Legend = "Legend1"
        Series53.Name = "Series1"
        DataPoint285.Color = System.Drawing.Color.Black
        DataPoint286.Color = System.Drawing.Color.Lime
        DataPoint287.Color = System.Drawing.Color.Red
        DataPoint288.Color = System.Drawing.Color.DimGray
        Series53.Points.Add(DataPoint285)
        Series53.Points.Add(DataPoint286)
        Series53.Points.Add(DataPoint287)
        Series53.Points.Add(DataPoint288)
        Me.ChartHub.Series.Add(Series53)
        Me.ChartHub.Size = New System.Drawing.Size(431, 417)
        Me.ChartHub.TabIndex = 76
        Me.ChartHub.Text = "ChartHub"
        '
        'LabelRPMRealTime
        '
        Me.LabelRPMRealTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRPMRealTime.ForeColor = System.Drawing.Color.White
        Me.LabelRPMRealTime.Location = New System.Drawing.Point(910, 427)
        Me.LabelRPMRealTime.Name = "LabelRPMRealTime"
        Me.LabelRPMRealTime.Size = New System.Drawing.Size(261, 92)
        Me.LabelRPMRealTime.TabIndex = 75
        Me.LabelRPMRealTime.Text = "---"
        Me.LabelRPMRealTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(928, 379)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(228, 42)
        Me.Label109.TabIndex = 74
        Me.Label109.Text = "Engine RPM"
        '
        'ChartRPM
        '
        Me.ChartRPM.BackColor = System.Drawing.Color.Black
        Me.ChartRPM.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea54.BackColor = System.Drawing.Color.Black
        ChartArea54.Name = "ChartArea1"
        Me.ChartRPM.ChartAreas.Add(ChartArea54)
        Legend54.Enabled = False
        Legend54.Name = "Legend1"
        Me.ChartRPM.Legends.Add(Legend54)
        Me.ChartRPM.Location = New System.Drawing.Point(743, 126)
        Me.ChartRPM.Name = "ChartRPM"
        Series54.ChartArea = "ChartArea1"
        Series54.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
        Series54.Legend = "Legend1"
        Series54.Name = "Series1"
        DataPoint289.Color = System.Drawing.Color.Black
        DataPoint290.Color = System.Drawing.Color.Lime
        DataPoint291.Color = System.Drawing.Color.DimGray
        Series54.Points.Add(DataPoint289)
        Series54.Points.Add(DataPoint290)
        Series54.Points.Add(DataPoint291)
        Me.ChartRPM.Series.Add(Series54)
        Me.ChartRPM.Size = New System.Drawing.Size(431, 417)
        Me.ChartRPM.TabIndex = 73
        Me.ChartRPM.Text = "Chart3"
        '
        'GroupBoxBigLower
        '
        Me.GroupBoxBigLower.BackColor = System.Drawing.Color.Black
        Me.GroupBoxBigLower.Controls.Add(Me.LabelBigLower)

    End Sub

End Class
