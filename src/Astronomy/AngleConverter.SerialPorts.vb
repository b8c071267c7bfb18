' Serial ports listed in PendingPorts are read, logged, filtered, configured and shut down here.
' When a port raises data, OnDataReceived drains the matching port, echoes each chunk to the main
' form's trace and to Trace, then passes it to ParseReceivedLines, which splits on carriage
' returns and queues lines whose three-character code matches one of three table strings.
' ErrorState is the shared gate: while True, incoming data is ignored, and ShutdownPorts raises it
' before closing the ports. LoadPortSettings rebuilds CommSettingsTable with one row per port.
' TryInvokePortMethod configures a port through late-bound calls and records an item under that
' port's name in InvokeTarget.
Imports FenteNix
Imports System.IO
Imports System.IO.Ports

Namespace Global.Astronomy
    Partial Module AngleConverter

#Region " Public Variables "

#End Region

#Region " Private Variables "

#End Region

        ''' <summary>
        ''' Runs on the port's event thread, so trace output reaches the form through Invoke. Only
        ''' the sender is drained, so events of two ports do not read each other's text.
        ''' </summary>
        Public Sub OnDataReceived(ByVal sender As Object, ByVal e As Object)
            Dim receivingPort As SerialPort
            Dim receivedText As String
            Dim traceText As String
            Dim mainForm As FenteNix.frmMain

            ' Checked first so no port is read once shutdown or an error report has raised the
            ' flag.
            If ErrorState = True Then
                Exit Sub
            End If

            receivingPort = CType(sender, SerialPort)

            Try
                Dim receivingPortName As String = receivingPort.PortName

                ' Ports are matched by PortName, not by reference, and IsOpen skips a port already
                ' closed by shutdown.
                For Each comPort As SerialPort In PendingPorts
                    If comPort.PortName = receivingPortName AndAlso comPort.IsOpen Then
                        ' ReadExisting returns what is buffered at that moment; looping until
                        ' BytesToRead is zero also drains bytes that arrive while a chunk is
                        ' traced and parsed.
                        Do While comPort.BytesToRead > 0
                            receivedText = comPort.ReadExisting()

                            ' Len gives 0 for both Nothing and an empty string, so empty reads are
                            ' neither traced nor parsed.
                            If Len(receivedText) > 0 Then
                                traceText = comPort.PortName & StringTable.Strings2.GetString(45468) & receivedText
                                mainForm = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)

                                ' Re-checked per chunk because shutdown can raise the flag on
                                ' another thread while this loop runs.
                                If ErrorState = False Then
                                    ' Control.Invoke blocks this port thread until the UI thread
                                    ' has run WriteToTrace.
                                    mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), _
                                        New Object() {traceText, Color.Green})
                                End If

                                Trace.WriteLine(traceText)
                                ' Alert sentences received wait in PendingQueue for the alert management window.
                                ParseReceivedLines(receivedText)
                            End If
                        Loop
                    End If
                Next

            Catch exIOException As IOException

                ' The flag is raised while the red message is posted, so other data events return
                ' early, then lowered so reading resumes; if it was already raised, nothing is
                ' reported and it stays raised.
                If Not ErrorState = True Then
                    ErrorState = True

                    Dim errorText As String = receivingPort.PortName & StringTable.Strings2.GetString(45476) & exIOException.Message
                    Dim errorForm As FenteNix.frmMain = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)
                    errorForm.Invoke(New LogMessageHandler(AddressOf errorForm.WriteToTrace), _
                        New Object() {errorText, Color.Red})

                    ErrorState = False
                End If

            Catch exMain As Exception

                ' Unlike the IOException path, the flag is left unchanged here, so other events
                ' keep reading while this message is posted.
                If Not ErrorState = True Then
                    Dim errorText As String = receivingPort.PortName & StringTable.Strings2.GetString(45514) & _
                        exMain.Message & StringTable.Strings2.GetString(15740)
                    Dim errorForm As FenteNix.frmMain = CType(FenteNix.My.Application.OpenForms(StringTable.Strings2.GetString(15722)), FenteNix.frmMain)
                    errorForm.Invoke(New LogMessageHandler(AddressOf errorForm.WriteToTrace), _
                        New Object() {errorText, Color.Red})
                End If

            End Try
        End Sub

        ''' <summary>
        ''' receivedData must hold a String, since it is cast before splitting.
        ''' </summary>
        Friend Sub ParseReceivedLines(ByVal receivedData As Object)
            Dim commandLines() As String
            Dim idxCommandLine As Integer
            Dim indexMarker As Integer
            Dim sensorCode As String

            ' Once more than 1000 lines wait unread, the whole queue is dropped before new lines
            ' are added, bounding its size.
            If CType(PendingQueue, Queue).Count > 1000 Then
                CType(PendingQueue, Queue).Clear()
            End If

            ' Only CR separates lines, so any LF stays at the start of the next piece, and a
            ' trailing CR yields an empty last piece.
            commandLines = CType(receivedData, String).Split(New Char() {ChrW(13)})

            For idxCommandLine = 0 To commandLines.Count - 1
                indexMarker = commandLines(idxCommandLine).IndexOf(StringTable.Strings2.GetString(15778))
                ' IndexOf is 0-based and Mid is 1-based, so a marker at index 10 makes Mid start
                ' at 14 and take the characters at indexes 13 to 15; a missing marker gives -1, so
                ' indexes 2 to 4 are read, and Mid returns a shorter string past the end instead
                ' of throwing.
                sensorCode = Mid(commandLines(idxCommandLine), indexMarker + 4, 3)

                If sensorCode = StringTable.Strings2.GetString(15748) OrElse _
                   sensorCode = StringTable.Strings2.GetString(15758) OrElse _
                   sensorCode = StringTable.Strings2.GetString(15768) Then
                    CType(PendingQueue, Queue).Enqueue(commandLines(idxCommandLine))
                End If
            Next idxCommandLine
        End Sub

        Public Sub LoadPortSettings()
            Dim savedSettings As Hashtable

            savedSettings = New Hashtable

            For Each settingRow As DataRow In CType(CommSettingsTable, DataTable).Rows
                Try
                    ' Rows holding DBNull are skipped; a repeated key makes Add throw
                    ' ArgumentException, which is swallowed, so the first row for a key wins.
                    If settingRow(StringTable.Strings2.GetString(16828)) IsNot DBNull.Value Then
                        savedSettings.Add(settingRow(StringTable.Strings2.GetString(16384)), settingRow(StringTable.Strings2.GetString(16828)))
                    End If
                Catch exArgument As ArgumentException
                Catch ex As Exception
                End Try
            Next

            ' Rows are cleared only after the saved values are copied, so rows for ports no longer
            ' in PendingPorts disappear.
            CType(CommSettingsTable, DataTable).Rows.Clear()

            For Each comPort As SerialPort In PendingPorts
                Dim portSetting As String = String.Empty

                If savedSettings.ContainsKey(comPort.PortName) Then
                    portSetting = CStr(savedSettings(comPort.PortName))
                End If

                ' The object array must follow the table's column order; a port with no saved
                ' value gets String.Empty.
                CType(CommSettingsTable, DataTable).Rows.Add(New Object() {comPort.PortName, comPort.BaudRate, comPort.Parity, _
                    comPort.DataBits, comPort.StopBits, portSetting, StringTable.Strings2.GetString(19406)})
            Next
        End Sub

        ''' <summary>
        ''' _initialized lets the shutdown body run once; every later call returns at once.
        ''' </summary>
        Private Sub ShutdownPorts()
            If _initialized Then
                Exit Sub
            End If

            _initialized = True

            ' Enabled chooses between appending the label to the form's trace box and writing it
            ' to the console.
            If Enabled Then
                Dim traceBox As RichTextBox = FenteNix.My.Forms.frmMain.rtbTrace
                traceBox.Text = traceBox.Text & _defaultLabel
            Else
                Console.WriteLine(_defaultLabel)
            End If

            ' Raised before the ports close so data events still queued return without reading.
            ErrorState = True

            BeginPortShutdown()
            ReleasePortHandlers()

            ' Each port has its own Try, so an exception on one port does not leave the later
            ' ports unclosed.
            For Each comPort As SerialPort In PendingPorts
                Try
                    If comPort.IsOpen Then
                        ' Both buffers are discarded before Close, so unread input and unsent
                        ' output are dropped.
                        comPort.ReadTimeout = 0
                        comPort.WriteTimeout = 0
                        comPort.DiscardInBuffer()
                        comPort.DiscardOutBuffer()
                        comPort.Close()
                    End If
                Catch ex As Exception
                End Try
            Next
        End Sub

        ''' <summary>
        ''' Returns False when the index is out of range or a configuration call throws, and True
        ''' whether the item was already registered or newly added.
        ''' </summary>
        Public Function TryInvokePortMethod(ByVal portIndex As Integer, ByVal item As Object) As Object
            Dim result As Object
            Dim registeredItems As ArrayList

            Try
                ' An index outside PendingPorts throws ArgumentOutOfRangeException, caught below
                ' with a message box; the late-bound Get result is coerced to Boolean.
                If Not CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(18136), CallType.Get) Then
                    Try
                        ApplyPortSettings(portIndex)
                        CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(45590), CallType.Let, -1)

                        ' IsLogging selects RequestToSend handshaking, otherwise no handshake.
                        If IsLogging Then
                            CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(45616), CallType.Let, Handshake.RequestToSend)
                        Else
                            CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(45616), CallType.Let, Handshake.None)
                        End If

                        CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(45638), CallType.Method)
                        CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(45650), CallType.Method)
                    Catch ex As Exception
                        Console.WriteLine(StringTable.Strings2.GetString(45686))
                        result = False
                        Return result
                    End Try
                End If

            Catch exRange As ArgumentOutOfRangeException
                MsgBox(item & StringTable.Strings2.GetString(45834), , StringTable.Strings2.GetString(45926))
                result = False
                Return result

            Catch exMain As Exception
                MsgBox(item & StringTable.Strings2.GetString(45468) & exMain.Message, , StringTable.Strings2.GetString(45926))
                result = False
                Return result
            End Try

            registeredItems = New ArrayList
            ' The new list is replaced at once by the one stored in InvokeTarget under the port's
            ' key, so that key must already map to a list.
            registeredItems = CType(CType(InvokeTarget, Hashtable)(CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(16384), CallType.Get)), ArrayList)

            For Each registeredItem As Object In registeredItems
                ' Items are compared as strings, so two values with the same text count as one and
                ' the item is not added twice.
                If CStr(registeredItem) = CStr(item) Then
                    result = True
                    Return result
                End If
            Next

            ' The item is added to the stored list itself; the assignment that follows puts the
            ' same list back under the key.
            registeredItems.Add(item)
            CType(InvokeTarget, Hashtable)(CallByName(CType(PendingPorts, ArrayList)(portIndex), StringTable.Strings2.GetString(16384), CallType.Get)) = registeredItems

            result = True
            Return result
        End Function

    End Module
End Namespace
