Partial Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents tbDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkXDR As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optII As System.Windows.Forms.RadioButton
    Friend WithEvents optNative As System.Windows.Forms.RadioButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents chkS1Active As System.Windows.Forms.CheckBox
    Friend WithEvents udS1Value As System.Windows.Forms.NumericUpDown

End Class
