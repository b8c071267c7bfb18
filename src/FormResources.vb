''' <summary>
''' The default names the instruments palette offers in frmOpenInstrument. An instrument's tab name
''' starts with the short name of its kind: the tree (ProcessSelectedTarget), Delete (ParseSentence)
''' and Start all / Stop all pick the kind from it, through these same ids. A default name that is
''' kept gets the first free number (GetNewInstrumentName).
''' </summary>
Friend NotInheritable Class FormResources
    Friend Shared ReadOnly GGADefaultName As String = StringTable.Strings2.GetString(8330)
    Friend Shared ReadOnly NMEAHDTDefaultName As String = StringTable.Strings2.GetString(12956)
    Friend Shared ReadOnly NMEAMWVDefaultName As String = StringTable.Strings2.GetString(44070)
    Friend Shared ReadOnly NMEADPTDefaultName As String = StringTable.Strings2.GetString(44080)
    Friend Shared ReadOnly NMEADBTDefaultName As String = StringTable.Strings2.GetString(44090)
    Friend Shared ReadOnly NMEAVHWDefaultName As String = StringTable.Strings2.GetString(44100)
    Friend Shared ReadOnly MTWDefaultName As String = StringTable.Strings2.GetString(44110)
End Class
