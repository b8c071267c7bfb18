' Stand-in for the program's own hidden string table, whose data is not in the sources.
' It decodes nothing: each id gives the token "~id~", so a name made through an id and looked
' up through the same id meets itself.
Namespace StringTable
    Friend NotInheritable Class Strings2
        Friend Shared Function GetString(id As Integer) As String
            Return "~" & id & "~"
        End Function

        ''' <summary>
        ''' The language library of another version (frmMain's g_LanguageLibrary) looks captions up
        ''' by key; a key reads as its token too.
        ''' </summary>
        Friend Function GetString(key As String) As String
            Return "~" & key & "~"
        End Function
    End Class
End Namespace
