Partial Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents udWaterSpeedTrans As System.Windows.Forms.NumericUpDown
    Friend WithEvents udWaterSpeedLong As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnResetTrip As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents udSternSpeedWater As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSternSpeedGround As System.Windows.Forms.NumericUpDown
    Friend WithEvents udTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents udTrip As System.Windows.Forms.NumericUpDown
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmbWaterspeedValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbSternSpeedWaterValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbSternSpeedGroundValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbGroundSpeedValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents grpLinkToHeading As System.Windows.Forms.GroupBox

End Class
