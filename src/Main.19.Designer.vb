Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem68 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem73 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem74 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem76 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem96 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem98 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ConnectTimer As Timer
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents TextDecimal3 As TextBox
    Friend WithEvents ComboBoxB5 As ComboBox
    Friend WithEvents AirTemperatureToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AirTemperatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AirTemperatureToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem2 As ToolStripMenuItem
End Class
