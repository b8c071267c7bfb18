Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LoadToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DockContainer1 As TD.SandDock.DockContainer
    Friend WithEvents wndInstruments As TD.SandDock.DockableWindow
    Friend WithEvents pnlInstruments As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnSounder As System.Windows.Forms.Button
    Friend WithEvents btnAIS As System.Windows.Forms.Button
    Friend WithEvents btnGPS As System.Windows.Forms.Button
    Friend WithEvents btnWeather As System.Windows.Forms.Button
    Friend WithEvents btnHeading As System.Windows.Forms.Button
    Friend WithEvents btnRadar As System.Windows.Forms.Button
    Friend WithEvents btnVelocity As System.Windows.Forms.Button
    Friend WithEvents btnTransducer As System.Windows.Forms.Button
    Friend WithEvents btnAttitude As System.Windows.Forms.Button
    Friend WithEvents btnBAM As System.Windows.Forms.Button
End Class
