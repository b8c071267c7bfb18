Partial Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents grpNavigationData As System.Windows.Forms.GroupBox
    Friend WithEvents DegreesInputBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DegreesInputBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSOG As System.Windows.Forms.Label
    Friend WithEvents lblCOG As System.Windows.Forms.Label
    Friend WithEvents tbAltitude As System.Windows.Forms.TextBox
    Friend WithEvents tbSOG As System.Windows.Forms.TextBox
    Friend WithEvents tbCOG As System.Windows.Forms.TextBox
    Friend WithEvents grpMessage9 As System.Windows.Forms.GroupBox
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
    Friend WithEvents grpAircraftData As System.Windows.Forms.GroupBox
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblAltitudeSensor As System.Windows.Forms.Label
    Friend WithEvents cmbAltitudeSensor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents tbMMSI As System.Windows.Forms.TextBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnStart As System.Windows.Forms.Button
End Class
