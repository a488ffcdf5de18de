Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents AirTemperatureToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirTemperatureToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirTemperatureToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirTemperatureToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaroPressureToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBoxNotes3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxNotes2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FrictioncoeffNumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem151 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem152 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem153 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem154 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem155 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem156 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem157 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem158 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem159 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem160 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem161 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem162 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem163 As System.Windows.Forms.ToolStripMenuItem
End Class
