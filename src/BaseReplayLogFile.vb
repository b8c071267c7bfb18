''' <summary>
''' The replay-log document tab that the main window opens after closing all instruments
''' (frmMain.PrintingAndLogging.vb ConfirmClose). The sources hold nothing of its content: only the tab.
''' </summary>
Public Class BaseReplayLogFile
    Inherits TD.SandDock.UserTabbedDocument
End Class
