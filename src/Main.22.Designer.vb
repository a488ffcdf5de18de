Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents BuHub2LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub1RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuHub2RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHubTargetSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2LTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2RTempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2LTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2RTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1LBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub1RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2LBrakedutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlHub2RBrakeDutyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHubTargetSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub1RSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlHub2LSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
