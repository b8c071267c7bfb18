' Builds outgoing command lines and hands them to background senders, with sending gated by a
' registry check. TryInitialize reads three registry values and passes them to IsPortMatch.
' Success sets _isInitialized; until then, ApplyPortSettings counts each call in _retryAttempts
' and stops once the count passes TimeoutMs. ApplyPortSettings adds a checksum, a length marker, a
' host prefix and CRLF to the payload, logs it, and queues a PortState for SerialWorker or
' UdpWorker, starting that worker only when it is idle. Helpers cover index lookups, Unix time
' conversion and XOR checksums.
Imports FenteNix
Imports System.IO.Ports

Namespace Global.Astronomy
Partial Friend Module AngleConverter

    Friend Entries

    ''' <summary>
    ''' A match needs a command of at least 8 characters that starts with "$D". The first 8
    ''' characters of the command and of portId go to BuildKey, and the result is compared as text
    ''' with expected; anything else returns False.
    ''' </summary>
    Public Function IsPortMatch(ByVal portId, ByVal command, ByVal expected) As Boolean
        Dim key As String

        If Len(command) > 7 And Mid(command, 1, 2) = "$D" Then
            key = BuildKey(Mid(command, 1, 8), Mid(portId, 1, 8))
            If CStr(expected) = key Then
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function

    Public Function TryInitialize() As Boolean
        Dim found As Boolean = False

        Try
            ' Only the existence of the subkey is tested here, and the Finally closes the
            ' CurrentUser root even if the lookup throws.
            If FenteNix.My.Computer.Registry.CurrentUser.OpenSubKey("REGISTRY_SUBKEY") IsNot Nothing Then
                found = True
            End If
        Finally
            FenteNix.My.Computer.Registry.CurrentUser.Close()
        End Try

        If Not found Then
            Return False
        End If

        ' A missing value name gives Nothing, and a Nothing command fails the length test in
        ' IsPortMatch.
        Dim firstValue As Object = FenteNix.My.Computer.Registry.GetValue("REGISTRY_KEY_PATH", "VALUE_NAME_1", Nothing)
        Dim secondValue As String = FenteNix.My.Computer.Registry.GetValue("REGISTRY_KEY_PATH", "VALUE_NAME_2", Nothing)
        Dim thirdValue As String = FenteNix.My.Computer.Registry.GetValue("REGISTRY_KEY_PATH", "VALUE_NAME_3", Nothing)

        If Not IsPortMatch(firstValue, secondValue, thirdValue) Then
            Return False
        End If

        ' This flag lifts the retry limit that ApplyPortSettings applies to every send.
        _isInitialized = True
        Return True
    End Function

    Public Function IndexOfEntry(ByVal value) As Integer

        ' This is a linear search that returns 0 both when the first slot matches and when nothing
        ' matches, so callers cannot tell the two apart.
        For index As Integer = 0 To DirectCast(LanguageNames, Array).Length - 1
            If DirectCast(LanguageNames, Object())(index) = value Then
                Return index
            End If
        Next

        Return 0
    End Function

    Public Function IndexOfCandidate(ByVal value) As Integer

        ' This is the same search over Candidates, with the same 0 result when nothing matches.
        For index As Integer = 0 To DirectCast(Candidates, Array).Length - 1
            If DirectCast(Candidates, Object())(index) = value Then
                Return index
            End If
        Next

        Return 0
    End Function

    Public Sub ApplyPortSettings(ByVal portName As String, ByVal host As String, ByVal port As Integer, ByVal payload As String, ByVal appendChecksum As Boolean)
        Dim settingsRow As FenteNix.dsSettings.dtGeneralSettingsRow
        Dim record As MessageRecord
        Dim newPort As SerialPort
        Dim newState As PortState
        Dim existingPort As SerialPort
        Dim pendingState As PortState

        ' ComputeChecksum stops at the '*', so the checksum covers the text before it.
        If appendChecksum Then
            ' For payload "AB" with appendChecksum set, this yields "AB*03".
            payload = payload & "*"
            payload = payload & ComputeChecksum(payload)
        End If

        ' Settings come from the first row of GeneralSettingsTable, which must exist.
        settingsRow = CType(GeneralSettingsTable.Rows(0), FenteNix.dsSettings.dtGeneralSettingsRow)

        ' If reading LimitLength throws, the flag is set to False. Payloads longer than 80
        ' characters only get a trailing "$"; they are not cut.
        Try
            If settingsRow.LimitLength Then
                If Len(payload) > 80 Then
                    payload = payload & "$"
                End If
            End If
        Catch ex As Exception
            settingsRow.LimitLength = False
        End Try

        ' Commands for host "$D-801" never get a prefix, and any error while prefixing is ignored,
        ' so the payload goes out unprefixed.
        If host <> "$D-801" Then
            Try
                If settingsRow.AddPrefix Then
                    payload = GetCommandPrefix(host) & payload
                End If
            Catch ex As Exception
            End Try
        End If

        payload = payload & vbCrLf

        ' Before TryInitialize succeeds, each call counts toward the TimeoutMs limit. Once the
        ' count passes it, OnRetryLimitReached runs and nothing is logged, sent or queued.
        If Not _isInitialized Then
            _retryAttempts += 1
            If _retryAttempts > TimeoutMs Then
                OnRetryLimitReached()
                Return
            End If
        End If

        ' While logging is on, every line that goes out is written to the log file too.
        FenteNix.My.Forms.frmMain.LogSentLine(payload, portName, port)

        ' Port numbers below 9900 index PendingPorts. Higher numbers are UDP settings rows: a
        ' SerialPort that is never opened, whose name is the number, and whose message goes to the
        ' UDP worker.
        If port < 9900 Then
            ' An unopened port is opened first; if OpenPort fails, the payload is dropped even
            ' though it has already been logged.
            If Not PendingPorts(port).IsOpen Then
                If OpenPort(port, portName) = False Then
                    Return
                End If
            End If

            existingPort = PendingPorts(port)
            ' Stale input is discarded before the new command is queued.
            existingPort.DiscardInBuffer()

            pendingState = New PortState()
            pendingState.Connection = existingPort
            pendingState.Label = payload
            pendingState.Description = portName
            EnqueuePortState(ConfigTarget, pendingState)

            ' The counter grows by the full payload length, including CRLF and any checksum or
            ' prefix.
            BytesReceived = BytesReceived + Len(payload)

            ' The item stays in ConfigTarget, because calling RunWorkerAsync on a busy
            ' BackgroundWorker would throw.
            If SerialWorker.IsBusy Then
                Return
            End If

            Try
                SerialWorker.WorkerReportsProgress = True
                FenteNix.My.Forms.frmMain.lblStatus.Text = "STATUS_TEXT"
                FenteNix.My.Forms.frmMain.lblInfo.Text = "INFO_TEXT"
                SerialWorker.RunWorkerAsync()
            Catch ex As Exception
            End Try
        Else
            record.Address = portName
            record.Host = host
            record.Port = port
            record.Payload = payload
            ' IsValid records whether a checksum was appended.
            record.IsValid = appendChecksum

            newPort = New SerialPort()
            newPort.PortName = CStr(port)

            newState = New PortState()
            newState.Connection = newPort
            newState.Label = payload
            newState.Description = portName
            EnqueuePortState(UdpQueue, newState)

            BytesReceived = BytesReceived + Len(payload)

            ' While the UDP worker is busy, it sends this item with the others in its queue.
            If UdpWorker.IsBusy Then
                Return
            End If

            Try
                UdpWorker.WorkerReportsProgress = True
                FenteNix.My.Forms.frmMain.lblStatus.Text = "STATUS_TEXT"
                FenteNix.My.Forms.frmMain.lblInfo.Text = "INFO_TEXT"
                ' Unlike the serial path, the UDP worker also receives record as its argument,
                ' alongside the queued state.
                UdpWorker.RunWorkerAsync(record)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Function GetContext() As Object
        Return _context
    End Function

    Public Sub SetContext(ByVal value)
        _context = value
    End Sub

    ''' <summary>
    ''' The seconds are added to the Unix epoch with Kind left unspecified, so 86400 gives one day
    ''' after the epoch.
    ''' </summary>
    Public Function FromUnixTime(ByVal seconds As Long) As Date
        Return New Date(1970, 1, 1, 0, 0, 0).AddSeconds(seconds)
    End Function

    Public Function ToUnixTime(ByVal value As Date) As Long
        ' Fix truncates toward zero, so 1.9 seconds after the epoch gives 1 and 1.5 seconds before
        ' gives -1.
        Return Fix((value.Subtract(New DateTime(1970, 1, 1, 0, 0, 0))).TotalSeconds())
    End Function

    ''' <summary>
    ''' XORs the character codes, skipping '!' and '$' and stopping at the first '*'. The result is
    ''' two uppercase hex digits, so "AB" gives 41 Xor 42 = 3, written "03".
    ''' </summary>
    Public Function ComputeChecksum(ByVal value) As String
        Dim current As Char
        Dim checksum As Integer
        Dim text As String
        Dim index As Integer

        text = value
        index = 0

        Do While index < Len(text)
            current = text.Chars(index)

            If current = "!"c Then
            ElseIf current = "$"c Then
            ElseIf current = "*"c Then
                Exit Do
            ElseIf checksum <> 0 Then
                checksum = checksum Xor Asc(current)
            Else
                checksum = Asc(current)
            End If

            index += 1
        Loop

        ' An empty string, or one that starts with '*', gives "00".
        Return checksum.ToString("X2")
    End Function

    ''' <summary>
    ''' Appends "^" as a sentinel, then XORs the characters from the second one up to the first "^",
    ''' so the first character is skipped. The result keeps the "^" and adds unpadded hex: "$AB"
    ''' gives "$AB^3". A "^" already in value ends the sum early.
    ''' </summary>
    Private Function ComputeHexXor(ByVal value) As String
        Dim result As String
        Dim hexText As String
        Dim position As Integer
        Dim checksum As Integer

        value = value & "^"
        position = 2
        checksum = 0

        Do While Mid(value, position, 1) <> "^"
            checksum = checksum Xor Asc(Mid(value, position, 1))
            position += 1
        Loop

        hexText = checksum.ToString("X")
        result = value & hexText

        Return result
    End Function

End Module
End Namespace
