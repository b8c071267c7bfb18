Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wndTargets As TD.SandDock.DockableWindow
    Friend WithEvents wndControl As TD.SandDock.DockableWindow
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DockContainer4 As TD.SandDock.DockContainer
    Friend WithEvents pnlControl As System.Windows.Forms.Panel
    Friend WithEvents pnlTargets As System.Windows.Forms.Panel
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstantiateInstrumentWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadarAISTargetsWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlPanelWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TraceIOWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuWindow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuAutoHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuBar1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DockContainer2 As TD.SandDock.DockContainer
    Friend WithEvents CommunicationsSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
