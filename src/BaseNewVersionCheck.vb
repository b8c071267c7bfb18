''' <summary>
''' The new-version document tab (frmMain.PrintingAndLogging.vb CheckForNewVersion), opened only for a licensed user.
''' The sources hold nothing of its content: only the tab.
''' </summary>
Public Class BaseNewVersionCheck
    Inherits TD.SandDock.UserTabbedDocument
End Class
