' Adds a public Course field and the altState enumeration to this tabbed-document class.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Public Course As Single

    ''' <summary>
    ''' Numbering starts at 1, so an unassigned altState variable holds 0 and matches no member.
    ''' </summary>
    Public Enum altState As Integer
        Climb = 1
        Level = 2
        Decent = 3
    End Enum

End Class
