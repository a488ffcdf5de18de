<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("None")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1L RPM")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1R RPM")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2L RPM")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2R RPM")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub Rpms", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1L Torque")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1R Torque")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2L Torque")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2R Torque")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Torque Values", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1L Temp")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1R Temp")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2L Temp")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2R Temp")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub Temperatures", New System.Windows.Forms.TreeNode() {TreeNode12, TreeNode13, TreeNode14, TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1L Brake Duty")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 1R Brake Duty")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2L Brake Duty")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub 2R Brake Duty")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub Brake Target RPM")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Proportional")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Integral")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Differential")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hub Brake Values", New System.Windows.Forms.TreeNode() {TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24})
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Baro Temperature")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Baro Pressure")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weather Correction Factor")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weather Values", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27, TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 1 (name here)")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 2 (name here)")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 3 (name here)")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 4 (name here)")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 5 (name here)")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math 6 (name here)")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Math Channels", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog 1 (name here)")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog 2 (name here)")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog 3 (name here)")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog 4 (name here)")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog Channels", New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38, TreeNode39, TreeNode40})
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Speed KM/H")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Distance")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Run Time")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Speed / Distance", New System.Windows.Forms.TreeNode() {TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lambda 1")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lambda 2")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lambda 3")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lambda 4")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Selvilia Can Lambda", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47, TreeNode48, TreeNode49})
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Measured Eng. RPM")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Calculated Eng. RPM")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Engine", New System.Windows.Forms.TreeNode() {TreeNode51, TreeNode52})
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Knock Level 1")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Knock Level 2")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Knock Treshold")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Knock Sensor", New System.Windows.Forms.TreeNode() {TreeNode54, TreeNode55, TreeNode56})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectionForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TreeView1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 676)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Value Select :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(141, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 25)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Search :"
        Me.Label1.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 25)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Search :"
        Me.Label22.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(29, 78)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(265, 31)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Visible = False
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(229, 583)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 63)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(29, 583)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 63)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Select"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Black
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TreeView1.Location = New System.Drawing.Point(29, 154)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node44"
        TreeNode1.Tag = "None"
        TreeNode1.Text = "None"
        TreeNode2.Name = "Node1"
        TreeNode2.Tag = "RPM"
        TreeNode2.Text = "Hub 1L RPM"
        TreeNode3.Name = "Node2"
        TreeNode3.Tag = "RPM"
        TreeNode3.Text = "Hub 1R RPM"
        TreeNode4.Name = "Node3"
        TreeNode4.Tag = "RPM"
        TreeNode4.Text = "Hub 2L RPM"
        TreeNode5.Name = "Node4"
        TreeNode5.Tag = "RPM"
        TreeNode5.Text = "Hub 2R RPM"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "Hub Rpms"
        TreeNode7.Name = "Node6"
        TreeNode7.Tag = "Nm"
        TreeNode7.Text = "Hub 1L Torque"
        TreeNode8.Name = "Node7"
        TreeNode8.Tag = "Nm"
        TreeNode8.Text = "Hub 1R Torque"
        TreeNode9.Name = "Node8"
        TreeNode9.Tag = "Nm"
        TreeNode9.Text = "Hub 2L Torque"
        TreeNode10.Name = "Node9"
        TreeNode10.Tag = "Nm"
        TreeNode10.Text = "Hub 2R Torque"
        TreeNode11.Name = "Node5"
        TreeNode11.Text = "Torque Values"
        TreeNode12.Name = "Node11"
        TreeNode12.Tag = "C"
        TreeNode12.Text = "Hub 1L Temp"
        TreeNode13.Name = "Node12"
        TreeNode13.Tag = "C"
        TreeNode13.Text = "Hub 1R Temp"
        TreeNode14.Name = "Node13"
        TreeNode14.Tag = "C"
        TreeNode14.Text = "Hub 2L Temp"
        TreeNode15.Name = "Node14"
        TreeNode15.Tag = "C"
        TreeNode15.Text = "Hub 2R Temp"
        TreeNode16.Name = "Node10"
        TreeNode16.Text = "Hub Temperatures"
        TreeNode17.Name = "Node16"
        TreeNode17.Tag = "%"
        TreeNode17.Text = "Hub 1L Brake Duty"
        TreeNode18.Name = "Node17"
        TreeNode18.Tag = "%"
        TreeNode18.Text = "Hub 1R Brake Duty"
        TreeNode19.Name = "Node18"
        TreeNode19.Tag = "%"
        TreeNode19.Text = "Hub 2L Brake Duty"
        TreeNode20.Name = "Node19"
        TreeNode20.Tag = "%"
        TreeNode20.Text = "Hub 2R Brake Duty"
        TreeNode21.Name = "Node40"
        TreeNode21.Tag = "RPM"
        TreeNode21.Text = "Hub Brake Target RPM"
        TreeNode22.Name = "Node36"
        TreeNode22.Tag = ""
        TreeNode22.Text = "Proportional"
        TreeNode23.Name = "Node37"
        TreeNode23.Tag = ""
        TreeNode23.Text = "Integral"
        TreeNode24.Name = "Node38"
        TreeNode24.Tag = ""
        TreeNode24.Text = "Differential"
        TreeNode25.Name = "Node15"
        TreeNode25.Text = "Hub Brake Values"
        TreeNode26.Name = "Node21"
        TreeNode26.Tag = "C"
        TreeNode26.Text = "Baro Temperature"
        TreeNode27.Name = "Node22"
        TreeNode27.Tag = "mB"
        TreeNode27.Text = "Baro Pressure"
        TreeNode28.Name = "Node23"
        TreeNode28.Tag = "%"
        TreeNode28.Text = "Weather Correction Factor"
        TreeNode29.Name = "Node20"
        TreeNode29.Text = "Weather Values"
        TreeNode30.Name = "Node25"
        TreeNode30.Tag = ""
        TreeNode30.Text = "Math 1 (name here)"
        TreeNode31.Name = "Node26"
        TreeNode31.Tag = ""
        TreeNode31.Text = "Math 2 (name here)"
        TreeNode32.Name = "Node27"
        TreeNode32.Tag = ""
        TreeNode32.Text = "Math 3 (name here)"
        TreeNode33.Name = "Node28"
        TreeNode33.Tag = ""
        TreeNode33.Text = "Math 4 (name here)"
        TreeNode34.Name = "Node29"
        TreeNode34.Tag = ""
        TreeNode34.Text = "Math 5 (name here)"
        TreeNode35.Name = "Node30"
        TreeNode35.Tag = ""
        TreeNode35.Text = "Math 6 (name here)"
        TreeNode36.Name = "Node24"
        TreeNode36.Text = "Math Channels"
        TreeNode37.Name = "Node32"
        TreeNode37.Tag = ""
        TreeNode37.Text = "Analog 1 (name here)"
        TreeNode38.Name = "Node33"
        TreeNode38.Tag = ""
        TreeNode38.Text = "Analog 2 (name here)"
        TreeNode39.Name = "Node34"
        TreeNode39.Tag = ""
        TreeNode39.Text = "Analog 3 (name here)"
        TreeNode40.Name = "Node35"
        TreeNode40.Tag = ""
        TreeNode40.Text = "Analog 4 (name here)"
        TreeNode41.Name = "Node31"
        TreeNode41.Text = "Analog Channels"
        TreeNode42.Name = "Node42"
        TreeNode42.Tag = "KM/H"
        TreeNode42.Text = "Vehicle Speed KM/H"
        TreeNode43.Name = "Node0"
        TreeNode43.Tag = "m"
        TreeNode43.Text = "Distance"
        TreeNode44.Name = "Node1"
        TreeNode44.Tag = "s"
        TreeNode44.Text = "Run Time"
        TreeNode45.Name = "Node41"
        TreeNode45.Text = "Speed / Distance"
        TreeNode46.Name = "Node46"
        TreeNode46.Tag = ""
        TreeNode46.Text = "Lambda 1"
        TreeNode47.Name = "Node47"
        TreeNode47.Tag = ""
        TreeNode47.Text = "Lambda 2"
        TreeNode48.Name = "Node48"
        TreeNode48.Tag = ""
        TreeNode48.Text = "Lambda 3"
        TreeNode49.Name = "Node49"
        TreeNode49.Tag = ""
        TreeNode49.Text = "Lambda 4"
        TreeNode50.Name = "Node45"
        TreeNode50.Text = "Selvilia Can Lambda"
        TreeNode51.Name = "Node2"
        TreeNode51.Tag = "RPM"
        TreeNode51.Text = "Measured Eng. RPM"
        TreeNode52.Name = "Node1"
        TreeNode52.Tag = "RPM"
        TreeNode52.Text = "Calculated Eng. RPM"
        TreeNode53.Name = "Node0"
        TreeNode53.Text = "Engine"
        TreeNode54.Name = "Node5"
        TreeNode54.Text = "Knock Level 1"
        TreeNode55.Name = "Node7"
        TreeNode55.Text = "Knock Level 2"
        TreeNode56.Name = "Node0"
        TreeNode56.Text = "Knock Treshold"
        TreeNode57.Name = "Node4"
        TreeNode57.Text = "Knock Sensor"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode6, TreeNode11, TreeNode16, TreeNode25, TreeNode29, TreeNode36, TreeNode41, TreeNode45, TreeNode50, TreeNode53, TreeNode57})
        Me.TreeView1.Size = New System.Drawing.Size(362, 423)
        Me.TreeView1.TabIndex = 4
        '
        'SelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(411, 676)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SelectionForm"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents Label1 As Label
End Class
