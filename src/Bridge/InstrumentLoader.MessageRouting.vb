' Builds outgoing text messages and sends them to either a serial port queue or a UDP endpoint,
' unicast or multicast, chosen by port index. Values at or above 9900 select a UDP settings row.
' RouteMessage shapes the text in a fixed order using the general settings row: checksum, then a
' length-dependent suffix, then the command prefix, then the terminator. While LockAcquired is
' false, RouteMessage also counts each call against MaxRetries. TryAcquireLock is the only code
' here that sets LockAcquired, so until it succeeds, each routed message brings
' OnRetryLimitReached closer. Smaller helpers find array indexes, convert Unix seconds and compute
' an XOR checksum over a sentence.
Imports FenteNix
Imports ColumnNameResources
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Net

Namespace Global.Bridge
Partial Module InstrumentLoader

    ''' <summary>
    ''' Set only by TryAcquireLock and never cleared in this module. RouteMessage reads it to decide
    ''' whether a call counts toward MaxRetries.
    ''' </summary>
    Dim LockAcquired As Boolean

    ''' <summary>
    ''' Returns True only when two checks pass. First, the lookup on the object chain must return
    ''' something; the Finally call on the same chain runs even if that lookup throws. Second,
    ''' BwKoBvCkQEO2WIIZLeBF must accept three values read under one key string. Only then is
    ''' LockAcquired set.
    ''' </summary>
    Function TryAcquireLock() As Boolean
        Dim bIsTrialVersion_ As Boolean = False

        Try
            If h1FFW8CkNlCWJxfplLj2(GPY5lYCkxab0kLJerTmW(nxli0uCk8wG8bw3s6L6F(CMoFEZCk5eoBNqifi6mm())), StringLookup.YJfvhDNjWf(41858)) IsNot Nothing Then
                bIsTrialVersion_ = True
            End If
        Finally
            yefuFmCkj9FMaehAXIes(GPY5lYCkxab0kLJerTmW(nxli0uCk8wG8bw3s6L6F(CMoFEZCk5eoBNqifi6mm())))
        End Try

        If bIsTrialVersion_ = False Then Return False

        Dim storedValue As Object = jhOWrcCq587TsCVaWqWt(OOgwBpCkAHP95AINFIpb(nxli0uCk8wG8bw3s6L6F(CMoFEZCk5eoBNqifi6mm()), StringLookup.YJfvhDNjWf(41918), StringLookup.YJfvhDNjWf(42014), Nothing))
        Dim firstExpected As String = CStr(jhOWrcCq587TsCVaWqWt(OOgwBpCkAHP95AINFIpb(nxli0uCk8wG8bw3s6L6F(CMoFEZCk5eoBNqifi6mm()), StringLookup.YJfvhDNjWf(41918), StringLookup.YJfvhDNjWf(42040), Nothing)))
        Dim secondExpected As String = CStr(jhOWrcCq587TsCVaWqWt(OOgwBpCkAHP95AINFIpb(nxli0uCk8wG8bw3s6L6F(CMoFEZCk5eoBNqifi6mm()), StringLookup.YJfvhDNjWf(41918), StringLookup.YJfvhDNjWf(42070), Nothing)))

        If Not BwKoBvCkQEO2WIIZLeBF(storedValue, firstExpected, secondExpected) Then Return False

        LockAcquired = True
        Return True
    End Function

    ''' <summary>
    ''' Finds index of a specific text in CommandNames array.
    ''' </summary>
    ''' <param name="value">text to search for.</param>
    ''' <returns>index of specified text in an array or 0 if not found.</returns>
    Public Function FindEntryIndex(value As Object) As Int32
        FindEntryIndex = 0
        ' Elements are compared with VB's late-bound = on Object, so the match depends on runtime
        ' types. Exit For makes the first matching index win when there are duplicates.
        For index As Integer = 0 To CType(CommandNames, Array).Length - 1
            If CType(CommandNames, Object())(index) = value Then
                FindEntryIndex = index
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Finds index of a specific text in CandidateTable array.
    ''' </summary>
    ''' <param name="value">text to search for.</param>
    ''' <returns>index of specified text in an array or 0 if not found.</returns>
    Public Function FindCandidateIndex(value As Object) As Int32
        FindCandidateIndex = 0
        ' Same first-match search as FindEntryIndex, run over CandidateTable instead of
        ' CommandNames.
        For index As Integer = 0 To CType(CandidateTable, Array).Length - 1
            If CType(CandidateTable, Object())(index) = value Then
                FindCandidateIndex = index
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Sends a message to the serial port or UDP endpoint selected by the port index.
    ''' </summary>
    ''' <param name="target">Target stored with the queued message and written to the log.</param>
    ''' <param name="header">Header that may be prepended to the message.</param>
    ''' <param name="portIndex">Serial port index, or 9900 plus the UDP settings row index.</param>
    ''' <param name="message">The message text.</param>
    ''' <param name="appendChecksum">Appends a checksum to the message.</param>
    Public Sub RouteMessage(target As Object, header As Object, portIndex As Integer, message As Object, appendChecksum As Boolean)
        Dim settingsRow As dsSettings.dtGeneralSettingsRow
        Dim packetText As String
        Dim logLine As String
        Dim udpLabel As String
        Dim targetPort As Integer
        Dim targetIP As IPAddress
        Dim firstOctet As Short
        Dim mcastTtl As Integer
        Dim multicastEndPoint As IPEndPoint
        Dim multicastBuffer() As Byte
        Dim buffer() As Byte
        Dim remoteEPreal As IPEndPoint
        Dim serialPort As SerialPort
        Dim context As ConnectionContext

        ' The checksum is computed after the separator is appended, so the separator is part of
        ' the checksummed text.
        If appendChecksum Then
            message = message & StringLookup.YJfvhDNjWf(43826)
            message = message & GetChecksum(message)
        End If

        settingsRow = CType(GetRowAt(GetRows(GeneralSettings), 0), dsSettings.dtGeneralSettingsRow)

        Try
            ' Runs after the checksum step. A message of 81 or more characters gets a suffix
            ' appended; nothing is cut off. If reading the setting throws, the setting is stored
            ' as False so later calls skip this test.
            If IsChecked(GetLimitLengthValue(settingsRow)) Then
                If Len(message) > 80 Then
                    message = message & StringLookup.YJfvhDNjWf(43832)
                End If
            End If
        Catch ex As Exception
            SetLimitLengthValue(settingsRow, BoolValue(False))
        End Try

        ' Any error while adding the prefix is swallowed, and the message goes out without a
        ' prefix.
        If header <> StringLookup.YJfvhDNjWf(41774) Then
            Try
                If IsChecked(GetAddPrefixValue(settingsRow)) Then
                    message = jhOWrcCq587TsCVaWqWt(GetCommandPrefix(header)) & message
                End If
            Catch ex As Exception
            End Try
        End If

        ' The terminator is appended last, after the prefix, so it is never covered by the
        ' checksum.
        message = message & StringLookup.YJfvhDNjWf(18580)

        ' Each call made while LockAcquired is false adds one to RetryCount, which is never reset
        ' here. With MaxRetries at 5, the sixth such call triggers OnRetryLimitReached and nothing
        ' is sent.
        If Not LockAcquired Then
            RetryCount += 1
            If RetryCount > MaxRetries Then
                OnRetryLimitReached()
                Exit Sub
            End If
        End If

        ' This snapshot is the text the UDP branch encodes and the log line records.
        packetText = CStr(message)

        If portIndex < 9900 Then
            ' The late-bound member read on the list item is negated. When the result is True,
            ' TryOpenPort is tried, and if it fails the message is dropped.
            If ToBoolean(NegateObject(GetLateBoundMember(GetListItem(OpenPorts, portIndex), Nothing, StringLookup.YJfvhDNjWf(16250), New Object() {}, Nothing, Nothing, Nothing))) Then
                If TryOpenPort(portIndex, target) = False Then
                    Exit Sub
                End If
            End If

            serialPort = CType(GetListItem(OpenPorts, portIndex), SerialPort)
            ReleaseResource(serialPort)

            ' The serial branch does not write here. It queues a ConnectionContext in PortList
            ' holding the port, the message text in PortName and the target in Payload. BytesSent
            ' grows by the message's character count, not its encoded byte count.
            context = New ConnectionContext
            context.Port = serialPort
            context.PortName = CStr(message)
            context.Payload = CStr(target)
            AddToList(PortList, context)

            BytesSent += Len(message)

            ' The worker is started only when idle, and errors while updating the labels or
            ' starting the worker are ignored.
            If Not IsWorkerBusy(GetWorker()) Then
                Try
                    SetReportsProgress(GetWorker(), True)
                    SetText(GetStatusLabel(GetMainForm(GetMyForms())), StringLookup.YJfvhDNjWf(43922))
                    SetText(GetInfoLabel(GetMainForm(GetMyForms())), StringLookup.YJfvhDNjWf(43998))
                    StartWorker(GetWorker())
                Catch ex As Exception
                End Try
            End If
        Else
            Try
                If GetRowCount(GetRows(InfoText)) > 0 Then
                    ' The row index is portIndex minus 9900, so 9902 reads the third UDP settings
                    ' row. Nothing is sent when the table has no rows.
                    Dim udpSettingsRow As dsSettings.dtUDPsettingsRow = CType(GetRowAt(GetRows(InfoText), portIndex - 9900), dsSettings.dtUDPsettingsRow)

                    Dim udpSocket As New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp)
                    Try

                        targetPort = CInt(ParseNumber(GetUdpPortValue(udpSettingsRow)))

                        ' On an invalid address, the fallback address and port 1100 are used, and
                        ' portIndex is reset to 9900 so the log label reports row 0.
                        If IsValidFormat(GetUdpIpValue(udpSettingsRow)) Then
                            targetIP = CType(ParseIpAddress(GetUdpIpValue(udpSettingsRow)), IPAddress)
                        Else
                            targetIP = CType(ParseIpAddress(StringLookup.YJfvhDNjWf(43884)), IPAddress)
                            targetPort = 1100
                            portIndex = 9900
                        End If

                        ' The first octet is the trimmed text before the first occurrence of the
                        ' lookup separator in the address text.
                        firstOctet = TextToShort(TrimText(MidText(IpAddressToText(targetIP), 1, FindTextPosition(IpAddressToText(targetIP), StringLookup.YJfvhDNjWf(7018), CompareMethod.Binary) - 1)))

                        ' Octets 224 to 239 form the IPv4 multicast range; a TTL above zero is
                        ' also required, otherwise the datagram goes unicast. Because And does not
                        ' short-circuit, the TTL is read for unicast addresses too.
                        If firstOctet > 223 And firstOctet < 240 And ToDoubleValue(GetUdpTtlValue(udpSettingsRow)) > 0 Then
                            If IsChecked(GetUseHeaderValue(settingsRow)) Then
                                If header <> StringLookup.YJfvhDNjWf(41774) Then
                                    packetText = CStr(StringLookup.YJfvhDNjWf(43906) & message)
                                End If
                            End If

                            Dim ttlValue As Object = GetUdpTtlValue(udpSettingsRow)
                            ' A group is joined only on a bound socket.
                            udpSocket.Bind(New IPEndPoint(IPAddress.Any, 0))
                            ' The group is joined and the TTL set before connecting and sending.
                            SetSocketOptionObject(udpSocket, SocketOptionLevel.IP, SocketOptionName.AddMembership, New MulticastOption(targetIP))
                            mcastTtl = CInt(ParseNumber(ttlValue))
                            SetSocketOptionInteger(udpSocket, SocketOptionLevel.IP, SocketOptionName.MulticastTimeToLive, mcastTtl)

                            multicastEndPoint = New IPEndPoint(targetIP, targetPort)
                            ConnectSocket(udpSocket, multicastEndPoint)

                            multicastBuffer = CType(GetEncodedBytes(GetTextEncoding(), packetText), Byte())
                            If IsChecked(GetUseHeaderValue(settingsRow)) AndAlso header <> StringLookup.YJfvhDNjWf(41774) Then
                                ' This overwrites the sixth byte, the prefix's last, only when the
                                ' prefix was added above.
                                multicastBuffer(5) = 0
                            End If
                            Dim packetLength As Integer = multicastBuffer.Length

                            SendDatagram(udpSocket, multicastBuffer, multicastEndPoint)
                            CloseSocket(udpSocket)
                        Else
                            buffer = CType(GetEncodedBytes(GetTextEncoding(), packetText), Byte())
                            remoteEPreal = New IPEndPoint(targetIP, targetPort)
                            SendDatagram(udpSocket, buffer, remoteEPreal)
                            CloseSocket(udpSocket)
                        End If

                    Catch sendError As Exception
                        ' Any error inside the send is shown in a message box. The outer handler
                        ' therefore sees only socket errors raised while reading rows or creating
                        ' the socket.
                        ShowMessageBox(GetExceptionMessage(sendError))
                    Finally
                        udpSocket.Close()
                    End Try
                End If

            Catch socketError As SocketException
                ' This rewrites message, but the log line below is built from packetText, which
                ' keeps the earlier text.
                message = GetSocketErrorMessage(socketError) & StringLookup.YJfvhDNjWf(18580)
            End Try
        End If

        ' Only the UDP branch is logged. For example, portIndex 9903 gives a label ending in 3,
        ' placed between the target text and packetText.
        If portIndex >= 9900 Then
            udpLabel = StringLookup.YJfvhDNjWf(7024) & (portIndex - 9900).ToString()
            logLine = CStr(target) & StringLookup.YJfvhDNjWf(44016) & udpLabel & StringLookup.YJfvhDNjWf(42920) & packetText

            Dim mainForm As frmMain = CType(GetFormByName(GetOpenForms(GetMyApplication()), StringLookup.YJfvhDNjWf(42928)), frmMain)
            ' The line and the trace color are passed to frmMain.WriteToTrace through
            ' InvokeOnForm.
            InvokeOnForm(mainForm, New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {logLine, GetTraceColor()})
        End If
    End Sub

    ''' <summary>
    ''' The result has DateTimeKind.Unspecified. For example, 86400 gives exactly one day after the
    ''' epoch.
    ''' </summary>
    Function FromUnixSeconds(seconds As Int64) As DateTime 'From UnixEpoch
        Return New DateTime(1970, 1, 1, 0, 0, 0).AddSeconds(seconds)
    End Function

    Function ToUnixSeconds(value As DateTime) As Int64
        ' CLng rounds halves to even, so any fraction left after TruncateTowardZero would be
        ' rounded that way.
        Return CLng(TruncateTowardZero(value.Subtract(New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds))
    End Function

    Function ComputeNmeaChecksum(e As Object) As String
        Dim currentChar As Char
        Dim checksum As Int32
        Dim text As String
        Dim index As Int32

        text = CStr(e)
        index = 0

        While index < Len(text)
            currentChar = text.Chars(index)

            ' '!' and '$' are skipped wherever they appear, not only at the start.
            If currentChar = "!"c Then
                index = index + 1
                GoTo NextChar
            End If
            If currentChar = "$"c Then
                index = index + 1
                GoTo NextChar
            End If
            ' Stops at '*', so a checksum field that follows it is excluded from the sum.
            If currentChar = "*"c Then
                Exit While
            End If

            ' Equivalent to XOR, since 0 Xor x is x. For example, "$AB*12" gives 65 Xor 66 = 3.
            If checksum = 0 Then
                checksum = Asc(currentChar)
            Else
                checksum = checksum Xor Asc(currentChar)
            End If

            index = index + 1
NextChar:
        End While

        ' Formatted with the lookup format string. Empty text, or text made only of skipped
        ' characters, gives 0.
        Return checksum.ToString(StringLookup.YJfvhDNjWf(44028))
    End Function

End Module
End Namespace
