Partial Class BaseHeading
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHDM As System.Windows.Forms.CheckBox
    Friend WithEvents chkHDT As System.Windows.Forms.CheckBox
    Friend WithEvents chkHDG As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents udHeading As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents udMagDev As System.Windows.Forms.NumericUpDown
    Friend WithEvents optWestDev As System.Windows.Forms.RadioButton
    Friend WithEvents optEastDev As System.Windows.Forms.RadioButton
    Friend WithEvents chkCopyFromSU As System.Windows.Forms.CheckBox
    Friend WithEvents optWestVar As System.Windows.Forms.RadioButton
    Friend WithEvents optEastVar As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents udMagVar As System.Windows.Forms.NumericUpDown
End Class
