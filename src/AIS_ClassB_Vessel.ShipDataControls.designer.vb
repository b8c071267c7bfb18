Partial Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents grpMessageData As System.Windows.Forms.GroupBox
    Friend WithEvents grpNavigationData As System.Windows.Forms.GroupBox
    Friend WithEvents DegreesInputBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DegreesInputBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblHDG As System.Windows.Forms.Label
    Friend WithEvents tbHDG As System.Windows.Forms.TextBox
    Friend WithEvents lblSOG As System.Windows.Forms.Label
    Friend WithEvents lblCOG As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tbSOG As System.Windows.Forms.TextBox
    Friend WithEvents tbCOG As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpMessage5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkOwnShip As System.Windows.Forms.CheckBox
    Friend WithEvents grpShipData As System.Windows.Forms.GroupBox
    Friend WithEvents chkRAIM As System.Windows.Forms.CheckBox
    Friend WithEvents pnlDimensions As System.Windows.Forms.Panel
    Friend WithEvents lblDimD As System.Windows.Forms.Label
    Friend WithEvents lblDimC As System.Windows.Forms.Label
    Friend WithEvents lblDimB As System.Windows.Forms.Label
    Friend WithEvents lblDimA As System.Windows.Forms.Label
    Friend WithEvents tbDimC As System.Windows.Forms.TextBox
    Friend WithEvents tbDimA As System.Windows.Forms.TextBox
    Friend WithEvents tbDimD As System.Windows.Forms.TextBox
    Friend WithEvents tbDimB As System.Windows.Forms.TextBox
    Friend WithEvents lblPositionAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblPositionDevice As System.Windows.Forms.Label
    Friend WithEvents cmbPositionDevice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPositionAccuracy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTypeOfCargo As System.Windows.Forms.Label
    Friend WithEvents lblTypeOfShip As System.Windows.Forms.Label
    Friend WithEvents cmbTypeOfCargo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTypeOfShip As System.Windows.Forms.ComboBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMMSI As System.Windows.Forms.Label
    Friend WithEvents tbMMSI As System.Windows.Forms.TextBox
End Class
