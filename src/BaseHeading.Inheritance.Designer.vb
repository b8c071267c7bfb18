Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

End Class
