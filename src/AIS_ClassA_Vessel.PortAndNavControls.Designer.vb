Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSOG As System.Windows.Forms.Label
    Friend WithEvents lblCOG As System.Windows.Forms.Label
    Friend WithEvents tbSOG As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents tbIntervalMessage5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNavStatus As System.Windows.Forms.ComboBox
    Friend WithEvents chkSpecManInd As System.Windows.Forms.CheckBox
    Friend WithEvents lblNavStatus As System.Windows.Forms.Label
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents tbIntervalMessage1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbROT As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
End Class
