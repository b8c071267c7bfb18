Partial Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbS1Unit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS1Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbS4Unit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS4Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents udS4Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkS4Active As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbS3Unit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS3Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents udS3Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkS3Active As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbS2Unit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS2Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents udS2Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkS2Active As System.Windows.Forms.CheckBox
    Friend WithEvents tbS4ID As System.Windows.Forms.TextBox
    Friend WithEvents tbS3ID As System.Windows.Forms.TextBox
    Friend WithEvents tbS2ID As System.Windows.Forms.TextBox
    Friend WithEvents tbS1ID As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents timerTransducer As System.Windows.Forms.Timer
End Class
