Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Play drop-down and send log "

    ''' <summary>
    ''' Fills the Play drop-down as it opens: the ports a text document can be played to, then the
    ''' stop item. OnPlayFileItemClicked hands the chosen item's text to clsPlayFile as its port.
    ''' </summary>
    Private Sub ListPlayPorts(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayToolStripButton.DropDownOpening
        PlayToolStripButton.DropDownItems.Clear()
        For Each portName As String In GetPortNames()
            PlayToolStripButton.DropDownItems.Add(portName)
        Next
        PlayToolStripButton.DropDownItems.Add(StringTable.Strings2.GetString(47528))
    End Sub

    ''' <summary>
    ''' The port names in the order of the send routine's port numbers: the serial ports (0, 1 ...),
    ''' then the UDP settings rows (9900, 9901 ...) under their names.
    ''' </summary>
    Private Function GetPortNames() As List(Of String)
        Dim names As New List(Of String)
        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            names.Add(port.PortName)
        Next
        For Each udpRow As dsSettings.dtUDPsettingsRow In CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows
            names.Add(udpRow.Name)
        Next
        Return names
    End Function

    ''' <summary>
    ''' The send routine's log step (AngleConverter.ApplyPortSettings, for each line it sends): while
    ''' the log button is down, the line goes to the log file of the general settings with its owner
    ''' and its port's name (WriteLogEntry).
    ''' </summary>
    Friend Sub LogSentLine(ByVal sentence As String, ByVal owner As String, ByVal portIndex As Integer)
        If Not LogFileToolStripButton.Checked Then Return
        Dim names As List(Of String) = GetPortNames()
        Dim n As Integer = portIndex
        If portIndex >= 9900 Then n = Astronomy.AngleConverter.PendingPorts.Count + portIndex - 9900
        If n < names.Count Then
            WriteLogEntry(sentence, owner, names(n))
        Else
            WriteLogEntry(sentence, owner, CStr(portIndex))
        End If
    End Sub

#End Region

End Class
