' Declares the main form's controls as WithEvents fields, so any method of this partial class can
' bind to their events with a Handles clause; the dockable trace window and its rich text box are
' Public, the rest Friend.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnCustom As System.Windows.Forms.Button
    Friend WithEvents SandDockManager3 As TD.SandDock.SandDockManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CopySettingsFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreSettingsFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator

    Public WithEvents wndTraceIO As TD.SandDock.DockableWindow
    Public WithEvents rtbTrace As System.Windows.Forms.RichTextBox
End Class
