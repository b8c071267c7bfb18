Partial Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkMsg18Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbSafetyMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkMsg14Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg24Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg19Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents lblCallSign As System.Windows.Forms.Label
    Friend WithEvents tbCallSign As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbVendorId As System.Windows.Forms.TextBox
    Friend WithEvents cmbGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbTag As System.Windows.Forms.TextBox
    Friend WithEvents PositionUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents timerMessage18 As System.Windows.Forms.Timer
    Friend WithEvents timerMessage19 As System.Windows.Forms.Timer
    Friend WithEvents timerMessage24 As System.Windows.Forms.Timer
    Friend WithEvents timerMessage14 As System.Windows.Forms.Timer
End Class
