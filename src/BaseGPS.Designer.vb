Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbAltitude As System.Windows.Forms.TextBox
    Friend WithEvents tbVelocity As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents udUTCOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEW As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbVdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbHdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbPdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents optFix1 As System.Windows.Forms.RadioButton
    Friend WithEvents optFix0 As System.Windows.Forms.RadioButton
    Friend WithEvents chkGPS As System.Windows.Forms.CheckedListBox
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
End Class
