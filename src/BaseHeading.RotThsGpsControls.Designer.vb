Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optII As System.Windows.Forms.RadioButton
    Friend WithEvents optNative As System.Windows.Forms.RadioButton
    Friend WithEvents chkDynamic As System.Windows.Forms.CheckBox
    Friend WithEvents cmbAvailableGPS As System.Windows.Forms.ComboBox
    Friend WithEvents lblCopyCourse As System.Windows.Forms.Label
    Friend WithEvents chkROT As System.Windows.Forms.CheckBox
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents udHeadingMagnetic As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpBoxROT As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents udROT As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTHSmode As System.Windows.Forms.Label
    Friend WithEvents cmbTHSmode As System.Windows.Forms.ComboBox
    Friend WithEvents chkTHS As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCopyCourseMagnetic As System.Windows.Forms.Label
    Friend WithEvents cmbAvailableGPSMagnetic As System.Windows.Forms.ComboBox
    Friend WithEvents chkDynamicMagnetic As System.Windows.Forms.CheckBox
End Class
