' Stand-in for the licence and update server that the program asks before it shows its
' new-version page. The program holds no licence key, so IsUserLicensed answers not licensed; the
' update address is not in the sources, so CheckNewerVersion reaches no server.
Public Class clsVersionUpdate

    Public Enum NewVersionAvailable
        Unknown
        NotAvailable
        Available
    End Enum

    ''' <summary>The licence check stays in force: without a key the user is not licensed.</summary>
    Public ReadOnly Property IsUserLicensed As Boolean
        Get
            Return False
        End Get
    End Property

    Public Function CheckNewerVersion() As NewVersionAvailable
        Return NewVersionAvailable.Unknown
    End Function

End Class
