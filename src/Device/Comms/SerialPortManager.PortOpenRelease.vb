' Manages the serial ports held in CommandQueue. LoadPortSettings rebuilds the BaudRate table from
' the live ports. TryOpenPort opens a port when first needed and records each caller as an owner
' in PortGroups. ReleasePort removes an owner and closes the port once no owners remain.
' CloseAllPorts runs once, guarded by _cleanedUp, and closes every open port whatever its owners.
' SaveConfiguration writes ConfigDataSet and its schema to XML.
Imports FenteNix
Imports System.IO
Imports System.IO.Ports

Namespace Global.Device.Comms
    Partial Module SerialPortManager

        Public Sub LoadPortSettings()
            ' Saves one column per row, keyed by another column, so those values survive the table
            ' being cleared and rebuilt. Rows whose checked column is DBNull are skipped, and a
            ' duplicate key would make Add throw.
            Dim savedValues As Hashtable = New Hashtable()
            For Each row As DataRow In BaudRate.Rows
                If row(StringLookup.Literals.GetString(77292)) IsNot DBNull.Value Then
                    savedValues.Add(row(StringLookup.Literals.GetString(77324)), row(StringLookup.Literals.GetString(77344)))
                End If
            Next
            BaudRate.Rows.Clear()
            Dim text As String
            ' Adds one row per port in CommandQueue order, so row index matches the index that
            ' ReleasePort uses on BaudRate. A port with no saved entry gets an empty string.
            For Each port As SerialPort In CommandQueue
                text = String.Empty
                If savedValues.ContainsKey(port.PortName) Then
                    text = CStr(savedValues(port.PortName))
                End If
                BaudRate.Rows.Add(New Object() {port.PortName, port.BaudRate, port.DataBits, port.Parity, port.StopBits, text, StringLookup.Literals.GetString(77376)})
            Next
        End Sub

        Private Sub CloseAllPorts()
            ' Once _cleanedUp is set, later calls return at once, so the shutdown steps below run
            ' only once.
            If _cleanedUp Then
                Return
            End If
            _cleanedUp = True
            ShowMessage(_activeHandle)
            ConnectionsOpen = True
            ExecuteDefaultAction()
            ProcessPendingEvents()
            Try
                ' Each open port gets zero timeouts and discarded buffers before Close. A failure
                ' on one port is shown and the loop goes on to the next port.
                For Each port As SerialPort In CommandQueue
                    If port.IsOpen Then
                        Try
                            port.ReadTimeout = 0
                            port.WriteTimeout = 0
                            port.DiscardInBuffer()
                            port.DiscardOutBuffer()
                            port.Close()
                        Catch ex As Exception
                            ShowMessage(ex.Message)
                        End Try
                    End If
                Next
            Catch ex As Exception
            End Try
        End Sub

        Public Function TryOpenPort(ByVal index As Integer, ByVal owner As Object) As Object
            Try
                ' The port is set up and opened only when this late-bound property reads false.
                ' Otherwise setup is skipped and only ownership is recorded.
                If Not CallByName(CommandQueue(index), StringLookup.Literals.GetString(77396), CallType.Get) Then
                    Try
                        ApplyIndex(index)
                        CallByName(CommandQueue(index), StringLookup.Literals.GetString(77412), CallType.Let, -1)
                        ' Enabled picks the handshake: RequestToSend when true, None otherwise.
                        If Enabled Then
                            CallByName(CommandQueue(index), StringLookup.Literals.GetString(77438), CallType.Let, Handshake.RequestToSend)
                        Else
                            CallByName(CommandQueue(index), StringLookup.Literals.GetString(77460), CallType.Let, Handshake.None)
                        End If
                        CallByName(CommandQueue(index), StringLookup.Literals.GetString(77482), CallType.Method)
                        CallByName(CommandQueue(index), StringLookup.Literals.GetString(77494), CallType.Method)
                    Catch ex As Exception
                        ShowMessage(StringLookup.Literals.GetString(77530))
                        Return False
                    End Try
                End If
            Catch ex As ArgumentOutOfRangeException
                ' An index outside CommandQueue is reported apart from other errors. Every failure
                ' returns False and leaves PortGroups unchanged.
                ShowMessageWithTitle(owner & StringLookup.Literals.GetString(77678), StringLookup.Literals.GetString(77770))
                Return False
            Catch ex As Exception
                ShowMessageWithTitle(owner & StringLookup.Literals.GetString(77836) & ex.Message, StringLookup.Literals.GetString(77844))
                Return False
            End Try
            Dim owners As ArrayList = New ArrayList()
            owners = CType(PortGroups(CallByName(CommandQueue(index), StringLookup.Literals.GetString(77910), CallType.Get)), ArrayList)
            ' Owners are compared as strings. An owner already listed returns True without being
            ' added again, so opens by A, A, then B leave the list holding A and B.
            For Each text As String In owners
                If text = CStr(owner) Then
                    Return True
                End If
            Next
            owners.Add(owner)
            PortGroups(CallByName(CommandQueue(index), StringLookup.Literals.GetString(77930), CallType.Get)) = owners
            Return True
        End Function

        Public Sub ReleasePort(ByVal index As Integer, ByVal owner As Object)
            ' An index of 9999 or an empty CommandQueue returns without touching PortGroups.
            If index = 9999 Then
                Return
            End If
            If CommandQueue.Count = 0 Then
                Return
            End If
            Dim owners As ArrayList = New ArrayList()
            owners = CType(PortGroups(CallByName(CommandQueue(index), StringLookup.Literals.GetString(77950), CallType.Get)), ArrayList)
            ' Remove drops only the first match and ignores an absent owner. With owners A and B,
            ' releasing A keeps the port open, and releasing B then closes it and updates its
            ' BaudRate row.
            owners.Remove(owner)
            PortGroups(CallByName(CommandQueue(index), StringLookup.Literals.GetString(77970), CallType.Get)) = owners
            Try
                If owners.Count = 0 Then
                    If CallByName(CommandQueue(index), StringLookup.Literals.GetString(77990), CallType.Get) Then
                        CallByName(CommandQueue(index), StringLookup.Literals.GetString(78006), CallType.Method)
                        BaudRate.Rows(index)(StringLookup.Literals.GetString(78020)) = StringLookup.Literals.GetString(78036)
                    End If
                End If
            Catch ex As Exception
                ShowMessage(ex.Message)
            End Try
        End Sub

        Public Sub SaveConfiguration()
            ' The file path is the full path of ConfigSource with a suffix appended.
            ConfigDataSet.WriteXml(Path.GetFullPath(ConfigSource) & StringLookup.Literals.GetString(78052), XmlWriteMode.WriteSchema)
        End Sub
    End Module
End Namespace
