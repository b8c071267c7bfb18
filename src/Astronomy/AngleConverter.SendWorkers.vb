' Drains two shared queues on background workers. One writes each queued label to its serial port.
' The other sends each queued label as a UDP datagram to the address and port held in a settings
' row. Both loops handle the head item and remove it only afterwards, post a trace line to the
' main form through Invoke, and report progress so the progress handlers can show a count and the
' BytesReceived total. When a run ends without error and items are still queued, the completed
' handlers start a new run.
Imports FenteNix
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.Astronomy
Partial Module AngleConverter

    ''' <summary>
    ''' Runs as a worker's DoWork handler with late-bound arguments, and e.Result is set to True
    ''' before the loop. Each pass works on the head of ConfigTarget and removes it only at the end,
    ''' so items added meanwhile are picked up by the same loop.
    ''' </summary>
    Private Sub SendSerialMessage(ByVal sender As Object, ByVal e As Object)
        Dim port As SerialPort
        Dim message As String = ""
        Dim state As PortState = Nothing
        Dim traceLine As String

        e.Result = True
        Do While ConfigTarget.Count > 0
            state = CType(ConfigTarget(0), PortState)
            message = state.Label
            port = state.Connection
            Try
                ' The write is skipped when the description starts with a particular
                ' three-character prefix from the string table and the label is under six
                ' characters. Such items are still dequeued below, but they produce no trace and
                ' no progress report.
                If Not (Left(state.Description, 3) = StringTable.Strings2.GetString(15662) And Len(message) < 6) Then
                    ' A one-second write timeout makes a stalled port throw into the Catch instead
                    ' of blocking the loop.
                    port.WriteTimeout = 1000
                    port.Write(message)
                    ' Only what has already arrived is logged, so the reply here may be partial or
                    ' empty. (Mono's ReadExisting waits for data when there is none, hence the check.)
                    traceLine = state.Description & StringTable.Strings2.GetString(46992) & If(port.BytesToRead > 0, port.ReadExisting(), "") & StringTable.Strings2.GetString(45468) & message
                    Dim mainForm As FenteNix.frmMain = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)
                    mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {traceLine, Color.Blue})
                    ' Progress reports the items still queued, including the head, which has not
                    ' yet been removed. With three items queued, the first send reports 3.
                    BytesReceived -= message.Length
                    SerialWorker.ReportProgress(ConfigTarget.Count)
                End If
            Catch ex As Exception
                ' Any failure clears the whole queue, so the items behind the failing one are
                ' dropped and the loop ends after this pass. Closing the port and logging are each
                ' wrapped, so a second failure cannot escape.
                ConfigTarget.Clear()
                Try
                    port.Close()
                Catch
                End Try
                message = ex.Message & StringTable.Strings2.GetString(15740)
                Try
                    Dim mainForm As FenteNix.frmMain = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)
                    mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {message, Color.Blue})
                Catch
                End Try
            End Try
            ' The Count check is needed because the Catch may already have emptied the list.
            If ConfigTarget.Count > 0 Then
                ConfigTarget.RemoveAt(0)
            End If
        Loop
        ' A final report of zero resets the send-buffer display once the queue is empty.
        SerialWorker.ReportProgress(0)
    End Sub

    ''' <summary>
    ''' Runs as the UDP worker's DoWork handler. The argument's Host, Address and Port are read
    ''' once, and the record is handed back as e.Result. Nothing is sent unless the record's port is
    ''' 9900 or more.
    ''' </summary>
    Private Sub SendUdpPackets(ByVal sender As Object, ByVal e As Object)
        Dim host As String, address As String
        Dim port As Integer
        Dim payload As String
        Dim queuedText As String
        Dim generalRow As FenteNix.dsSettings.dtGeneralSettingsRow
        Dim traceLine As String, portText As String
        Dim remotePort As Integer
        Dim targetAddress As IPAddress
        Dim firstOctet As Short
        Dim ttl As Integer
        Dim multicastEndPoint As IPEndPoint
        Dim multicastBytes() As Byte, unicastBytes() As Byte
        Dim unicastEndPoint As IPEndPoint

        With CType(e.Argument, MessageRecord)
            host = .Host
            address = .Address
            port = .Port
        End With

        If port >= 9900 Then
            queuedText = ""
            e.Result = e.Argument
            generalRow = CType(GeneralSettingsTable.Rows(0), FenteNix.dsSettings.dtGeneralSettingsRow)
            Do While UdpQueue.Count > 0
                queuedText = CType(UdpQueue(0), PortState).Label
                ' Each item carries its own UDP row number as its port name.
                port = CInt(CType(UdpQueue(0), PortState).Connection.PortName)
                payload = queuedText
                Try
                    If UdpSettingsTable.Rows.Count > 0 Then
                        ' The row index is the item's number minus 9900, so a port name of 9902
                        ' selects settings row 2 and is traced as row 2 below.
                        Dim udpRow As FenteNix.dsSettings.dtUDPsettingsRow = CType(UdpSettingsTable.Rows(port - 9900), FenteNix.dsSettings.dtUDPsettingsRow)
                        Dim udpSocket As New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp)
                        Try
                            ' Val reads only the leading number in the stored port text, so a
                            ' non-numeric value yields port 0.
                            remotePort = CInt(Val(udpRow.Port))
                            If MatchesPattern(udpRow.IP) Then
                                targetAddress = IPAddress.Parse(udpRow.IP)
                            Else
                                targetAddress = IPAddress.Parse(StringTable.Strings2.GetString(47004))
                                remotePort = 1100
                                ' With no valid IP, the send falls back to a fixed address on port
                                ' 1100.
                            End If
                            ' The first octet is the address text up to a separator string from
                            ' the table. It is compared below against 224 through 239, the IPv4
                            ' multicast range.
                            firstOctet = CShort(Trim(Mid(targetAddress.ToString(), 1, InStr(targetAddress.ToString(), StringTable.Strings2.GetString(7018)) - 1)))
                            ' Multicast is used only when the address is in that range and the
                            ' row's TTL is above zero. First octet 239 with TTL 1 goes here, while
                            ' 239 with TTL 0 is sent as plain unicast.
                            If firstOctet > 223 And firstOctet < 240 And CDbl(udpRow.TTL) > 0 Then
                                ' The table's header is prefixed only when the general settings
                                ' enable it and the host differs from one fixed value.
                                If CBool(generalRow.UseHeader) AndAlso host <> StringTable.Strings2.GetString(44308) Then
                                    payload = StringTable.Strings2.GetString(47026) & queuedText
                                End If
                                ' Group membership and TTL are set before Connect and SendTo; a
                                ' group is joined only on a bound socket.
                                udpSocket.Bind(New IPEndPoint(IPAddress.Any, 0))
                                udpSocket.SetSocketOption(SocketOptionLevel.IP, SocketOptionName.AddMembership, New MulticastOption(targetAddress))
                                ttl = CInt(Val(udpRow.TTL))
                                udpSocket.SetSocketOption(SocketOptionLevel.IP, SocketOptionName.MulticastTimeToLive, ttl)
                                multicastEndPoint = New IPEndPoint(targetAddress, remotePort)
                                udpSocket.Connect(multicastEndPoint)
                                multicastBytes = Encoding.ASCII.GetBytes(payload)
                                ' Byte 5, the header's last, is cleared only when the header was
                                ' added above.
                                If CBool(generalRow.UseHeader) AndAlso host <> StringTable.Strings2.GetString(44308) Then
                                    multicastBytes(5) = 0
                                End If
                                udpSocket.SendTo(multicastBytes, multicastEndPoint)
                                udpSocket.Close()
                            Else
                                ' Unicast needs no Bind or Connect, because SendTo binds an
                                ' unbound socket itself.
                                unicastBytes = Encoding.ASCII.GetBytes(payload)
                                unicastEndPoint = New IPEndPoint(targetAddress, remotePort)
                                udpSocket.SendTo(unicastBytes, unicastEndPoint)
                                udpSocket.Close()
                            End If
                        Catch ex As Exception
                            ' A send error is shown in a message box from the worker thread and
                            ' does not stop the loop. The Finally closes the socket whatever
                            ' happened.
                            MessageBox.Show(ex.Message)
                        Finally
                            udpSocket.Close()
                        End Try
                    End If
                Catch ex As SocketException
                    queuedText = ex.Message & StringTable.Strings2.GetString(15740)
                End Try
                ' The trace names the record's address and the row number, then the payload as
                ' sent, including any header.
                If port >= 9900 Then
                    portText = StringTable.Strings2.GetString(7024) & (port - 9900).ToString()
                    traceLine = address & StringTable.Strings2.GetString(46992) & portText & StringTable.Strings2.GetString(45468) & payload
                    Dim mainForm As FenteNix.frmMain = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)
                    mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {traceLine, Color.Blue})
                End If
                Try
                    ' Each item handled also asks the serial worker to cancel. If that throws, a
                    ' message is shown and the loop goes on.
                    SerialWorker.CancelAsync()
                Catch ex As Exception
                    MessageBox.Show(StringTable.Strings2.GetString(47042), StringTable.Strings2.GetString(47138))
                End Try
                ' Removing the head only after sending lets items queued during the send be
                ' handled in this run.
                If UdpQueue.Count > 0 Then
                    UdpQueue.RemoveAt(0)
                End If
            Loop
        End If
        ' Reported even when the port is below 9900, so the display is reset in both cases.
        UdpWorker.ReportProgress(0)
    End Sub

    ''' <summary>
    ''' Progress handler that shows the reported number on the main form's status field, along with
    ''' the current BytesReceived total. For the serial worker that number is a queue count, not a
    ''' percentage.
    ''' </summary>
    Private Sub TraceRemainingBytes(ByVal sender As Object, ByVal e As Object)
        Dim percent As Integer
        percent = e.ProgressPercentage
        FenteNix.My.Forms.frmMain.StatusSendBuffer.Text = CStr(percent)
        FenteNix.My.Forms.frmMain.StatusBytes.Text = CStr(BytesReceived)
    End Sub

    ''' <summary>
    ''' Does the same as the handler above.
    ''' </summary>
    Private Sub TraceStatusCode(ByVal sender As Object, ByVal e As Object)
        Dim percent As Integer
        percent = e.ProgressPercentage
        FenteNix.My.Forms.frmMain.StatusSendBuffer.Text = CStr(percent)
        FenteNix.My.Forms.frmMain.StatusBytes.Text = CStr(BytesReceived)
    End Sub

    ''' <summary>
    ''' A message queued while a run was ending found the worker still busy and was left in the
    ''' queue; a new run sends it.
    ''' </summary>
    Private Sub SendLeftSerialMessages(ByVal sender As Object, ByVal e As Object)
        ' An error ends the chain, leaving items queued until the worker is started again.
        If e.Error Is Nothing AndAlso ConfigTarget.Count > 0 Then SerialWorker.RunWorkerAsync()
    End Sub

    ''' <summary>The same for UDP: the new run gets the ended run's record, its result.</summary>
    Private Sub SendLeftUdpPackets(ByVal sender As Object, ByVal e As Object)
        If e.Error Is Nothing AndAlso UdpQueue.Count > 0 Then UdpWorker.RunWorkerAsync(e.Result)
    End Sub

    ''' <summary>
    ''' CancelAsync throws when a worker was not set to support cancellation. Each call is wrapped
    ''' on its own, so a failure on the serial worker does not skip the UDP worker.
    ''' </summary>
    Public Sub CloseConnections()
        Try
            SerialWorker.CancelAsync()
        Catch ex As Exception
            MessageBox.Show(StringTable.Strings2.GetString(47180), StringTable.Strings2.GetString(47138))
        End Try
        Try
            UdpWorker.CancelAsync()
        Catch ex As Exception
            MessageBox.Show(StringTable.Strings2.GetString(47042), StringTable.Strings2.GetString(47138))
        End Try
    End Sub

    ''' <summary>
    ''' Encodes the input as ASCII and writes each byte as eight binary digits followed by the
    ''' separator. "A" gives 01000001 and a trailing space. Characters outside ASCII become '?',
    ''' written as 00111111, and an empty input returns an empty string.
    ''' </summary>
    Public Function BytesToHexString(ByVal strInput As Object, Optional ByVal Seperator As String = " ") As String
        Dim sb As StringBuilder, bytes() As Byte, i As Integer, value As Byte

        sb = New StringBuilder
        bytes = Encoding.ASCII.GetBytes(strInput)
        For i = 0 To bytes.Length - 1
            value = bytes(i)
            sb.Append(Convert.ToString(value, 2).PadLeft(8, "0"c) & Seperator)
        Next
        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Builds a string of each character's hexadecimal code in order, with no padding or
    ''' separators, consuming the late-bound input one character at a time. "AB" gives 4142 and a
    ''' tab gives 9. An empty input returns an empty string.
    ''' </summary>
    Public Function ReverseString(ByVal text As Object) As Object
        Dim hexCode As String, result As String

        result = ""
        Do While text.Length > 0
            hexCode = Hex(Asc(CChar(text.Substring(0, 1))))
            text = text.Substring(1, text.Length - 1)
            result = result & hexCode
        Loop
        Return result
    End Function

    ''' <summary>
    ''' Tests the text against a regular expression from the string table, searching from the start.
    ''' Empty text returns False without running the regex, and so does Nothing, because it compares
    ''' equal to an empty string in Visual Basic.
    ''' </summary>
    Public Function MatchesPattern(ByVal text As Object) As Boolean
        Dim result As Boolean
        Dim pattern As String
        Dim matcher As Regex

        result = False
        pattern = StringTable.Strings2.GetString(47282)
        matcher = New Regex(pattern)
        If text = "" Then
            result = False
        Else
            result = matcher.IsMatch(text, 0)
        End If
        Return result
    End Function

End Module
End Namespace
