Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem164 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem165 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem166 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem167 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem168 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem169 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem170 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem100 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem101 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem149 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem150 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem173 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem172 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem171 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem176 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem175 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem174 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem179 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem178 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem177 As ToolStripMenuItem
    Friend WithEvents Label17 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents BuHubTargetSpeedToolStripMenuItem180 As ToolStripMenuItem
    Friend WithEvents BuHub1LSpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BuHub1RSpeedToolStripMenuItem As ToolStripMenuItem
End Class
