Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents SlHub1RTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2LTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2RTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub1LTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub1RTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2LTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2RTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHUb1LBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub1RBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2LBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SlHub2RBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHubTargetSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1LSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1RSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2LSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2RSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1LTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1RTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2LTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2RTempToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1LTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1RTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2LTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2RTorqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1LBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub1RBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2LBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LrHub2RBrakeDutyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HubTargetSpeed1ToolStripMenuItem282 As ToolStripMenuItem
    Friend WithEvents Hub1LSpeed1ToolStripMenuItem283 As ToolStripMenuItem
    Friend WithEvents Hub1RSpeed1ToolStripMenuItem284 As ToolStripMenuItem
    Friend WithEvents Hub2LSpeed1ToolStripMenuItem285 As ToolStripMenuItem
    Friend WithEvents Hub2RSpeed1ToolStripMenuItem286 As ToolStripMenuItem
    Friend WithEvents Hub1LTemp1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Hub1RTemp1ToolStripMenuItem As ToolStripMenuItem
End Class
