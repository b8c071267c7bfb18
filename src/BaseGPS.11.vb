Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Public Course As Single

    ''' <summary>
    ''' Members start at 1, so an altState variable that is never assigned holds 0, which matches
    ''' none of them.
    ''' </summary>
    Public Enum altState As Integer
        Climb = 1
        Level = 2
        Decent = 3
    End Enum

    ''' <summary>
    ''' Assigning a ParsedRecord copies all 28 fields, and each field stays Nothing until it is set.
    ''' </summary>
    Private Structure ParsedRecord
        Public Text01 As String
        Public Text02 As String
        Public Text03 As String
        Public Text04 As String
        Public Text05 As String
        Public Text06 As String
        Public Text07 As String
        Public Text08 As String
        Public Text09 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
        Public Text17 As String
        Public Text18 As String
        Public Text19 As String
        Public Text20 As String
        Public Text21 As String
        Public Text22 As String
        Public Text23 As String
        Public Text24 As String
        Public Text25 As String
        Public Text26 As String
        Public Text27 As String
        Public Text28 As String
    End Structure

End Class
