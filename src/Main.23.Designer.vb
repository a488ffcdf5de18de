Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents UlHub2RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHubTargetSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub1RBrakedutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrHub2RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHubTargetSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHub1LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHub1RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHub2LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHub2RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlHub1LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
