Partial Class BaseSounder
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
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDBS As System.Windows.Forms.CheckBox
    Friend WithEvents chkDBK As System.Windows.Forms.CheckBox
    Friend WithEvents chkDPT As System.Windows.Forms.CheckBox
    Friend WithEvents chkDBT As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optII As System.Windows.Forms.RadioButton
    Friend WithEvents optNative As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents udRandomVar As System.Windows.Forms.NumericUpDown
    Friend WithEvents optFathoms As System.Windows.Forms.RadioButton
    Friend WithEvents optMeters As System.Windows.Forms.RadioButton
    Friend WithEvents optFeet As System.Windows.Forms.RadioButton
    Friend WithEvents udDepth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optToKeel As System.Windows.Forms.RadioButton
    Friend WithEvents optToWaterline As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCelsius As System.Windows.Forms.Label
    Friend WithEvents udOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
