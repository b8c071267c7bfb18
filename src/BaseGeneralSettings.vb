Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

#End Region

End Class
