Partial Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

End Class
