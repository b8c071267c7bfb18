Partial Class AIS_Base_Station
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents DegreesInputBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DegreesInputBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpMessage5 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpUTC As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpShipData As System.Windows.Forms.GroupBox
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblPositionDevice As System.Windows.Forms.Label
    Friend WithEvents cmbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents tbMMSI As System.Windows.Forms.TextBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
End Class
