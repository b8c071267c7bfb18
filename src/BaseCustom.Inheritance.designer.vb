Partial Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

End Class
