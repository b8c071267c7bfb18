Partial Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents tbIntervalMessage19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents chkBandFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDscFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnitFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg22Flag As System.Windows.Forms.CheckBox
    Friend WithEvents DteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssignedModeFlag As System.Windows.Forms.CheckBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents tbIntervalMessage18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbIntervalMessage24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbIntervalMessage14 As System.Windows.Forms.NumericUpDown
End Class
