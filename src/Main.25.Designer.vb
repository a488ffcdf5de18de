Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Hub2LTemp1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RTemp1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LTorque1ToolStripMenuItem291 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RTorque1ToolStripMenuItem292 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LTorque1ToolStripMenuItem293 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RTorque1ToolStripMenuItem294 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LBrakeDuty1ToolStripMenuItem295 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RBrakeDuty1ToolStripMenuItem296 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LBrakeDuty1ToolStripMenuItem297 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RBrakeDuty1ToolStripMenuItem298 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HubTargetSpeed2ToolStripMenuItem299 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LSpeed2ToolStripMenuItem300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RSpeed2ToolStripMenuItem301 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LSpeed2ToolStripMenuItem302 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RSpeed2ToolStripMenuItem303 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LTemp2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RTemp2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LTemp2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RTemp2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LTorque2ToolStripMenuItem308 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RTorque2ToolStripMenuItem309 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LTorque2ToolStripMenuItem310 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RTorque2ToolStripMenuItem311 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LBrakeDuty2ToolStripMenuItem312 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RBrakeDuty2ToolStripMenuItem313 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LBrakeDuty2ToolStripMenuItem314 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RBrakeDuty2ToolStripMenuItem315 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HubTargetSpeed3ToolStripMenuItem316 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LSpeed3ToolStripMenuItem317 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RSpeed3ToolStripMenuItem318 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LSpeed3ToolStripMenuItem319 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2RSpeed3ToolStripMenuItem320 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1LTemp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub1RTemp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hub2LTemp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
