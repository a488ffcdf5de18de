Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.GroupBox28.Text = "Brake Control Settings"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(15, 381)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(330, 29)
        Me.Label25.TabIndex = 121
        Me.Label25.Text = "RPM Step for Manual Control:"
        '
        'TextBoxRPMStep
        '
        Me.TextBoxRPMStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.TextBoxRPMStep.Location = New System.Drawing.Point(374, 378)
        Me.TextBoxRPMStep.Name = "TextBoxRPMStep"
        Me.TextBoxRPMStep.Size = New System.Drawing.Size(79, 35)
        Me.TextBoxRPMStep.TabIndex = 120
        Me.TextBoxRPMStep.Tag = "6553"
        Me.TextBoxRPMStep.Text = "250"
        Me.TextBoxRPMStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBrakeRamp
        '
        Me.TextBoxBrakeRamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBrakeRamp.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBrakeRamp.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.TextBoxBrakeRamp.Location = New System.Drawing.Point(268, 65)
        Me.TextBoxBrakeRamp.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxBrakeRamp.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.TextBoxBrakeRamp.Name = "TextBoxBrakeRamp"
        Me.TextBoxBrakeRamp.Size = New System.Drawing.Size(83, 35)
        Me.TextBoxBrakeRamp.TabIndex = 102
        Me.TextBoxBrakeRamp.Tag = "65535"
        Me.TextBoxBrakeRamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxBrakeRamp.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'MultipointRampRadioButton15
        '
        Me.MultipointRampRadioButton15.AutoSize = True
        Me.MultipointRampRadioButton15.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultipointRampRadioButton15.ForeColor = System.Drawing.Color.White
        Me.MultipointRampRadioButton15.Location = New System.Drawing.Point(21, 209)
        Me.MultipointRampRadioButton15.Margin = New System.Windows.Forms.Padding(2)
        Me.MultipointRampRadioButton15.Name = "MultipointRampRadioButton15"
        Me.MultipointRampRadioButton15.Size = New System.Drawing.Size(235, 35)
        Me.MultipointRampRadioButton15.TabIndex = 117
        Me.MultipointRampRadioButton15.TabStop = True
        Me.MultipointRampRadioButton15.Text = "Multipoint Ramp:"
        Me.MultipointRampRadioButton15.UseVisualStyleBackColor = True
        Me.MultipointRampRadioButton15.Visible = False
        '
        'DrivesSimulationRadioButton16
        '
        Me.DrivesSimulationRadioButton16.AutoSize = True
        Me.DrivesSimulationRadioButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrivesSimulationRadioButton16.ForeColor = System.Drawing.Color.White
        Me.DrivesSimulationRadioButton16.Location = New System.Drawing.Point(21, 137)
        Me.DrivesSimulationRadioButton16.Margin = New System.Windows.Forms.Padding(2)
        Me.DrivesSimulationRadioButton16.Name = "DrivesSimulationRadioButton16"
        Me.DrivesSimulationRadioButton16.Size = New System.Drawing.Size(229, 35)
        Me.DrivesSimulationRadioButton16.TabIndex = 116
        Me.DrivesSimulationRadioButton16.TabStop = True
        Me.DrivesSimulationRadioButton16.Text = "Drive Simulation"
        Me.DrivesSimulationRadioButton16.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(357, 66)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(122, 29)
        Me.Label96.TabIndex = 105
        Me.Label96.Text = "RPM/SEC"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.Color.White
        Me.RadioButton17.Location = New System.Drawing.Point(21, 61)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(254, 35)
        Me.RadioButton17.TabIndex = 115
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "RPM/SEC. Sweep"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(35, 325)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(416, 29)
        Me.Label24.TabIndex = 111
        Me.Label24.Text = "_______________________________"
        '
        'TabEasyTune
        '
        Me.TabEasyTune.BackColor = System.Drawing.Color.Black
        Me.TabEasyTune.Controls.Add(Me.GroupBox33)
        Me.TabEasyTune.Location = New System.Drawing.Point(4, 34)
        Me.TabEasyTune.Name = "TabEasyTune"
        Me.TabEasyTune.Size = New System.Drawing.Size(1909, 1019)
        Me.TabEasyTune.TabIndex = 15
        Me.TabEasyTune.Text = "Easy Tune"
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Black
        Me.GroupBox33.Controls.Add(Me.ComboBox18)
        Me.GroupBox33.Controls.Add(Me.Label101)
        Me.GroupBox33.Controls.Add(Me.ComboBox17)
        Me.GroupBox33.Controls.Add(Me.Label99)
        Me.GroupBox33.Controls.Add(Me.TextBox113)
        Me.GroupBox33.Controls.Add(Me.Label97)
        Me.GroupBox33.Controls.Add(Me.TextBox112)
        Me.GroupBox33.Controls.Add(Me.Label92)
        Me.GroupBox33.Controls.Add(Me.TextBox8)
        Me.GroupBox33.Controls.Add(Me.TextBox103)
        Me.GroupBox33.Controls.Add(Me.TextBox104)
        Me.GroupBox33.Controls.Add(Me.TextBox105)
        Me.GroupBox33.Controls.Add(Me.TextBox106)
        Me.GroupBox33.Controls.Add(Me.TextBox107)
        Me.GroupBox33.Controls.Add(Me.TextBox108)
        Me.GroupBox33.Controls.Add(Me.TextBox109)
        Me.GroupBox33.Controls.Add(Me.TextBox110)
        Me.GroupBox33.Controls.Add(Me.TextBox111)
        Me.GroupBox33.Controls.Add(Me.Label91)
        Me.GroupBox33.Controls.Add(Me.TextBox206)
        Me.GroupBox33.Controls.Add(Me.TextBox207)
        Me.GroupBox33.Controls.Add(Me.TextBox208)
        Me.GroupBox33.Controls.Add(Me.TextBox209)
        Me.GroupBox33.Controls.Add(Me.TextBox210)
        Me.GroupBox33.Controls.Add(Me.TextBox211)
        Me.GroupBox33.Controls.Add(Me.EasytuneTargetTextBox)
        Me.GroupBox33.Controls.Add(Me.TextBox116)
        Me.GroupBox33.Controls.Add(Me.TextBox117)
        Me.GroupBox33.Controls.Add(Me.TextBox125)
        Me.GroupBox33.Controls.Add(Me.TextBox137)
        Me.GroupBox33.Controls.Add(Me.TextBox138)
        Me.GroupBox33.Controls.Add(Me.TextBox139)
        Me.GroupBox33.Controls.Add(Me.TextBox140)
        Me.GroupBox33.Controls.Add(Me.TextBox141)
        Me.GroupBox33.Controls.Add(Me.TextBox142)
        Me.GroupBox33.Controls.Add(Me.TextBox200)
        Me.GroupBox33.Controls.Add(Me.TextBox201)
        Me.GroupBox33.Controls.Add(Me.TextBox202)
        Me.GroupBox33.Controls.Add(Me.TextBox203)
        Me.GroupBox33.Controls.Add(Me.Label100)
        Me.GroupBox33.Controls.Add(Me.TextBox204)
        Me.GroupBox33.Controls.Add(Me.Label102)
        Me.GroupBox33.Controls.Add(Me.Label104)
        Me.GroupBox33.Controls.Add(Me.Label105)
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox33.Location = New System.Drawing.Point(553, 277)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(803, 465)
        Me.GroupBox33.TabIndex = 89
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Easy Tune"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Graph1", "Graph2", "Graph3", "Graph4", "Graph5", "Graph6"})
        Me.ComboBox18.Location = New System.Drawing.Point(191, 100)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(127, 33)
        Me.ComboBox18.TabIndex = 126
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(17, 100)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(96, 29)
        Me.Label101.TabIndex = 125
        Me.Label101.Text = "Source:"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"Mixture", "Boost"})
        Me.ComboBox17.Location = New System.Drawing.Point(191, 53)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(127, 33)
        Me.ComboBox17.TabIndex = 124
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(17, 53)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(113, 29)
        Me.Label99.TabIndex = 123
        Me.Label99.Text = "Measure:"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(191, 234)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(78, 31)
        Me.TextBox113.TabIndex = 122
        Me.TextBox113.Text = "500"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(17, 234)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(128, 29)
        Me.Label97.TabIndex = 121
        Me.Label97.Text = "RPM Step:"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(191, 191)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(78, 31)
        Me.TextBox112.TabIndex = 120
        Me.TextBox112.Text = "2500"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(17, 191)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(127, 29)
        Me.Label92.TabIndex = 119
        Me.Label92.Text = "Start RPM:"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(659, 415)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 31)
        Me.TextBox8.TabIndex = 117
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox103.Enabled = False
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(592, 415)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(60, 31)
        Me.TextBox103.TabIndex = 116
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox104.Enabled = False
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(726, 415)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(60, 31)
        Me.TextBox104.TabIndex = 118
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox105.Enabled = False
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(325, 415)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(60, 31)
        Me.TextBox105.TabIndex = 112
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox106.Enabled = False
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(459, 415)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(60, 31)
        Me.TextBox106.TabIndex = 114
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox107.Enabled = False
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(392, 415)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(60, 31)
        Me.TextBox107.TabIndex = 113
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox108.Enabled = False
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(526, 415)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(60, 31)
        Me.TextBox108.TabIndex = 115
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox109.Enabled = False
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(258, 415)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(60, 31)
        Me.TextBox109.TabIndex = 111
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(124, 415)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(60, 31)
        Me.TextBox110.TabIndex = 109
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(191, 415)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(60, 31)
        Me.TextBox111.TabIndex = 110
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(17, 415)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(104, 29)
        Me.Label91.TabIndex = 108
        Me.Label91.Text = "Corr.(%)"
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox206.Enabled = False
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(659, 370)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(60, 31)
        Me.TextBox206.TabIndex = 106
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox207.Enabled = False
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(592, 370)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(60, 31)
        Me.TextBox207.TabIndex = 105
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox208.Enabled = False
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(726, 370)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(60, 31)
        Me.TextBox208.TabIndex = 107
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox209.Enabled = False
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(659, 325)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(60, 31)
        Me.TextBox209.TabIndex = 103
        Me.TextBox209.Text = "6500"
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox210.Enabled = False
        Me.TextBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.Location = New System.Drawing.Point(592, 325)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(60, 31)
        Me.TextBox210.TabIndex = 102
        Me.TextBox210.Text = "6000"
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox211.Enabled = False
        Me.TextBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.Location = New System.Drawing.Point(726, 325)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(60, 31)
        Me.TextBox211.TabIndex = 104
        Me.TextBox211.Text = "7000"
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EasytuneTargetTextBox
        '
        Me.EasytuneTargetTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasytuneTargetTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasytuneTargetTextBox.Location = New System.Drawing.Point(191, 146)
        Me.EasytuneTargetTextBox.Name = "EasytuneTargetTextBox"
        Me.EasytuneTargetTextBox.Size = New System.Drawing.Size(78, 31)
        Me.EasytuneTargetTextBox.TabIndex = 101
        Me.EasytuneTargetTextBox.Text = "13,0"
        Me.EasytuneTargetTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox116.Enabled = False
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(325, 370)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(60, 31)
        Me.TextBox116.TabIndex = 77
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox117.Enabled = False
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(459, 370)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(60, 31)
        Me.TextBox117.TabIndex = 79
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox125.Enabled = False
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(392, 370)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(60, 31)
        Me.TextBox125.TabIndex = 78
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox137.Enabled = False
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(526, 370)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(60, 31)
        Me.TextBox137.TabIndex = 80
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox138.Enabled = False
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(258, 370)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(60, 31)
        Me.TextBox138.TabIndex = 76
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(124, 370)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(60, 31)
        Me.TextBox139.TabIndex = 74
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(191, 370)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(60, 31)
        Me.TextBox140.TabIndex = 75
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox141.Enabled = False
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(325, 325)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(60, 31)
        Me.TextBox141.TabIndex = 64
        Me.TextBox141.Text = "4000"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox142.Enabled = False
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(459, 325)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(60, 31)
        Me.TextBox142.TabIndex = 68
        Me.TextBox142.Text = "5000"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox200.Enabled = False
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(392, 325)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(60, 31)
        Me.TextBox200.TabIndex = 66
        Me.TextBox200.Text = "4500"
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox201.Enabled = False
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(526, 325)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(60, 31)
        Me.TextBox201.TabIndex = 70
        Me.TextBox201.Text = "5500"
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox202.Enabled = False
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(258, 325)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(60, 31)
        Me.TextBox202.TabIndex = 62
        Me.TextBox202.Text = "3500"
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(124, 325)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(60, 31)
        Me.TextBox203.TabIndex = 58
        Me.TextBox203.Text = "2500"
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(17, 325)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(66, 29)
        Me.Label100.TabIndex = 73
        Me.Label100.Text = "RPM"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(191, 325)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(60, 31)
        Me.TextBox204.TabIndex = 60
        Me.TextBox204.Text = "3000"
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(17, 281)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(99, 29)
        Me.Label102.TabIndex = 55
        Me.Label102.Text = "Results:"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(17, 146)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(90, 29)
        Me.Label104.TabIndex = 44
        Me.Label104.Text = "Target:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(17, 370)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(74, 29)
        Me.Label105.TabIndex = 72
        Me.Label105.Text = "Value"
        '
        'TabEndOfTest
        '
        Me.TabEndOfTest.BackColor = System.Drawing.Color.Black
        Me.TabEndOfTest.Controls.Add(Me.RichTextBoxNotes3)
        Me.TabEndOfTest.Controls.Add(Me.RichTextBoxNotes2)
        Me.TabEndOfTest.Controls.Add(Me.ButtonSaveDatafile)
        Me.TabEndOfTest.Controls.Add(Me.GroupBox45)
        Me.TabEndOfTest.Controls.Add(Me.GroupBox39)
        Me.TabEndOfTest.Controls.Add(Me.GroupBox49)
        Me.TabEndOfTest.Location = New System.Drawing.Point(4, 34)
        Me.TabEndOfTest.Name = "TabEndOfTest"
        Me.TabEndOfTest.Size = New System.Drawing.Size(1909, 1019)
        Me.TabEndOfTest.TabIndex = 17
        Me.TabEndOfTest.Text = "TabEndOfTest"
        '
        'RichTextBoxNotes3
        '
        Me.RichTextBoxNotes3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxNotes3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxNotes3.Location = New System.Drawing.Point(439, 25)
        Me.RichTextBoxNotes3.Name = "RichTextBoxNotes3"
        Me.RichTextBoxNotes3.Size = New System.Drawing.Size(386, 177)
        Me.RichTextBoxNotes3.TabIndex = 134
        Me.RichTextBoxNotes3.Text = ""
        Me.RichTextBoxNotes3.Visible = False
        '
        'RichTextBoxNotes2
        '
        Me.RichTextBoxNotes2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxNotes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxNotes2.Location = New System.Drawing.Point(19, 25)
        Me.RichTextBoxNotes2.Name = "RichTextBoxNotes2"
        Me.RichTextBoxNotes2.Size = New System.Drawing.Size(399, 177)
        Me.RichTextBoxNotes2.TabIndex = 133
        Me.RichTextBoxNotes2.Text = ""
        Me.RichTextBoxNotes2.Visible = False
        '
        'ButtonSaveDatafile
        '
        Me.ButtonSaveDatafile.Enabled = False
        Me.ButtonSaveDatafile.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveDatafile.Location = New System.Drawing.Point(940, 756)
        Me.ButtonSaveDatafile.Name = "ButtonSaveDatafile"
        Me.ButtonSaveDatafile.Size = New System.Drawing.Size(896, 40)
        Me.ButtonSaveDatafile.TabIndex = 132
        Me.ButtonSaveDatafile.Text = "Save Datafile and go back to Real Time Page"
        Me.ButtonSaveDatafile.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Black
        Me.GroupBox45.Controls.Add(Me.Label50)
        Me.GroupBox45.Controls.Add(Me.ComboBoxStandardSel)
        Me.GroupBox45.Controls.Add(Me.RadioButtonManualFactor)
        Me.GroupBox45.Controls.Add(Me.TextBoxDINCorrectionFactor)
        Me.GroupBox45.Controls.Add(Me.NumericUpDownFiltering)
        Me.GroupBox45.Controls.Add(Me.Label37)
        Me.GroupBox45.Controls.Add(Me.Label89)
        Me.GroupBox45.Controls.Add(Me.TextBoxHumidity)
        Me.GroupBox45.Controls.Add(Me.Label86)
        Me.GroupBox45.Controls.Add(Me.TextBoxBaroPress)
        Me.GroupBox45.Controls.Add(Me.Label87)
        Me.GroupBox45.Controls.Add(Me.TextBoxAirTemp)
        Me.GroupBox45.Controls.Add(Me.Label88)
        Me.GroupBox45.Controls.Add(Me.RadioButtonDIN)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox45.Location = New System.Drawing.Point(940, 282)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(896, 468)
        Me.GroupBox45.TabIndex = 131
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Test Parameters"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(22, 170)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(327, 29)
        Me.Label50.TabIndex = 121
        Me.Label50.Text = "Selected correction standard:"
        '
        'ComboBoxStandardSel
        '
        Me.ComboBoxStandardSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStandardSel.FormattingEnabled = True
        Me.ComboBoxStandardSel.Items.AddRange(New Object() {"DIN 70020", "EWG 80/1269 - Gasoline naturally aspirated", "EWG 80/1269 - Diesel naturally aspirated", "EWG 80/1269 - Turbo charged"})
        Me.ComboBoxStandardSel.Location = New System.Drawing.Point(354, 162)
        Me.ComboBoxStandardSel.Name = "ComboBoxStandardSel"
        Me.ComboBoxStandardSel.Size = New System.Drawing.Size(512, 37)
        Me.ComboBoxStandardSel.TabIndex = 120
        '
        'RadioButtonManualFactor
        '
        Me.RadioButtonManualFactor.AutoSize = True
        Me.RadioButtonManualFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.RadioButtonManualFactor.ForeColor = System.Drawing.Color.White
        Me.RadioButtonManualFactor.Location = New System.Drawing.Point(26, 374)
        Me.RadioButtonManualFactor.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonManualFactor.Name = "RadioButtonManualFactor"
        Me.RadioButtonManualFactor.Size = New System.Drawing.Size(369, 33)
        Me.RadioButtonManualFactor.TabIndex = 118
        Me.RadioButtonManualFactor.Text = "Use manual weather correction:"
        Me.RadioButtonManualFactor.UseVisualStyleBackColor = True
        '
        'TextBoxDINCorrectionFactor
        '
        Me.TextBoxDINCorrectionFactor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxDINCorrectionFactor.Enabled = False
        Me.TextBoxDINCorrectionFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDINCorrectionFactor.Location = New System.Drawing.Point(483, 359)
        Me.TextBoxDINCorrectionFactor.Name = "TextBoxDINCorrectionFactor"
        Me.TextBoxDINCorrectionFactor.Size = New System.Drawing.Size(131, 38)
        Me.TextBoxDINCorrectionFactor.TabIndex = 113
        Me.TextBoxDINCorrectionFactor.Text = "1"
        Me.TextBoxDINCorrectionFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownFiltering
        '
        Me.NumericUpDownFiltering.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownFiltering.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownFiltering.Location = New System.Drawing.Point(484, 108)
        Me.NumericUpDownFiltering.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownFiltering.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownFiltering.Name = "NumericUpDownFiltering"
        Me.NumericUpDownFiltering.Size = New System.Drawing.Size(130, 38)
        Me.NumericUpDownFiltering.TabIndex = 111
        Me.NumericUpDownFiltering.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownFiltering.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(22, 113)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(416, 29)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Power and Torque Smoothing Factor:"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(22, 51)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(592, 67)
        Me.Label89.TabIndex = 2
        Me.Label89.Text = "Do not modify these values if you dont know what you are doing it will overwrite t" & _
    "est result and cannot be rescued !"
        '
        'TextBoxHumidity
        '
        Me.TextBoxHumidity.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxHumidity.Enabled = False
        Me.TextBoxHumidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHumidity.Location = New System.Drawing.Point(484, 303)
        Me.TextBoxHumidity.Name = "TextBoxHumidity"
        Me.TextBoxHumidity.Size = New System.Drawing.Size(131, 38)
        Me.TextBoxHumidity.TabIndex = 5
        Me.TextBoxHumidity.Text = "50"
        Me.TextBoxHumidity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(21, 328)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(249, 29)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "Manual Humidity ratio:"
        '
        'TextBoxBaroPress
        '
        Me.TextBoxBaroPress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxBaroPress.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBaroPress.Location = New System.Drawing.Point(484, 259)
        Me.TextBoxBaroPress.Name = "TextBoxBaroPress"
        Me.TextBoxBaroPress.Size = New System.Drawing.Size(131, 38)
        Me.TextBoxBaroPress.TabIndex = 3
        Me.TextBoxBaroPress.Text = "1013"
        Me.TextBoxBaroPress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(21, 277)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(311, 29)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "Manual Barometric Presure:"
        '
        'TextBoxAirTemp
        '
        Me.TextBoxAirTemp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAirTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAirTemp.Location = New System.Drawing.Point(484, 215)
        Me.TextBoxAirTemp.Name = "TextBoxAirTemp"
        Me.TextBoxAirTemp.Size = New System.Drawing.Size(131, 38)
        Me.TextBoxAirTemp.TabIndex = 1
        Me.TextBoxAirTemp.Text = "20"
        Me.TextBoxAirTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(21, 226)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(284, 29)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Manual Air Temperature: "
        '
        'RadioButtonDIN
        '
        Me.RadioButtonDIN.AutoSize = True
        Me.RadioButtonDIN.Checked = True
        Me.RadioButtonDIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.RadioButtonDIN.ForeColor = System.Drawing.Color.White
        Me.RadioButtonDIN.Location = New System.Drawing.Point(26, 420)
        Me.RadioButtonDIN.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonDIN.Name = "RadioButtonDIN"
        Me.RadioButtonDIN.Size = New System.Drawing.Size(390, 33)
        Me.RadioButtonDIN.TabIndex = 119
        Me.RadioButtonDIN.TabStop = True
        Me.RadioButtonDIN.Text = "Use Automatic weather correction"
        Me.RadioButtonDIN.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.Black
        Me.GroupBox39.Controls.Add(Me.RichTextBoxNameFile)
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox39.Location = New System.Drawing.Point(196, 293)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(722, 127)
        Me.GroupBox39.TabIndex = 130
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Test will be saved as:"
        '
        'RichTextBoxNameFile
        '
        Me.RichTextBoxNameFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxNameFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxNameFile.ForeColor = System.Drawing.Color.Black
        Me.RichTextBoxNameFile.Location = New System.Drawing.Point(19, 51)
        Me.RichTextBoxNameFile.Name = "RichTextBoxNameFile"
        Me.RichTextBoxNameFile.Size = New System.Drawing.Size(683, 57)
        Me.RichTextBoxNameFile.TabIndex = 1
        Me.RichTextBoxNameFile.Text = "c:\Selvilia\Datafiles\BMW\Z3 1.9L\Jane Doe\Tuning\Test001.SelviliaDatafi" & _
    "le"
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Black
        Me.GroupBox49.Controls.Add(Me.RichTextBoxNotes)
        Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox49.Location = New System.Drawing.Point(196, 426)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(722, 370)
        Me.GroupBox49.TabIndex = 129
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Notes:"
        '
        'RichTextBoxNotes
        '
        Me.RichTextBoxNotes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxNotes.Location = New System.Drawing.Point(19, 46)
        Me.RichTextBoxNotes.Name = "RichTextBoxNotes"
        Me.RichTextBoxNotes.Size = New System.Drawing.Size(683, 302)
        Me.RichTextBoxNotes.TabIndex = 0
        Me.RichTextBoxNotes.Text = "First base tuning." & Global.Microsoft.VisualBasic.ChrW(10) & "Ok for bedding in." & Global.Microsoft.VisualBasic.ChrW(10) & "RPM Limiter 5500." & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabGeneral
        '
        Me.TabGeneral.BackColor = System.Drawing.Color.Black
        Me.TabGeneral.Controls.Add(Me.GroupBox23)
        Me.TabGeneral.Controls.Add(Me.GroupBox32)
        Me.TabGeneral.Controls.Add(Me.GroupBox42)
        Me.TabGeneral.Controls.Add(Me.GroupBox27)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 34)
        Me.TabGeneral.Margin = New System.Windows.Forms.Padding(2)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Size = New System.Drawing.Size(1909, 1019)
        Me.TabGeneral.TabIndex = 9
        Me.TabGeneral.Text = "General Configuration"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Black
        Me.GroupBox23.Controls.Add(Me.Label51)
        Me.GroupBox23.Controls.Add(Me.ComboBoxLossMode)
        Me.GroupBox23.Controls.Add(Me.Label149)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox23.Location = New System.Drawing.Point(522, 703)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(864, 139)
        Me.GroupBox23.TabIndex = 112
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Extra functions"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(24, 95)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(708, 25)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "Use ""Basic"" mode. ""Sophisticated"" is for test/development purposes only."
        '
        'ComboBoxLossMode
        '
        Me.ComboBoxLossMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLossMode.FormattingEnabled = True
        Me.ComboBoxLossMode.Items.AddRange(New Object() {"Basic", "Sophisticated"})
        Me.ComboBoxLossMode.Location = New System.Drawing.Point(307, 47)
        Me.ComboBoxLossMode.Name = "ComboBoxLossMode"
        Me.ComboBoxLossMode.Size = New System.Drawing.Size(273, 33)
        Me.ComboBoxLossMode.TabIndex = 22
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(24, 50)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(260, 25)
        Me.Label149.TabIndex = 21
        Me.Label149.Text = "Losses Calculation Mode:"
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Black
        Me.GroupBox32.Controls.Add(Me.ComboBoxSpeedUnit)
        Me.GroupBox32.Controls.Add(Me.Label45)
        Me.GroupBox32.Controls.Add(Me.ComboBoxMixtureUnit)
        Me.GroupBox32.Controls.Add(Me.Label46)
        Me.GroupBox32.Controls.Add(Me.ComboBoxTorqueUnit)
        Me.GroupBox32.Controls.Add(Me.Label47)
        Me.GroupBox32.Controls.Add(Me.ComboBoxTemperatureUnit)
        Me.GroupBox32.Controls.Add(Me.Label48)
        Me.GroupBox32.Controls.Add(Me.Label49)
        Me.GroupBox32.Controls.Add(Me.ComboBoxPowerUnit)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox32.Location = New System.Drawing.Point(1099, 322)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(287, 250)
        Me.GroupBox32.TabIndex = 110
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Units"
        '
        'ComboBoxSpeedUnit
        '
        Me.ComboBoxSpeedUnit.Enabled = False
        Me.ComboBoxSpeedUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSpeedUnit.FormattingEnabled = True
        Me.ComboBoxSpeedUnit.Items.AddRange(New Object() {"", "KM/H", "MPH"})
        Me.ComboBoxSpeedUnit.Location = New System.Drawing.Point(152, 200)
        Me.ComboBoxSpeedUnit.Name = "ComboBoxSpeedUnit"
        Me.ComboBoxSpeedUnit.Size = New System.Drawing.Size(121, 33)
        Me.ComboBoxSpeedUnit.TabIndex = 20
        Me.ComboBoxSpeedUnit.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(13, 203)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 25)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "---"
        Me.Label45.Visible = False
        '
        'ComboBoxMixtureUnit
        '
        Me.ComboBoxMixtureUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMixtureUnit.FormattingEnabled = True
        Me.ComboBoxMixtureUnit.Items.AddRange(New Object() {"AFR", "Lambda"})
        Me.ComboBoxMixtureUnit.Location = New System.Drawing.Point(152, 158)
        Me.ComboBoxMixtureUnit.Name = "ComboBoxMixtureUnit"
        Me.ComboBoxMixtureUnit.Size = New System.Drawing.Size(121, 33)
        Me.ComboBoxMixtureUnit.TabIndex = 18
        Me.ComboBoxMixtureUnit.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(13, 161)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(89, 25)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "Mixture:"
        Me.Label46.Visible = False
        '
        'ComboBoxTorqueUnit
        '
        Me.ComboBoxTorqueUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTorqueUnit.FormattingEnabled = True
        Me.ComboBoxTorqueUnit.Items.AddRange(New Object() {"NM", "FT/LB"})
        Me.ComboBoxTorqueUnit.Location = New System.Drawing.Point(152, 74)
        Me.ComboBoxTorqueUnit.Name = "ComboBoxTorqueUnit"
        Me.ComboBoxTorqueUnit.Size = New System.Drawing.Size(121, 33)
        Me.ComboBoxTorqueUnit.TabIndex = 15
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(13, 35)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 25)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Power:"
        '
        'ComboBoxTemperatureUnit
        '
        Me.ComboBoxTemperatureUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTemperatureUnit.FormattingEnabled = True
        Me.ComboBoxTemperatureUnit.Items.AddRange(New Object() {"°C", "°F"})
        Me.ComboBoxTemperatureUnit.Location = New System.Drawing.Point(152, 116)
        Me.ComboBoxTemperatureUnit.Name = "ComboBoxTemperatureUnit"
        Me.ComboBoxTemperatureUnit.Size = New System.Drawing.Size(121, 33)
        Me.ComboBoxTemperatureUnit.TabIndex = 16
    End Sub
End Class
