Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkMWV As System.Windows.Forms.CheckBox
    Friend WithEvents chkMWD As System.Windows.Forms.CheckBox
    Friend WithEvents chkMTW As System.Windows.Forms.CheckBox
    Friend WithEvents chkVWT As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblWindSpeedVar As System.Windows.Forms.Label
    Friend WithEvents lblWindAngleShift As System.Windows.Forms.Label
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents grpLinkToHeading As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAvailableHeading As System.Windows.Forms.ComboBox
    Friend WithEvents chkDynamic As System.Windows.Forms.CheckBox
    Friend WithEvents timerWeather As System.Windows.Forms.Timer
End Class
