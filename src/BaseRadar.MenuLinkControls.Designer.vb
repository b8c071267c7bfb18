Partial Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents cmbCourse As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBearing As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents udSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents udDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents udUTCOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbStrP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents cmbGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents grpOwnVessel As System.Windows.Forms.GroupBox
    Friend WithEvents OwnVesselDegreesInputBox2 As DegreesInputBox
    Friend WithEvents OwnVesselDegreesInputBox1 As DegreesInputBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
