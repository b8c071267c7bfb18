Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents tbDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents udWindSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents udRandomVar As System.Windows.Forms.NumericUpDown
    Friend WithEvents optKM As System.Windows.Forms.RadioButton
    Friend WithEvents optMeters As System.Windows.Forms.RadioButton
    Friend WithEvents optKnots As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents udWindAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents udWaterTemperature As System.Windows.Forms.NumericUpDown
    Friend WithEvents udRandomWindShift As System.Windows.Forms.NumericUpDown
    Friend WithEvents optWindAngleTrue As System.Windows.Forms.RadioButton
    Friend WithEvents optWindAngleRelative As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCelsius As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optII As System.Windows.Forms.RadioButton
    Friend WithEvents optWI As System.Windows.Forms.RadioButton
    Friend WithEvents chkVWR As System.Windows.Forms.CheckBox

End Class
