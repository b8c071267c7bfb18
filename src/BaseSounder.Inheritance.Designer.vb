Imports TD.SandDock

Partial Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

End Class
