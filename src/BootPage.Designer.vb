<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BootPage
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BootPage))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectFirmwareToWriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxStatus = New System.Windows.Forms.TextBox()
        Me.TextBoxFirmware = New System.Windows.Forms.TextBox()
        Me.readTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFirmwareToWriteToolStripMenuItem, Me.WriteFirmwareToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SelectFirmwareToWriteToolStripMenuItem
        '
        Me.SelectFirmwareToWriteToolStripMenuItem.Name = "SelectFirmwareToWriteToolStripMenuItem"
        Me.SelectFirmwareToWriteToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SelectFirmwareToWriteToolStripMenuItem.Text = "Select Firmware to write"
        '
        'WriteFirmwareToolStripMenuItem
        '
        Me.WriteFirmwareToolStripMenuItem.Enabled = False
        Me.WriteFirmwareToolStripMenuItem.Name = "WriteFirmwareToolStripMenuItem"
        Me.WriteFirmwareToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.WriteFirmwareToolStripMenuItem.Text = "Write Firmware"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Enabled = False
        Me.TextBoxStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStatus.Location = New System.Drawing.Point(12, 87)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(775, 38)
        Me.TextBoxStatus.TabIndex = 8
        Me.TextBoxStatus.Text = "  Status: Please select firmware"
        '
        'TextBoxFirmware
        '
        Me.TextBoxFirmware.Enabled = False
        Me.TextBoxFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFirmware.Location = New System.Drawing.Point(13, 43)
        Me.TextBoxFirmware.Name = "TextBoxFirmware"
        Me.TextBoxFirmware.Size = New System.Drawing.Size(775, 38)
        Me.TextBoxFirmware.TabIndex = 7
        Me.TextBoxFirmware.Text = "  Firmware: ---"
        '
        'readTimer
        '
        Me.readTimer.Interval = 500
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(13, 132)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(775, 23)
        Me.ProgressBar1.TabIndex = 9
        '
        'BootPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 176)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.TextBoxFirmware)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BootPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dyno firmware upgrade by bootloader"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectFirmwareToWriteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WriteFirmwareToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxStatus As TextBox
    Friend WithEvents TextBoxFirmware As TextBox
    Friend WithEvents readTimer As Timer
    Friend WithEvents ProgressBar1 As ProgressBar
End Class
