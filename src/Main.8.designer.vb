Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.ComboBoxTemperatureUnit.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(13, 77)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 25)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Torque:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(13, 119)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(140, 25)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "Temperature:"
        Me.Label49.Visible = False
        '
        'ComboBoxPowerUnit
        '
        Me.ComboBoxPowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPowerUnit.FormattingEnabled = True
        Me.ComboBoxPowerUnit.Items.AddRange(New Object() {"HP", "KW", "CV"})
        Me.ComboBoxPowerUnit.Location = New System.Drawing.Point(152, 32)
        Me.ComboBoxPowerUnit.Name = "ComboBoxPowerUnit"
        Me.ComboBoxPowerUnit.Size = New System.Drawing.Size(121, 33)
        Me.ComboBoxPowerUnit.TabIndex = 14
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Black
        Me.GroupBox42.Controls.Add(Me.Label115)
        Me.GroupBox42.Controls.Add(Me.TextBoxWebsite)
        Me.GroupBox42.Controls.Add(Me.Label116)
        Me.GroupBox42.Controls.Add(Me.TextBoxMail)
        Me.GroupBox42.Controls.Add(Me.Label117)
        Me.GroupBox42.Controls.Add(Me.TextBoxPhone)
        Me.GroupBox42.Controls.Add(Me.TextBoxCountry)
        Me.GroupBox42.Controls.Add(Me.TextBoxZIP)
        Me.GroupBox42.Controls.Add(Me.TextBoxStreet)
        Me.GroupBox42.Controls.Add(Me.Label118)
        Me.GroupBox42.Controls.Add(Me.Label119)
        Me.GroupBox42.Controls.Add(Me.Label120)
        Me.GroupBox42.Controls.Add(Me.Label121)
        Me.GroupBox42.Controls.Add(Me.Label122)
        Me.GroupBox42.Controls.Add(Me.Button3)
        Me.GroupBox42.Controls.Add(Me.TextBoxCompany)
        Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox42.Location = New System.Drawing.Point(522, 322)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(551, 375)
        Me.GroupBox42.TabIndex = 111
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Company details"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(15, 325)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(56, 25)
        Me.Label115.TabIndex = 35
        Me.Label115.Text = "Logo"
        '
        'TextBoxWebsite
        '
        Me.TextBoxWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWebsite.Location = New System.Drawing.Point(261, 284)
        Me.TextBoxWebsite.Name = "TextBoxWebsite"
        Me.TextBoxWebsite.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxWebsite.TabIndex = 34
        Me.TextBoxWebsite.Text = "yourwebsite.com"
        Me.TextBoxWebsite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(15, 284)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(84, 25)
        Me.Label116.TabIndex = 33
        Me.Label116.Text = "Website"
        '
        'TextBoxMail
        '
        Me.TextBoxMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMail.Location = New System.Drawing.Point(261, 243)
        Me.TextBoxMail.Name = "TextBoxMail"
        Me.TextBoxMail.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxMail.TabIndex = 32
        Me.TextBoxMail.Text = "info@yourwebsite.com"
        Me.TextBoxMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(15, 244)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(48, 25)
        Me.Label117.TabIndex = 31
        Me.Label117.Text = "Mail"
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPhone.Location = New System.Drawing.Point(261, 202)
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxPhone.TabIndex = 30
        Me.TextBoxPhone.Text = "+358 44 555 7777"
        Me.TextBoxPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCountry
        '
        Me.TextBoxCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCountry.Location = New System.Drawing.Point(261, 161)
        Me.TextBoxCountry.Name = "TextBoxCountry"
        Me.TextBoxCountry.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxCountry.TabIndex = 29
        Me.TextBoxCountry.Text = "Your Country"
        Me.TextBoxCountry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxZIP
        '
        Me.TextBoxZIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZIP.Location = New System.Drawing.Point(261, 120)
        Me.TextBoxZIP.Name = "TextBoxZIP"
        Me.TextBoxZIP.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxZIP.TabIndex = 28
        Me.TextBoxZIP.Text = "FI-99999"
        Me.TextBoxZIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStreet
        '
        Me.TextBoxStreet.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStreet.Location = New System.Drawing.Point(261, 79)
        Me.TextBoxStreet.Name = "TextBoxStreet"
        Me.TextBoxStreet.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxStreet.TabIndex = 27
        Me.TextBoxStreet.Text = "Your Street"
        Me.TextBoxStreet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(15, 204)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(69, 25)
        Me.Label118.TabIndex = 26
        Me.Label118.Text = "Phone"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(15, 164)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(81, 25)
        Me.Label119.TabIndex = 25
        Me.Label119.Text = "Country"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(15, 124)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(235, 25)
        Me.Label120.TabIndex = 24
        Me.Label120.Text = "Zip or Post Code and City"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(15, 44)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(154, 25)
        Me.Label121.TabIndex = 23
        Me.Label121.Text = "Company Name"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(15, 84)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(64, 25)
        Me.Label122.TabIndex = 22
        Me.Label122.Text = "Street"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(261, 325)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(268, 30)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Choose Logo"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCompany.Location = New System.Drawing.Point(261, 38)
        Me.TextBoxCompany.Name = "TextBoxCompany"
        Me.TextBoxCompany.Size = New System.Drawing.Size(268, 30)
        Me.TextBoxCompany.TabIndex = 3
        Me.TextBoxCompany.Text = "Your Company"
        Me.TextBoxCompany.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Black
        Me.GroupBox27.Controls.Add(Me.LabelDynoHours)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox27.Location = New System.Drawing.Point(1099, 589)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(287, 108)
        Me.GroupBox27.TabIndex = 109
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Dyno Hour counter"
        '
        'LabelDynoHours
        '
        Me.LabelDynoHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDynoHours.ForeColor = System.Drawing.Color.White
        Me.LabelDynoHours.Location = New System.Drawing.Point(13, 31)
        Me.LabelDynoHours.Name = "LabelDynoHours"
        Me.LabelDynoHours.Size = New System.Drawing.Size(258, 57)
        Me.LabelDynoHours.TabIndex = 12
        Me.LabelDynoHours.Text = "--- , --- hours"
        Me.LabelDynoHours.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMixture
        '
        Me.TabMixture.BackColor = System.Drawing.Color.Black
        Me.TabMixture.Controls.Add(Me.GroupBox54)
        Me.TabMixture.Location = New System.Drawing.Point(4, 34)
        Me.TabMixture.Margin = New System.Windows.Forms.Padding(2)
        Me.TabMixture.Name = "TabMixture"
        Me.TabMixture.Size = New System.Drawing.Size(1909, 1019)
        Me.TabMixture.TabIndex = 8
        Me.TabMixture.Text = "Mixture"
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.Color.Black
        Me.GroupBox54.Controls.Add(Me.TextBox37)
        Me.GroupBox54.Controls.Add(Me.TextBox38)
        Me.GroupBox54.Controls.Add(Me.TextBox39)
        Me.GroupBox54.Controls.Add(Me.TextBox40)
        Me.GroupBox54.Controls.Add(Me.TextBox41)
        Me.GroupBox54.Controls.Add(Me.TextBox42)
        Me.GroupBox54.Controls.Add(Me.TextBox43)
        Me.GroupBox54.Controls.Add(Me.TextBox44)
        Me.GroupBox54.Controls.Add(Me.TextBox45)
        Me.GroupBox54.Controls.Add(Me.TextBox46)
        Me.GroupBox54.Controls.Add(Me.TextBox47)
        Me.GroupBox54.Controls.Add(Me.TextBox48)
        Me.GroupBox54.Controls.Add(Me.TextBox49)
        Me.GroupBox54.Controls.Add(Me.Label75)
        Me.GroupBox54.Controls.Add(Me.TextBox50)
        Me.GroupBox54.Controls.Add(Me.Label76)
        Me.GroupBox54.Controls.Add(Me.Label77)
        Me.GroupBox54.Controls.Add(Me.ComboBox15)
        Me.GroupBox54.Controls.Add(Me.Label181)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox54.Controls.Add(Me.TextBox186)
        Me.GroupBox54.Controls.Add(Me.TextBox187)
        Me.GroupBox54.Controls.Add(Me.TextBox188)
        Me.GroupBox54.Controls.Add(Me.TextBox189)
        Me.GroupBox54.Controls.Add(Me.TextBox190)
        Me.GroupBox54.Controls.Add(Me.TextBox191)
        Me.GroupBox54.Controls.Add(Me.TextBox192)
        Me.GroupBox54.Controls.Add(Me.TextBox193)
        Me.GroupBox54.Controls.Add(Me.TextBox194)
        Me.GroupBox54.Controls.Add(Me.TextBox195)
        Me.GroupBox54.Controls.Add(Me.TextBox196)
        Me.GroupBox54.Controls.Add(Me.TextBox197)
        Me.GroupBox54.Controls.Add(Me.TextBox198)
        Me.GroupBox54.Controls.Add(Me.Label182)
        Me.GroupBox54.Controls.Add(Me.TextBox199)
        Me.GroupBox54.Controls.Add(Me.Label183)
        Me.GroupBox54.Controls.Add(Me.Label184)
        Me.GroupBox54.Controls.Add(Me.CheckBox19)
        Me.GroupBox54.Controls.Add(Me.Label185)
        Me.GroupBox54.Controls.Add(Me.Label186)
        Me.GroupBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox54.Location = New System.Drawing.Point(645, 243)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(589, 503)
        Me.GroupBox54.TabIndex = 86
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Mixture Channel"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox37.Enabled = False
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(314, 451)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(60, 31)
        Me.TextBox37.TabIndex = 97
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox38.Enabled = False
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(448, 451)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(60, 31)
        Me.TextBox38.TabIndex = 99
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox39.Enabled = False
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(381, 451)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(60, 31)
        Me.TextBox39.TabIndex = 98
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox40.Enabled = False
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(515, 451)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(60, 31)
        Me.TextBox40.TabIndex = 100
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox41.Enabled = False
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(247, 451)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(60, 31)
        Me.TextBox41.TabIndex = 96
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(113, 451)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(60, 31)
        Me.TextBox42.TabIndex = 94
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(180, 451)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(60, 31)
        Me.TextBox43.TabIndex = 95
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox44.Enabled = False
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(314, 406)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(60, 31)
        Me.TextBox44.TabIndex = 88
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox45.Enabled = False
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(448, 406)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(60, 31)
        Me.TextBox45.TabIndex = 90
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox46.Enabled = False
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(381, 406)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(60, 31)
        Me.TextBox46.TabIndex = 89
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(515, 406)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(60, 31)
        Me.TextBox47.TabIndex = 91
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(247, 406)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(60, 31)
        Me.TextBox48.TabIndex = 87
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(113, 406)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(60, 31)
        Me.TextBox49.TabIndex = 85
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(14, 406)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(66, 29)
        Me.Label75.TabIndex = 93
        Me.Label75.Text = "RPM"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(180, 406)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(60, 31)
        Me.TextBox50.TabIndex = 86
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(14, 364)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(149, 29)
        Me.Label76.TabIndex = 84
        Me.Label76.Text = "Delay Table:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(14, 451)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(74, 29)
        Me.Label77.TabIndex = 92
        Me.Label77.Text = "Delay"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"CAN-Bus", "Analog 1", "Analog 2", "Analog 3", "Analog 4"})
        Me.ComboBox15.Location = New System.Drawing.Point(313, 44)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(262, 39)
        Me.ComboBox15.TabIndex = 0
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(15, 313)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(151, 29)
        Me.Label181.TabIndex = 81
        Me.Label181.Text = "Filtering (%):"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.Location = New System.Drawing.Point(180, 311)
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown26.TabIndex = 82
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox186.Enabled = False
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(314, 224)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(60, 31)
        Me.TextBox186.TabIndex = 77
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox187.Enabled = False
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(448, 224)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(60, 31)
        Me.TextBox187.TabIndex = 79
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox188.Enabled = False
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(381, 224)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(60, 31)
        Me.TextBox188.TabIndex = 78
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox189.Enabled = False
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(515, 224)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(60, 31)
        Me.TextBox189.TabIndex = 80
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox190.Enabled = False
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(247, 224)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(60, 31)
        Me.TextBox190.TabIndex = 76
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(113, 224)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(60, 31)
        Me.TextBox191.TabIndex = 74
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(180, 224)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(60, 31)
        Me.TextBox192.TabIndex = 75
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox193.Enabled = False
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(314, 179)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(60, 31)
        Me.TextBox193.TabIndex = 64
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox194.Enabled = False
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(448, 179)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(60, 31)
        Me.TextBox194.TabIndex = 68
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox195.Enabled = False
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(381, 179)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(60, 31)
        Me.TextBox195.TabIndex = 66
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox196.Enabled = False
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(515, 179)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(60, 31)
        Me.TextBox196.TabIndex = 70
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox197.Enabled = False
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(247, 179)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(60, 31)
        Me.TextBox197.TabIndex = 62
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(113, 179)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(60, 31)
        Me.TextBox198.TabIndex = 58
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(14, 179)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(95, 29)
        Me.Label182.TabIndex = 73
        Me.Label182.Text = "Voltage"
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(180, 179)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(60, 31)
        Me.TextBox199.TabIndex = 60
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(15, 271)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(241, 29)
        Me.Label183.TabIndex = 57
        Me.Label183.Text = "Converted Value = ---"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Location = New System.Drawing.Point(14, 93)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(135, 29)
        Me.Label184.TabIndex = 55
        Me.Label184.Text = "Calibration:"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.White
        Me.CheckBox19.Location = New System.Drawing.Point(20, 132)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(275, 33)
        Me.CheckBox19.TabIndex = 1
        Me.CheckBox19.Text = "Use 2 point Calibration"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(14, 50)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(155, 29)
        Me.Label185.TabIndex = 44
        Me.Label185.Text = "Mixture Input:"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(14, 224)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(74, 29)
        Me.Label186.TabIndex = 72
        Me.Label186.Text = "Value"
        '
        'TabEGT
        '
        Me.TabEGT.BackColor = System.Drawing.Color.Black
        Me.TabEGT.Controls.Add(Me.GroupBox41)
        Me.TabEGT.Location = New System.Drawing.Point(4, 34)
        Me.TabEGT.Margin = New System.Windows.Forms.Padding(2)
        Me.TabEGT.Name = "TabEGT"
        Me.TabEGT.Size = New System.Drawing.Size(1909, 1019)
        Me.TabEGT.TabIndex = 7
        Me.TabEGT.Text = "EGT"
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Black
        Me.GroupBox41.Controls.Add(Me.Label196)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox41.Location = New System.Drawing.Point(645, 440)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(589, 110)
        Me.GroupBox41.TabIndex = 86
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "EGT (CAN-Bus)"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(15, 60)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(151, 29)
        Me.Label196.TabIndex = 81
        Me.Label196.Text = "Filtering (%):"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.Location = New System.Drawing.Point(180, 58)
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown28.TabIndex = 82
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabDebug
        '
        Me.TabDebug.BackColor = System.Drawing.Color.Black
        Me.TabDebug.Controls.Add(Me.connectButton)
        Me.TabDebug.Controls.Add(Me.disconnectButton)
        Me.TabDebug.Controls.Add(Me.GroupBox21)
        Me.TabDebug.Location = New System.Drawing.Point(4, 34)
        Me.TabDebug.Margin = New System.Windows.Forms.Padding(2)
        Me.TabDebug.Name = "TabDebug"
        Me.TabDebug.Size = New System.Drawing.Size(1909, 1019)
        Me.TabDebug.TabIndex = 11
        Me.TabDebug.Text = "Debug"
        '
        'connectButton
        '
        Me.connectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connectButton.ForeColor = System.Drawing.Color.Black
        Me.connectButton.Location = New System.Drawing.Point(379, 252)
        Me.connectButton.Name = "connectButton"
        Me.connectButton.Size = New System.Drawing.Size(135, 40)
        Me.connectButton.TabIndex = 129
        Me.connectButton.Text = "Connect CAN-bus"
        Me.connectButton.UseVisualStyleBackColor = True
        '
        'disconnectButton
        '
        Me.disconnectButton.Enabled = False
        Me.disconnectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.disconnectButton.ForeColor = System.Drawing.Color.Black
        Me.disconnectButton.Location = New System.Drawing.Point(632, 252)
        Me.disconnectButton.Name = "disconnectButton"
        Me.disconnectButton.Size = New System.Drawing.Size(135, 40)
        Me.disconnectButton.TabIndex = 130
        Me.disconnectButton.Text = "Disconnect CAN-bus"
        Me.disconnectButton.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Black
        Me.GroupBox21.Controls.Add(Me.Label60)
        Me.GroupBox21.Controls.Add(Me.AnalogVoltCorrNumericUpDown1)
        Me.GroupBox21.Controls.Add(Me.Label59)
        Me.GroupBox21.Controls.Add(Me.TempCorrNumericUpDown1)
        Me.GroupBox21.Controls.Add(Me.Label44)
        Me.GroupBox21.Controls.Add(Me.BarocorrNumericUpDown1)
        Me.GroupBox21.Controls.Add(Me.FrictioncoeffNumericUpDown1)
        Me.GroupBox21.Controls.Add(Me.Label14)
        Me.GroupBox21.Controls.Add(Me.LabelRX)
        Me.GroupBox21.Controls.Add(Me.GroupBox5)
        Me.GroupBox21.Controls.Add(Me.LabelTX)
        Me.GroupBox21.Controls.Add(Me.GroupBox6)
        Me.GroupBox21.Controls.Add(Me.GroupBox4)
        Me.GroupBox21.Controls.Add(Me.GroupBox11)
        Me.GroupBox21.Controls.Add(Me.GroupBox7)
        Me.GroupBox21.Controls.Add(Me.GroupBox10)
        Me.GroupBox21.Controls.Add(Me.GroupBox8)
        Me.GroupBox21.Controls.Add(Me.GroupBox9)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox21.Location = New System.Drawing.Point(379, 312)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(1150, 455)
        Me.GroupBox21.TabIndex = 126
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "CAN-Bus Communications"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(26, 274)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(153, 24)
        Me.Label60.TabIndex = 138
        Me.Label60.Text = "Analog Volt Corr."
        '
        'AnalogVoltCorrNumericUpDown1
        '
        Me.AnalogVoltCorrNumericUpDown1.DecimalPlaces = 1
        Me.AnalogVoltCorrNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalogVoltCorrNumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.AnalogVoltCorrNumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AnalogVoltCorrNumericUpDown1.Location = New System.Drawing.Point(240, 258)
        Me.AnalogVoltCorrNumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.AnalogVoltCorrNumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.AnalogVoltCorrNumericUpDown1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.AnalogVoltCorrNumericUpDown1.Name = "AnalogVoltCorrNumericUpDown1"
        Me.AnalogVoltCorrNumericUpDown1.Size = New System.Drawing.Size(106, 38)
        Me.AnalogVoltCorrNumericUpDown1.TabIndex = 137
        Me.AnalogVoltCorrNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(26, 207)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(106, 24)
        Me.Label59.TabIndex = 136
        Me.Label59.Text = "Temp Corr."
        '
        'TempCorrNumericUpDown1
        '
        Me.TempCorrNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCorrNumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.TempCorrNumericUpDown1.Location = New System.Drawing.Point(240, 193)
        Me.TempCorrNumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.TempCorrNumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TempCorrNumericUpDown1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.TempCorrNumericUpDown1.Name = "TempCorrNumericUpDown1"
        Me.TempCorrNumericUpDown1.Size = New System.Drawing.Size(106, 38)
        Me.TempCorrNumericUpDown1.TabIndex = 135
        Me.TempCorrNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(26, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(152, 24)
        Me.Label44.TabIndex = 134
        Me.Label44.Text = "Baro Press. Corr."
        '
        'BarocorrNumericUpDown1
        '
        Me.BarocorrNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarocorrNumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.BarocorrNumericUpDown1.Location = New System.Drawing.Point(240, 124)
        Me.BarocorrNumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.BarocorrNumericUpDown1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.BarocorrNumericUpDown1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.BarocorrNumericUpDown1.Name = "BarocorrNumericUpDown1"
        Me.BarocorrNumericUpDown1.Size = New System.Drawing.Size(106, 38)
        Me.BarocorrNumericUpDown1.TabIndex = 133
        Me.BarocorrNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrictioncoeffNumericUpDown1
        '
        Me.FrictioncoeffNumericUpDown1.DecimalPlaces = 1
        Me.FrictioncoeffNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrictioncoeffNumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.FrictioncoeffNumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FrictioncoeffNumericUpDown1.Location = New System.Drawing.Point(240, 57)
        Me.FrictioncoeffNumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.FrictioncoeffNumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FrictioncoeffNumericUpDown1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.FrictioncoeffNumericUpDown1.Name = "FrictioncoeffNumericUpDown1"
        Me.FrictioncoeffNumericUpDown1.Size = New System.Drawing.Size(106, 38)
        Me.FrictioncoeffNumericUpDown1.TabIndex = 132
        Me.FrictioncoeffNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(26, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(171, 24)
        Me.Label14.TabIndex = 131
        Me.Label14.Text = "Friction Coeff. Corr."
        '
        'LabelRX
        '
        Me.LabelRX.AutoSize = True
        Me.LabelRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRX.ForeColor = System.Drawing.SystemColors.Control
        Me.LabelRX.Location = New System.Drawing.Point(11, 420)
        Me.LabelRX.Name = "LabelRX"
        Me.LabelRX.Size = New System.Drawing.Size(209, 25)
        Me.LabelRX.TabIndex = 107
        Me.LabelRX.Text = "RX Message: No RX"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelDVal)
        Me.GroupBox5.Controls.Add(Me.LabelPVal)
        Me.GroupBox5.Controls.Add(Me.LabelIVal)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(240, 301)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(212, 111)
        Me.GroupBox5.TabIndex = 101
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PID Settings"
        '
        'LabelDVal
        '
        Me.LabelDVal.AutoSize = True
        Me.LabelDVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDVal.ForeColor = System.Drawing.Color.White
        Me.LabelDVal.Location = New System.Drawing.Point(8, 78)
        Me.LabelDVal.Name = "LabelDVal"
        Me.LabelDVal.Size = New System.Drawing.Size(67, 24)
        Me.LabelDVal.TabIndex = 7
        Me.LabelDVal.Text = "No RX"
        '
        'LabelPVal
        '
        Me.LabelPVal.AutoSize = True
        Me.LabelPVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPVal.ForeColor = System.Drawing.Color.White
        Me.LabelPVal.Location = New System.Drawing.Point(6, 31)
        Me.LabelPVal.Name = "LabelPVal"
        Me.LabelPVal.Size = New System.Drawing.Size(67, 24)
        Me.LabelPVal.TabIndex = 5
        Me.LabelPVal.Text = "No RX"
        '
        'LabelIVal
        '
        Me.LabelIVal.AutoSize = True
        Me.LabelIVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIVal.ForeColor = System.Drawing.Color.White
        Me.LabelIVal.Location = New System.Drawing.Point(7, 54)
        Me.LabelIVal.Name = "LabelIVal"
        Me.LabelIVal.Size = New System.Drawing.Size(67, 24)
        Me.LabelIVal.TabIndex = 6
        Me.LabelIVal.Text = "No RX"
        '
        'LabelTX
        '
        Me.LabelTX.AutoSize = True
        Me.LabelTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTX.ForeColor = System.Drawing.SystemColors.Control
        Me.LabelTX.Location = New System.Drawing.Point(590, 418)
        Me.LabelTX.Name = "LabelTX"
        Me.LabelTX.Size = New System.Drawing.Size(205, 25)
        Me.LabelTX.TabIndex = 108
        Me.LabelTX.Text = "TX Message: No TX"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LabelDGain)
        Me.GroupBox6.Controls.Add(Me.LabelPGain)
        Me.GroupBox6.Controls.Add(Me.LabelIGain)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 301)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(212, 111)
        Me.GroupBox6.TabIndex = 102
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Applied PID"
        '
        'LabelDGain
        '
        Me.LabelDGain.AutoSize = True
        Me.LabelDGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDGain.ForeColor = System.Drawing.Color.White
        Me.LabelDGain.Location = New System.Drawing.Point(6, 78)
        Me.LabelDGain.Name = "LabelDGain"
        Me.LabelDGain.Size = New System.Drawing.Size(67, 24)
        Me.LabelDGain.TabIndex = 7
        Me.LabelDGain.Text = "No RX"
        '
        'LabelPGain
        '
        Me.LabelPGain.AutoSize = True
        Me.LabelPGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPGain.ForeColor = System.Drawing.Color.White
        Me.LabelPGain.Location = New System.Drawing.Point(6, 31)
        Me.LabelPGain.Name = "LabelPGain"
        Me.LabelPGain.Size = New System.Drawing.Size(67, 24)
        Me.LabelPGain.TabIndex = 5
        Me.LabelPGain.Text = "No RX"
        '
        'LabelIGain
        '
        Me.LabelIGain.AutoSize = True
        Me.LabelIGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIGain.ForeColor = System.Drawing.Color.White
        Me.LabelIGain.Location = New System.Drawing.Point(6, 54)
        Me.LabelIGain.Name = "LabelIGain"
        Me.LabelIGain.Size = New System.Drawing.Size(67, 24)
        Me.LabelIGain.TabIndex = 6
        Me.LabelIGain.Text = "No RX"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelCarbonMono)
        Me.GroupBox4.Controls.Add(Me.LabelHumidity)
        Me.GroupBox4.Controls.Add(Me.LabelAirTemp)
        Me.GroupBox4.Controls.Add(Me.LabelBaroPress)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(468, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(212, 132)
        Me.GroupBox4.TabIndex = 98
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Weather Measures"
        '
        'LabelCarbonMono
        '
        Me.LabelCarbonMono.AutoSize = True
        Me.LabelCarbonMono.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCarbonMono.ForeColor = System.Drawing.Color.White
        Me.LabelCarbonMono.Location = New System.Drawing.Point(6, 102)
        Me.LabelCarbonMono.Name = "LabelCarbonMono"
        Me.LabelCarbonMono.Size = New System.Drawing.Size(67, 24)
        Me.LabelCarbonMono.TabIndex = 8
        Me.LabelCarbonMono.Text = "No RX"
        '
        'LabelHumidity
        '
        Me.LabelHumidity.AutoSize = True
        Me.LabelHumidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHumidity.ForeColor = System.Drawing.Color.White
        Me.LabelHumidity.Location = New System.Drawing.Point(6, 76)
        Me.LabelHumidity.Name = "LabelHumidity"
        Me.LabelHumidity.Size = New System.Drawing.Size(67, 24)
        Me.LabelHumidity.TabIndex = 7
        Me.LabelHumidity.Text = "No RX"
        '
        'LabelAirTemp
        '
        Me.LabelAirTemp.AutoSize = True
        Me.LabelAirTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAirTemp.ForeColor = System.Drawing.Color.White
        Me.LabelAirTemp.Location = New System.Drawing.Point(6, 29)
        Me.LabelAirTemp.Name = "LabelAirTemp"
        Me.LabelAirTemp.Size = New System.Drawing.Size(67, 24)
        Me.LabelAirTemp.TabIndex = 5
        Me.LabelAirTemp.Text = "No RX"
        '
        'LabelBaroPress
        '
        Me.LabelBaroPress.AutoSize = True
        Me.LabelBaroPress.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaroPress.ForeColor = System.Drawing.Color.White
        Me.LabelBaroPress.Location = New System.Drawing.Point(6, 53)
        Me.LabelBaroPress.Name = "LabelBaroPress"
        Me.LabelBaroPress.Size = New System.Drawing.Size(67, 24)
        Me.LabelBaroPress.TabIndex = 6
        Me.LabelBaroPress.Text = "No RX"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.LabelECUInjection)
        Me.GroupBox11.Controls.Add(Me.LabelECUAirTemp)
        Me.GroupBox11.Controls.Add(Me.LabelECUAdvance)
        Me.GroupBox11.Controls.Add(Me.LabelECUWaterTemp)
        Me.GroupBox11.Controls.Add(Me.LabelECUTPS)
        Me.GroupBox11.Controls.Add(Me.LabelEngineRPM)
        Me.GroupBox11.Controls.Add(Me.LabelECURPM)
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(924, 212)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(212, 201)
        Me.GroupBox11.TabIndex = 105
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Engine Values"
        '
        'LabelECUInjection
        '
        Me.LabelECUInjection.AutoSize = True
        Me.LabelECUInjection.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECUInjection.ForeColor = System.Drawing.Color.White
        Me.LabelECUInjection.Location = New System.Drawing.Point(6, 171)
        Me.LabelECUInjection.Name = "LabelECUInjection"
        Me.LabelECUInjection.Size = New System.Drawing.Size(67, 24)
        Me.LabelECUInjection.TabIndex = 11
        Me.LabelECUInjection.Text = "No RX"
        '
        'LabelECUAirTemp
        '
        Me.LabelECUAirTemp.AutoSize = True
        Me.LabelECUAirTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECUAirTemp.ForeColor = System.Drawing.Color.White
        Me.LabelECUAirTemp.Location = New System.Drawing.Point(6, 124)
        Me.LabelECUAirTemp.Name = "LabelECUAirTemp"
        Me.LabelECUAirTemp.Size = New System.Drawing.Size(67, 24)
        Me.LabelECUAirTemp.TabIndex = 9
        Me.LabelECUAirTemp.Text = "No RX"
        '
        'LabelECUAdvance
        '
        Me.LabelECUAdvance.AutoSize = True
        Me.LabelECUAdvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECUAdvance.ForeColor = System.Drawing.Color.White
    End Sub
End Class
