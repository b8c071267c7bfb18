' Keeps a table of serial-port settings in step with the open ports, configures a port and tracks
' the commands in use on it, and closes every port on shutdown. BuildPortTable rebuilds
' CommSettingsRows with one row per entry of OpenPorts, in the same order. CompleteCommand relies
' on that order when it indexes a row by portIndex. TryConfigurePort and CompleteCommand share one
' ArrayList per port in CachedLists, and the port is acted on only when that list empties.
Imports FenteNix
Imports System.IO.Ports
Imports ColumnNameResources

Namespace Global.Bridge
Partial Friend Module InstrumentLoader
    Private ClosingMessage As Object

    Public Sub BuildPortTable()
        Dim portSettings As New Hashtable
        ' Only rows with a non-null value are kept, keyed by their other column; a repeated key
        ' makes Hashtable.Add throw, which is ignored, so the first value wins.
        For Each settingRow As DataRow In CommSettingsRows.Rows
            Try
                If settingRow(StringLookup.GetString(14942)) IsNot DBNull.Value Then
                    portSettings.Add(settingRow(StringLookup.GetString(14498)), settingRow(StringLookup.GetString(14942)))
                End If
            Catch argumentError As ArgumentException

            Catch ex As Exception

            End Try
        Next
        ' The old rows are cleared only after their values are saved, so each port's value carries
        ' over to its new row by port name.
        CommSettingsRows.Rows.Clear()

        For Each port As SerialPort In OpenPorts
            Dim portSetting As String
            portSetting = String.Empty
            If portSettings.Contains(port.PortName) Then
                ' A port with no saved value gets String.Empty.
                portSetting = CStr(portSettings(port.PortName))
            End If
            CommSettingsRows.Rows.Add(New Object() {port.PortName,
                port.BaudRate,
                port.Parity,
                port.DataBits,
                port.StopBits,
                portSetting,
                StringLookup.GetString(17520)})
        Next
    End Sub

    Private Sub ShutdownPorts()
        ' The flag is set before any work, so a second call returns at once and the ports are
        ' closed only once.
        If IsInitialized Then Exit Sub

        IsInitialized = True

        If IsEnabled Then
            Dim display As RichTextBox = CType(My.Forms.MainForm.LogView, RichTextBox)
            display.Text = display.Text & ClosingMessage
        Else
            Console.WriteLine(ClosingMessage)
        End If

        BusyState = True

        WriteFinalize()

        ' Lets pending UI messages run before the ports are closed.
        Application.DoEvents()

        ' Errors on one port are ignored so the remaining ports are still closed.
        For Each mySerial As SerialPort In OpenPorts
            Try
                If mySerial.IsOpen Then
                    mySerial.ReadTimeout = 0
                    mySerial.WriteTimeout = 0
                    mySerial.DiscardInBuffer()
                    mySerial.DiscardOutBuffer()
                    mySerial.Close()
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub

    Public Function TryConfigurePort(ByVal portIndex As Integer, ByVal command As Object) As Object
        Try
            ' If this property reads False, configuration is skipped but the command is still
            ' recorded below.
            If CBool(CallByName(OpenPorts(portIndex), StringLookup.GetString(16250), CallType.Get)) Then
                Try
                    PreparePort(portIndex)
                    CallByName(OpenPorts(portIndex), StringLookup.GetString(43060), CallType.Let, -1)
                    If IsVerbose Then
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43086), CallType.Let, Handshake.RequestToSend)
                    Else
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43086), CallType.Let, Handshake.None)
                    End If
                    CallByName(OpenPorts(portIndex), StringLookup.GetString(43108), CallType.Method)
                    CallByName(OpenPorts(portIndex), StringLookup.GetString(43120), CallType.Method)
                Catch ex As Exception
                    Console.WriteLine(StringLookup.GetString(43156))
                    Return False
                End Try
            End If
        Catch rangeError As ArgumentOutOfRangeException
            ' An invalid portIndex makes OpenPorts throw this, shown as a message box, and the
            ' call returns False.
            MessageBox.Show(command & StringLookup.GetString(43304), StringLookup.GetString(43396))
            Return False
        Catch ex As Exception
            MessageBox.Show(command & StringLookup.GetString(42920) & ex.ToString, StringLookup.GetString(43396))
            Return False
        End Try

        Dim pendingCommands As New ArrayList
        pendingCommands = CType(CachedLists(CallByName(OpenPorts(portIndex), StringLookup.GetString(14498), CallType.Get)), ArrayList)
        ' Items are compared as strings; a command already in the list returns True without being
        ' added again.
        For Each pendingCommand As Object In pendingCommands
            If CStr(pendingCommand) = command Then
                Return True
            End If
        Next
        pendingCommands.Add(command)
        CachedLists(CallByName(OpenPorts(portIndex), StringLookup.GetString(14498), CallType.Get)) = pendingCommands
        Return True
    End Function

    Public Sub CompleteCommand(ByVal portIndex As Integer, ByVal command As Object)
        ' Indexes of 9900 or more and an empty port list return without changes.
        If portIndex >= 9900 OrElse OpenPorts.Count = 0 Then Exit Sub
        Try
            Dim pendingCommands As New ArrayList
            pendingCommands = CType(CachedLists(CallByName(OpenPorts(portIndex), StringLookup.GetString(14498), CallType.Get)), ArrayList)
            ' ArrayList.Remove does nothing when the command is not in the list.
            pendingCommands.Remove(command)
            CachedLists(CallByName(OpenPorts(portIndex), StringLookup.GetString(14498), CallType.Get)) = pendingCommands
            Try
                ' The port is acted on only after its last command is removed: with two commands,
                ' the first call leaves one and does nothing more.
                If pendingCommands.Count = 0 Then
                    If CBool(CallByName(OpenPorts(portIndex), StringLookup.GetString(16250), CallType.Get)) Then
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43462), CallType.Method)
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43490), CallType.Method)
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43120), CallType.Method)
                        Application.DoEvents()
                        CallByName(OpenPorts(portIndex), StringLookup.GetString(43524), CallType.Method)
                        ' CommSettingsRows.Rows(portIndex) matches this port because
                        ' BuildPortTable adds rows in OpenPorts order.
                        CommSettingsRows.Rows(portIndex)(StringLookup.GetString(15104)) = StringLookup.GetString(17504)
                    End If
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Public Sub SaveSchema()
        ' WriteSchema embeds the schema in the file, so column types can be restored on read.
        DataSetTarget.WriteXml(AppDataFolder.ToString() & StringLookup.GetString(43538), XmlWriteMode.WriteSchema)
    End Sub

End Module
End Namespace
