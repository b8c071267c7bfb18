' Gives the tabbed-document BaseCommSettings class a dsSettings field.
Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' WithEvents lets Handles clauses catch events from whichever instance is assigned.
    ''' </summary>
    Friend WithEvents DsSettings1 As dsSettings

End Class
