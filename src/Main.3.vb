Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Deployment.Application
Imports System.Deployment

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TextBox160.Size = New System.Drawing.Size(60, 31)
        Me.TextBox160.TabIndex = 76
        Me.TextBox160.Visible = False
        '
        'TextBoxAnalog3C1
        '
        Me.TextBoxAnalog3C1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog3C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog3C1.Location = New System.Drawing.Point(113, 224)
        Me.TextBoxAnalog3C1.Name = "TextBoxAnalog3C1"
        Me.TextBoxAnalog3C1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog3C1.TabIndex = 74
        Me.TextBoxAnalog3C1.Text = "0"
        Me.TextBoxAnalog3C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAnalog3C2
        '
        Me.TextBoxAnalog3C2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog3C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog3C2.Location = New System.Drawing.Point(180, 224)
        Me.TextBoxAnalog3C2.Name = "TextBoxAnalog3C2"
        Me.TextBoxAnalog3C2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog3C2.TabIndex = 75
        Me.TextBoxAnalog3C2.Text = "0"
        Me.TextBoxAnalog3C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox163.Enabled = False
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(314, 179)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(60, 31)
        Me.TextBox163.TabIndex = 64
        Me.TextBox163.Visible = False
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox164.Enabled = False
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(448, 179)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(60, 31)
        Me.TextBox164.TabIndex = 68
        Me.TextBox164.Visible = False
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox165.Enabled = False
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(381, 179)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(60, 31)
        Me.TextBox165.TabIndex = 66
        Me.TextBox165.Visible = False
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox166.Enabled = False
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(515, 179)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(60, 31)
        Me.TextBox166.TabIndex = 70
        Me.TextBox166.Visible = False
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox167.Enabled = False
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(247, 179)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(60, 31)
        Me.TextBox167.TabIndex = 62
        Me.TextBox167.Visible = False
        '
        'TextBoxAnalog3V1
        '
        Me.TextBoxAnalog3V1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog3V1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog3V1.Location = New System.Drawing.Point(113, 179)
        Me.TextBoxAnalog3V1.Name = "TextBoxAnalog3V1"
        Me.TextBoxAnalog3V1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog3V1.TabIndex = 58
        Me.TextBoxAnalog3V1.Text = "0"
        Me.TextBoxAnalog3V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(14, 179)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(95, 29)
        Me.Label170.TabIndex = 73
        Me.Label170.Text = "Voltage"
        '
        'TextBoxAnalog3V2
        '
        Me.TextBoxAnalog3V2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog3V2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog3V2.Location = New System.Drawing.Point(180, 179)
        Me.TextBoxAnalog3V2.Name = "TextBoxAnalog3V2"
        Me.TextBoxAnalog3V2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog3V2.TabIndex = 60
        Me.TextBoxAnalog3V2.Text = "0"
        Me.TextBoxAnalog3V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Analog3ConvLabel
        '
        Me.Analog3ConvLabel.AutoSize = True
        Me.Analog3ConvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analog3ConvLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Analog3ConvLabel.Location = New System.Drawing.Point(15, 271)
        Me.Analog3ConvLabel.Name = "Analog3ConvLabel"
        Me.Analog3ConvLabel.Size = New System.Drawing.Size(241, 29)
        Me.Analog3ConvLabel.TabIndex = 57
        Me.Analog3ConvLabel.Text = "Converted Value = ---"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Location = New System.Drawing.Point(14, 93)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(135, 29)
        Me.Label172.TabIndex = 55
        Me.Label172.Text = "Calibration:"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(14, 50)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(259, 29)
        Me.Label173.TabIndex = 44
        Me.Label173.Text = "Channel / Value Name:"
        '
        'TextBoxAnalogName3
        '
        Me.TextBoxAnalogName3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalogName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalogName3.Location = New System.Drawing.Point(313, 47)
        Me.TextBoxAnalogName3.MaxLength = 14
        Me.TextBoxAnalogName3.Name = "TextBoxAnalogName3"
        Me.TextBoxAnalogName3.Size = New System.Drawing.Size(262, 35)
        Me.TextBoxAnalogName3.TabIndex = 43
        Me.TextBoxAnalogName3.Text = "Analog 3"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.White
        Me.Label174.Location = New System.Drawing.Point(14, 224)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(74, 29)
        Me.Label174.TabIndex = 72
        Me.Label174.Text = "Value"
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Black
        Me.GroupBox43.Controls.Add(Me.ComboBoxAnalog2CalibSel)
        Me.GroupBox43.Controls.Add(Me.Label79)
        Me.GroupBox43.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox43.Controls.Add(Me.TextBox60)
        Me.GroupBox43.Controls.Add(Me.TextBox64)
        Me.GroupBox43.Controls.Add(Me.TextBox71)
        Me.GroupBox43.Controls.Add(Me.TextBox143)
        Me.GroupBox43.Controls.Add(Me.TextBox145)
        Me.GroupBox43.Controls.Add(Me.TextBoxAnalog2C1)
        Me.GroupBox43.Controls.Add(Me.TextBoxAnalog2C2)
        Me.GroupBox43.Controls.Add(Me.TextBox148)
        Me.GroupBox43.Controls.Add(Me.TextBox149)
        Me.GroupBox43.Controls.Add(Me.TextBox150)
        Me.GroupBox43.Controls.Add(Me.TextBox151)
        Me.GroupBox43.Controls.Add(Me.TextBox152)
        Me.GroupBox43.Controls.Add(Me.TextBoxAnalog2V1)
        Me.GroupBox43.Controls.Add(Me.Label82)
        Me.GroupBox43.Controls.Add(Me.TextBoxAnalog2V2)
        Me.GroupBox43.Controls.Add(Me.Analog2ConvLabel)
        Me.GroupBox43.Controls.Add(Me.Label165)
        Me.GroupBox43.Controls.Add(Me.Label167)
        Me.GroupBox43.Controls.Add(Me.TextBoxAnalogName2)
        Me.GroupBox43.Controls.Add(Me.Label168)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox43.Location = New System.Drawing.Point(986, 113)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(589, 371)
        Me.GroupBox43.TabIndex = 87
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Analog Channel 2"
        '
        'ComboBoxAnalog2CalibSel
        '
        Me.ComboBoxAnalog2CalibSel.AllowDrop = True
        Me.ComboBoxAnalog2CalibSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAnalog2CalibSel.FormattingEnabled = True
        Me.ComboBoxAnalog2CalibSel.Items.AddRange(New Object() {"Manual 2 point calibration", "Bosch Temp sensor"})
        Me.ComboBoxAnalog2CalibSel.Location = New System.Drawing.Point(19, 124)
        Me.ComboBoxAnalog2CalibSel.Name = "ComboBoxAnalog2CalibSel"
        Me.ComboBoxAnalog2CalibSel.Size = New System.Drawing.Size(556, 39)
        Me.ComboBoxAnalog2CalibSel.TabIndex = 84
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(15, 313)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(151, 29)
        Me.Label79.TabIndex = 81
        Me.Label79.Text = "Filtering (%):"
        Me.Label79.Visible = False
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Enabled = False
        Me.NumericUpDown23.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.Location = New System.Drawing.Point(179, 311)
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown23.TabIndex = 82
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown23.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox60.Enabled = False
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(314, 224)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(60, 31)
        Me.TextBox60.TabIndex = 77
        Me.TextBox60.Visible = False
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox64.Enabled = False
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(448, 224)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(60, 31)
        Me.TextBox64.TabIndex = 79
        Me.TextBox64.Visible = False
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox71.Enabled = False
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(381, 224)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(60, 31)
        Me.TextBox71.TabIndex = 78
        Me.TextBox71.Visible = False
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox143.Enabled = False
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(515, 224)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(60, 31)
        Me.TextBox143.TabIndex = 80
        Me.TextBox143.Visible = False
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox145.Enabled = False
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(247, 224)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(60, 31)
        Me.TextBox145.TabIndex = 76
        Me.TextBox145.Visible = False
        '
        'TextBoxAnalog2C1
        '
        Me.TextBoxAnalog2C1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog2C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog2C1.Location = New System.Drawing.Point(113, 224)
        Me.TextBoxAnalog2C1.Name = "TextBoxAnalog2C1"
        Me.TextBoxAnalog2C1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog2C1.TabIndex = 74
        Me.TextBoxAnalog2C1.Text = "0"
        Me.TextBoxAnalog2C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAnalog2C2
        '
        Me.TextBoxAnalog2C2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog2C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog2C2.Location = New System.Drawing.Point(180, 224)
        Me.TextBoxAnalog2C2.Name = "TextBoxAnalog2C2"
        Me.TextBoxAnalog2C2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog2C2.TabIndex = 75
        Me.TextBoxAnalog2C2.Text = "0"
        Me.TextBoxAnalog2C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox148.Enabled = False
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(314, 179)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(60, 31)
        Me.TextBox148.TabIndex = 64
        Me.TextBox148.Visible = False
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox149.Enabled = False
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(448, 179)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(60, 31)
        Me.TextBox149.TabIndex = 68
        Me.TextBox149.Visible = False
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox150.Enabled = False
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(381, 179)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(60, 31)
        Me.TextBox150.TabIndex = 66
        Me.TextBox150.Visible = False
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox151.Enabled = False
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(515, 179)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(60, 31)
        Me.TextBox151.TabIndex = 70
        Me.TextBox151.Visible = False
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox152.Enabled = False
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(247, 179)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(60, 31)
        Me.TextBox152.TabIndex = 62
        Me.TextBox152.Visible = False
        '
        'TextBoxAnalog2V1
        '
        Me.TextBoxAnalog2V1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog2V1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog2V1.Location = New System.Drawing.Point(113, 179)
        Me.TextBoxAnalog2V1.Name = "TextBoxAnalog2V1"
        Me.TextBoxAnalog2V1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog2V1.TabIndex = 58
        Me.TextBoxAnalog2V1.Text = "0"
        Me.TextBoxAnalog2V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(14, 179)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(95, 29)
        Me.Label82.TabIndex = 73
        Me.Label82.Text = "Voltage"
        '
        'TextBoxAnalog2V2
        '
        Me.TextBoxAnalog2V2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog2V2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog2V2.Location = New System.Drawing.Point(180, 179)
        Me.TextBoxAnalog2V2.Name = "TextBoxAnalog2V2"
        Me.TextBoxAnalog2V2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog2V2.TabIndex = 60
        Me.TextBoxAnalog2V2.Text = "0"
        Me.TextBoxAnalog2V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Analog2ConvLabel
        '
        Me.Analog2ConvLabel.AutoSize = True
        Me.Analog2ConvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analog2ConvLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Analog2ConvLabel.Location = New System.Drawing.Point(15, 271)
        Me.Analog2ConvLabel.Name = "Analog2ConvLabel"
        Me.Analog2ConvLabel.Size = New System.Drawing.Size(241, 29)
        Me.Analog2ConvLabel.TabIndex = 57
        Me.Analog2ConvLabel.Text = "Converted Value = ---"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Location = New System.Drawing.Point(14, 93)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(135, 29)
        Me.Label165.TabIndex = 55
        Me.Label165.Text = "Calibration:"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(14, 50)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(259, 29)
        Me.Label167.TabIndex = 44
        Me.Label167.Text = "Channel / Value Name:"
        '
        'TextBoxAnalogName2
        '
        Me.TextBoxAnalogName2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalogName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalogName2.Location = New System.Drawing.Point(313, 47)
        Me.TextBoxAnalogName2.MaxLength = 14
        Me.TextBoxAnalogName2.Name = "TextBoxAnalogName2"
        Me.TextBoxAnalogName2.Size = New System.Drawing.Size(262, 35)
        Me.TextBoxAnalogName2.TabIndex = 43
        Me.TextBoxAnalogName2.Text = "Analog 2"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(14, 224)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(74, 29)
        Me.Label168.TabIndex = 72
        Me.Label168.Text = "Value"
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Black
        Me.GroupBox52.Controls.Add(Me.ComboBoxAnalog1CalibSel)
        Me.GroupBox52.Controls.Add(Me.Label78)
        Me.GroupBox52.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox52.Controls.Add(Me.TextBox55)
        Me.GroupBox52.Controls.Add(Me.TextBox57)
        Me.GroupBox52.Controls.Add(Me.TextBox61)
        Me.GroupBox52.Controls.Add(Me.TextBox63)
        Me.GroupBox52.Controls.Add(Me.TextBox65)
        Me.GroupBox52.Controls.Add(Me.TextBoxAnalog1C1)
        Me.GroupBox52.Controls.Add(Me.TextBoxAnalog1C2)
        Me.GroupBox52.Controls.Add(Me.TextBox56)
        Me.GroupBox52.Controls.Add(Me.TextBox58)
        Me.GroupBox52.Controls.Add(Me.TextBox59)
        Me.GroupBox52.Controls.Add(Me.TextBox62)
        Me.GroupBox52.Controls.Add(Me.TextBox66)
        Me.GroupBox52.Controls.Add(Me.TextBoxAnalog1V1)
        Me.GroupBox52.Controls.Add(Me.Label81)
        Me.GroupBox52.Controls.Add(Me.TextBoxAnalog1V2)
        Me.GroupBox52.Controls.Add(Me.Analog1ConvLabel)
        Me.GroupBox52.Controls.Add(Me.Label164)
        Me.GroupBox52.Controls.Add(Me.Label166)
        Me.GroupBox52.Controls.Add(Me.TextBoxAnalogName1)
        Me.GroupBox52.Controls.Add(Me.Label80)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox52.Location = New System.Drawing.Point(333, 113)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(589, 371)
        Me.GroupBox52.TabIndex = 85
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Analog Channel 1"
        '
        'ComboBoxAnalog1CalibSel
        '
        Me.ComboBoxAnalog1CalibSel.AllowDrop = True
        Me.ComboBoxAnalog1CalibSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAnalog1CalibSel.FormattingEnabled = True
        Me.ComboBoxAnalog1CalibSel.Items.AddRange(New Object() {"Manual 2 point calibration", "Bosch Temp sensor"})
        Me.ComboBoxAnalog1CalibSel.Location = New System.Drawing.Point(19, 124)
        Me.ComboBoxAnalog1CalibSel.Name = "ComboBoxAnalog1CalibSel"
        Me.ComboBoxAnalog1CalibSel.Size = New System.Drawing.Size(556, 39)
        Me.ComboBoxAnalog1CalibSel.TabIndex = 83
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(15, 313)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(151, 29)
        Me.Label78.TabIndex = 81
        Me.Label78.Text = "Filtering (%):"
        Me.Label78.Visible = False
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Enabled = False
        Me.NumericUpDown22.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.Location = New System.Drawing.Point(180, 311)
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(128, 35)
        Me.NumericUpDown22.TabIndex = 82
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Visible = False
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox55.Enabled = False
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(314, 224)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(60, 31)
        Me.TextBox55.TabIndex = 77
        Me.TextBox55.Visible = False
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox57.Enabled = False
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(448, 224)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(60, 31)
        Me.TextBox57.TabIndex = 79
        Me.TextBox57.Visible = False
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox61.Enabled = False
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(381, 224)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(60, 31)
        Me.TextBox61.TabIndex = 78
        Me.TextBox61.Visible = False
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.Enabled = False
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(515, 224)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(60, 31)
        Me.TextBox63.TabIndex = 80
        Me.TextBox63.Visible = False
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox65.Enabled = False
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(247, 224)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(60, 31)
        Me.TextBox65.TabIndex = 76
        Me.TextBox65.Visible = False
        '
        'TextBoxAnalog1C1
        '
        Me.TextBoxAnalog1C1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog1C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog1C1.Location = New System.Drawing.Point(113, 224)
        Me.TextBoxAnalog1C1.Name = "TextBoxAnalog1C1"
        Me.TextBoxAnalog1C1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog1C1.TabIndex = 74
        Me.TextBoxAnalog1C1.Text = "0"
        Me.TextBoxAnalog1C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAnalog1C2
        '
        Me.TextBoxAnalog1C2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog1C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog1C2.Location = New System.Drawing.Point(180, 224)
        Me.TextBoxAnalog1C2.Name = "TextBoxAnalog1C2"
        Me.TextBoxAnalog1C2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog1C2.TabIndex = 75
        Me.TextBoxAnalog1C2.Text = "0"
        Me.TextBoxAnalog1C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox56.Enabled = False
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(314, 179)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(60, 31)
        Me.TextBox56.TabIndex = 64
        Me.TextBox56.Visible = False
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox58.Enabled = False
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(448, 179)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(60, 31)
        Me.TextBox58.TabIndex = 68
        Me.TextBox58.Visible = False
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox59.Enabled = False
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(381, 179)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(60, 31)
        Me.TextBox59.TabIndex = 66
        Me.TextBox59.Visible = False
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox62.Enabled = False
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(515, 179)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(60, 31)
        Me.TextBox62.TabIndex = 70
        Me.TextBox62.Visible = False
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Enabled = False
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(247, 179)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(60, 31)
        Me.TextBox66.TabIndex = 62
        Me.TextBox66.Visible = False
        '
        'TextBoxAnalog1V1
        '
        Me.TextBoxAnalog1V1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog1V1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog1V1.Location = New System.Drawing.Point(113, 179)
        Me.TextBoxAnalog1V1.Name = "TextBoxAnalog1V1"
        Me.TextBoxAnalog1V1.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog1V1.TabIndex = 58
        Me.TextBoxAnalog1V1.Text = "0"
        Me.TextBoxAnalog1V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(14, 179)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(95, 29)
        Me.Label81.TabIndex = 73
        Me.Label81.Text = "Voltage"
        '
        'TextBoxAnalog1V2
        '
        Me.TextBoxAnalog1V2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalog1V2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalog1V2.Location = New System.Drawing.Point(180, 179)
        Me.TextBoxAnalog1V2.Name = "TextBoxAnalog1V2"
        Me.TextBoxAnalog1V2.Size = New System.Drawing.Size(60, 31)
        Me.TextBoxAnalog1V2.TabIndex = 60
        Me.TextBoxAnalog1V2.Text = "0"
        Me.TextBoxAnalog1V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Analog1ConvLabel
        '
        Me.Analog1ConvLabel.AutoSize = True
        Me.Analog1ConvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analog1ConvLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Analog1ConvLabel.Location = New System.Drawing.Point(15, 271)
        Me.Analog1ConvLabel.Name = "Analog1ConvLabel"
        Me.Analog1ConvLabel.Size = New System.Drawing.Size(241, 29)
        Me.Analog1ConvLabel.TabIndex = 57
        Me.Analog1ConvLabel.Text = "Converted Value = ---"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(14, 93)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(135, 29)
        Me.Label164.TabIndex = 55
        Me.Label164.Text = "Calibration:"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(14, 50)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(259, 29)
        Me.Label166.TabIndex = 44
        Me.Label166.Text = "Channel / Value Name:"
        '
        'TextBoxAnalogName1
        '
        Me.TextBoxAnalogName1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAnalogName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnalogName1.Location = New System.Drawing.Point(313, 47)
        Me.TextBoxAnalogName1.MaxLength = 14
        Me.TextBoxAnalogName1.Name = "TextBoxAnalogName1"
        Me.TextBoxAnalogName1.Size = New System.Drawing.Size(262, 35)
        Me.TextBoxAnalogName1.TabIndex = 43
        Me.TextBoxAnalogName1.Text = "Analog 1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(14, 224)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(74, 29)
        Me.Label80.TabIndex = 72
        Me.Label80.Text = "Value"
        '
        'TabDyno
        '
        Me.TabDyno.BackColor = System.Drawing.Color.Black
        Me.TabDyno.Controls.Add(Me.GroupBox30)
        Me.TabDyno.Controls.Add(Me.GroupBox12)
        Me.TabDyno.Controls.Add(Me.GroupBox31)
        Me.TabDyno.Controls.Add(Me.GroupBox38)
        Me.TabDyno.Location = New System.Drawing.Point(4, 34)
        Me.TabDyno.Margin = New System.Windows.Forms.Padding(2)
        Me.TabDyno.Name = "TabDyno"
        Me.TabDyno.Padding = New System.Windows.Forms.Padding(2)
        Me.TabDyno.Size = New System.Drawing.Size(1909, 1019)
        Me.TabDyno.TabIndex = 1
        Me.TabDyno.Text = "Dyno Configuration"
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Black
        Me.GroupBox30.Controls.Add(Me.TextBoxInertia2R)
        Me.GroupBox30.Controls.Add(Me.LabelDynamic2R)
        Me.GroupBox30.Controls.Add(Me.LabelBrakeTemp2R)
        Me.GroupBox30.Controls.Add(Me.LabelBrakeDuty2R)
        Me.GroupBox30.Controls.Add(Me.LabelRPM2R)
        Me.GroupBox30.Controls.Add(Me.LabelTorque2R)
        Me.GroupBox30.Controls.Add(Me.LabelLoadCell2R)
        Me.GroupBox30.Controls.Add(Me.Label43)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque4)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque5)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw5)
        Me.GroupBox30.Controls.Add(Me.Label56)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw6)
        Me.GroupBox30.Controls.Add(Me.Label57)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw2)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque6)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque2)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw4)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque1)
        Me.GroupBox30.Controls.Add(Me.Label58)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw7)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw1)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RRaw3)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque7)
        Me.GroupBox30.Controls.Add(Me.TextBoxLoadCell2RTorque3)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox30.Location = New System.Drawing.Point(985, 530)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(568, 370)
        Me.GroupBox30.TabIndex = 107
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Hub 2 Right"
        '
        'TextBoxInertia2R
        '
        Me.TextBoxInertia2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInertia2R.Location = New System.Drawing.Point(197, 36)
        Me.TextBoxInertia2R.Name = "TextBoxInertia2R"
        Me.TextBoxInertia2R.Size = New System.Drawing.Size(115, 29)
        Me.TextBoxInertia2R.TabIndex = 62
        Me.TextBoxInertia2R.Text = "723"
        Me.TextBoxInertia2R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDynamic2R
        '
        Me.LabelDynamic2R.AutoSize = True
        Me.LabelDynamic2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelDynamic2R.ForeColor = System.Drawing.Color.White
        Me.LabelDynamic2R.Location = New System.Drawing.Point(12, 332)
        Me.LabelDynamic2R.Name = "LabelDynamic2R"
        Me.LabelDynamic2R.Size = New System.Drawing.Size(378, 25)
        Me.LabelDynamic2R.TabIndex = 61
        Me.LabelDynamic2R.Text = "Real Time Dynamic Torque Value = ---"
        '
        'LabelBrakeTemp2R
        '
        Me.LabelBrakeTemp2R.AutoSize = True
        Me.LabelBrakeTemp2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeTemp2R.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeTemp2R.Location = New System.Drawing.Point(12, 302)
        Me.LabelBrakeTemp2R.Name = "LabelBrakeTemp2R"
        Me.LabelBrakeTemp2R.Size = New System.Drawing.Size(405, 25)
        Me.LabelBrakeTemp2R.TabIndex = 8
        Me.LabelBrakeTemp2R.Text = "Real Time Brake Temperature Value = ---"
        '
        'LabelBrakeDuty2R
        '
        Me.LabelBrakeDuty2R.AutoSize = True
        Me.LabelBrakeDuty2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelBrakeDuty2R.ForeColor = System.Drawing.Color.White
        Me.LabelBrakeDuty2R.Location = New System.Drawing.Point(12, 272)
        Me.LabelBrakeDuty2R.Name = "LabelBrakeDuty2R"
        Me.LabelBrakeDuty2R.Size = New System.Drawing.Size(327, 25)
        Me.LabelBrakeDuty2R.TabIndex = 8
        Me.LabelBrakeDuty2R.Text = "Real Time Brake Duty Value = ---"
        '
        'LabelRPM2R
        '
        Me.LabelRPM2R.AutoSize = True
        Me.LabelRPM2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.LabelRPM2R.ForeColor = System.Drawing.Color.White
        Me.LabelRPM2R.Location = New System.Drawing.Point(12, 242)
        Me.LabelRPM2R.Name = "LabelRPM2R"
        Me.LabelRPM2R.Size = New System.Drawing.Size(268, 25)
        Me.LabelRPM2R.TabIndex = 8
        Me.LabelRPM2R.Text = "Real Time RPM Value = ---"
        '
        'LabelTorque2R
        '
        Me.LabelTorque2R.AutoSize = True
        Me.LabelTorque2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTorque2R.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTorque2R.Location = New System.Drawing.Point(11, 212)
        Me.LabelTorque2R.Name = "LabelTorque2R"
        Me.LabelTorque2R.Size = New System.Drawing.Size(289, 25)
        Me.LabelTorque2R.TabIndex = 59
        Me.LabelTorque2R.Text = "Real Time Torque Value = ---"
        '
        'LabelLoadCell2R
        '
        Me.LabelLoadCell2R.AutoSize = True
        Me.LabelLoadCell2R.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadCell2R.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoadCell2R.Location = New System.Drawing.Point(11, 182)
        Me.LabelLoadCell2R.Name = "LabelLoadCell2R"
        Me.LabelLoadCell2R.Size = New System.Drawing.Size(360, 25)
        Me.LabelLoadCell2R.TabIndex = 58
        Me.LabelLoadCell2R.Text = "Real Time Load Cell Raw Value = ---"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(12, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(224, 25)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Load Cell Calibration :"
        '
        'TextBoxLoadCell2RTorque4
        '
        Me.TextBoxLoadCell2RTorque4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque4.Location = New System.Drawing.Point(317, 146)
        Me.TextBoxLoadCell2RTorque4.Name = "TextBoxLoadCell2RTorque4"
        Me.TextBoxLoadCell2RTorque4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque4.TabIndex = 13
        Me.TextBoxLoadCell2RTorque4.Text = "0"
        Me.TextBoxLoadCell2RTorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RTorque4.Visible = False
        '
        'TextBoxLoadCell2RTorque5
        '
        Me.TextBoxLoadCell2RTorque5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque5.Location = New System.Drawing.Point(377, 146)
        Me.TextBoxLoadCell2RTorque5.Name = "TextBoxLoadCell2RTorque5"
        Me.TextBoxLoadCell2RTorque5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque5.TabIndex = 15
        Me.TextBoxLoadCell2RTorque5.Text = "0"
        Me.TextBoxLoadCell2RTorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RTorque5.Visible = False
        '
        'TextBoxLoadCell2RRaw5
        '
        Me.TextBoxLoadCell2RRaw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw5.Location = New System.Drawing.Point(377, 109)
        Me.TextBoxLoadCell2RRaw5.Name = "TextBoxLoadCell2RRaw5"
        Me.TextBoxLoadCell2RRaw5.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw5.TabIndex = 14
        Me.TextBoxLoadCell2RRaw5.Text = "0"
        Me.TextBoxLoadCell2RRaw5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RRaw5.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(12, 38)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(138, 25)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Inertia Value:"
        '
        'TextBoxLoadCell2RRaw6
        '
        Me.TextBoxLoadCell2RRaw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw6.Location = New System.Drawing.Point(437, 109)
        Me.TextBoxLoadCell2RRaw6.Name = "TextBoxLoadCell2RRaw6"
        Me.TextBoxLoadCell2RRaw6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw6.TabIndex = 16
        Me.TextBoxLoadCell2RRaw6.Text = "0"
        Me.TextBoxLoadCell2RRaw6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RRaw6.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(11, 111)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(115, 25)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "Raw Value"
        '
        'TextBoxLoadCell2RRaw2
        '
        Me.TextBoxLoadCell2RRaw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw2.Location = New System.Drawing.Point(197, 109)
        Me.TextBoxLoadCell2RRaw2.Name = "TextBoxLoadCell2RRaw2"
        Me.TextBoxLoadCell2RRaw2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw2.TabIndex = 8
        Me.TextBoxLoadCell2RRaw2.Text = "723"
        Me.TextBoxLoadCell2RRaw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2RTorque6
        '
        Me.TextBoxLoadCell2RTorque6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque6.Location = New System.Drawing.Point(437, 146)
        Me.TextBoxLoadCell2RTorque6.Name = "TextBoxLoadCell2RTorque6"
        Me.TextBoxLoadCell2RTorque6.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque6.TabIndex = 17
        Me.TextBoxLoadCell2RTorque6.Text = "0"
        Me.TextBoxLoadCell2RTorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RTorque6.Visible = False
        '
        'TextBoxLoadCell2RTorque2
        '
        Me.TextBoxLoadCell2RTorque2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque2.Location = New System.Drawing.Point(197, 146)
        Me.TextBoxLoadCell2RTorque2.Name = "TextBoxLoadCell2RTorque2"
        Me.TextBoxLoadCell2RTorque2.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque2.TabIndex = 9
        Me.TextBoxLoadCell2RTorque2.Text = "250"
        Me.TextBoxLoadCell2RTorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2RRaw4
        '
        Me.TextBoxLoadCell2RRaw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw4.Location = New System.Drawing.Point(317, 109)
        Me.TextBoxLoadCell2RRaw4.Name = "TextBoxLoadCell2RRaw4"
        Me.TextBoxLoadCell2RRaw4.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw4.TabIndex = 12
        Me.TextBoxLoadCell2RRaw4.Text = "0"
        Me.TextBoxLoadCell2RRaw4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RRaw4.Visible = False
        '
        'TextBoxLoadCell2RTorque1
        '
        Me.TextBoxLoadCell2RTorque1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque1.Location = New System.Drawing.Point(137, 146)
        Me.TextBoxLoadCell2RTorque1.Name = "TextBoxLoadCell2RTorque1"
        Me.TextBoxLoadCell2RTorque1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque1.TabIndex = 7
        Me.TextBoxLoadCell2RTorque1.Text = "0"
        Me.TextBoxLoadCell2RTorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(11, 148)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(118, 25)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "Torque Nm"
        '
        'TextBoxLoadCell2RRaw7
        '
        Me.TextBoxLoadCell2RRaw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw7.Location = New System.Drawing.Point(497, 109)
        Me.TextBoxLoadCell2RRaw7.Name = "TextBoxLoadCell2RRaw7"
        Me.TextBoxLoadCell2RRaw7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw7.TabIndex = 18
        Me.TextBoxLoadCell2RRaw7.Text = "0"
        Me.TextBoxLoadCell2RRaw7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RRaw7.Visible = False
        '
        'TextBoxLoadCell2RRaw1
        '
        Me.TextBoxLoadCell2RRaw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw1.Location = New System.Drawing.Point(137, 109)
        Me.TextBoxLoadCell2RRaw1.Name = "TextBoxLoadCell2RRaw1"
        Me.TextBoxLoadCell2RRaw1.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw1.TabIndex = 6
        Me.TextBoxLoadCell2RRaw1.Text = "564"
        Me.TextBoxLoadCell2RRaw1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLoadCell2RRaw3
        '
        Me.TextBoxLoadCell2RRaw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RRaw3.Location = New System.Drawing.Point(257, 109)
        Me.TextBoxLoadCell2RRaw3.Name = "TextBoxLoadCell2RRaw3"
        Me.TextBoxLoadCell2RRaw3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RRaw3.TabIndex = 10
        Me.TextBoxLoadCell2RRaw3.Text = "0"
        Me.TextBoxLoadCell2RRaw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RRaw3.Visible = False
        '
        'TextBoxLoadCell2RTorque7
        '
        Me.TextBoxLoadCell2RTorque7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque7.Location = New System.Drawing.Point(497, 146)
        Me.TextBoxLoadCell2RTorque7.Name = "TextBoxLoadCell2RTorque7"
        Me.TextBoxLoadCell2RTorque7.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque7.TabIndex = 19
        Me.TextBoxLoadCell2RTorque7.Text = "0"
        Me.TextBoxLoadCell2RTorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RTorque7.Visible = False
        '
        'TextBoxLoadCell2RTorque3
        '
        Me.TextBoxLoadCell2RTorque3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoadCell2RTorque3.Location = New System.Drawing.Point(257, 146)
        Me.TextBoxLoadCell2RTorque3.Name = "TextBoxLoadCell2RTorque3"
        Me.TextBoxLoadCell2RTorque3.Size = New System.Drawing.Size(55, 29)
        Me.TextBoxLoadCell2RTorque3.TabIndex = 11
        Me.TextBoxLoadCell2RTorque3.Text = "0"
        Me.TextBoxLoadCell2RTorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxLoadCell2RTorque3.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Black
        Me.GroupBox12.Controls.Add(Me.TextBoxInertia1R)
        Me.GroupBox12.Controls.Add(Me.LabelDynamic1R)
        Me.GroupBox12.Controls.Add(Me.LabelTorque1R)
        Me.GroupBox12.Controls.Add(Me.LabelLoadCell1R)
        Me.GroupBox12.Controls.Add(Me.LabelBrakeTemp1R)
        Me.GroupBox12.Controls.Add(Me.LabelBrakeDuty1R)
        Me.GroupBox12.Controls.Add(Me.LabelRPM1R)
        Me.GroupBox12.Controls.Add(Me.Label36)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque4)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque5)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw5)
        Me.GroupBox12.Controls.Add(Me.Label38)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw6)
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw2)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque6)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque2)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw4)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RTorque1)
        Me.GroupBox12.Controls.Add(Me.Label40)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw7)
        Me.GroupBox12.Controls.Add(Me.TextBoxLoadCell1RRaw1)
    End Sub
#End Region

End Class
