' Drives receiving for a document tab. ReceiveNext resets the display and the chosen port, then
' starts either a sentence generator or a background UDP listener, and shows the head of
' AngleConverter.PendingQueue. The UDP listener runs cReceiveUDPMessages on its own thread for as
' long as AngleConverter.IsScanning stays False; it logs each datagram to the main form's trace
' and passes it to ProcessSentence. The stop button toggles that flag, and the branch that clears
' it also queues a fresh ReceiveNext through cNewInitialize. _currentPort holds 9900 plus a number
' from the combo text, and the UDP setup subtracts 9900 again to pick its settings row.
Imports System.Threading
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Net
Imports System.Text
Imports Astronomy

Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

#Region "Variables"
#End Region

    Public Sub ReceiveNext()
        Dim text As String

        ' ReceiveNext can be reached from the receive thread, so it re-runs itself on the
        ' control's thread and the original call returns at once.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf ReceiveNext))
            Exit Sub
        End If

        ' Each call starts from a reset: connection state zero, an empty sentence box, and
        ' whatever PrepareReceive sets up.
        _connectionState = 0
        GetBamSentencesBox(Me).Text = ""
        PrepareReceive()
        GetStopButton(Me).Enabled = True
        GetReceiveNextButton(Me).Enabled = True

        ' With no port text, a tooltip is shown for five seconds and focus moves to the combo.
        ' Stop is disabled so the user can pick a port and press Receive Next again.
        If GetSelectedPortCombo(Me).Text = "" Then
            GetToolTip(Me).ToolTipTitle = StringTable.Strings2.GetString(15672)
            GetToolTip(Me).Show(StringTable.Strings2.GetString(7636), GetSelectedPortCombo(Me), 5000)
            GetStopButton(Me).Enabled = False
            GetReceiveNextButton(Me).Enabled = True
            GetSelectedPortCombo(Me).Focus()
            GetToolTip(Me).ToolTipTitle = ""
        Else
            My.Forms.frmMain.ToolStripStatusLabel_status1.Text = StringTable.Strings2.GetString(7710) & GetSelectedPortCombo(Me).Text & StringTable.Strings2.GetString(7740)
            RefreshStack()

            Try
                ' When the combo text equals one string-table entry exactly, it is replaced by
                ' another entry before the containment test below is made.
                If GetSelectedPortCombo(Me).Text = StringTable.Strings2.GetString(7024) Then
                    GetSelectedPortCombo(Me).Text = StringTable.Strings2.GetString(7750)
                End If

                If GetSelectedPortCombo(Me).Text.Contains(StringTable.Strings2.GetString(7024)) Then
                    ' The number is parsed from character index 4 onward. For example, a suffix of
                    ' "2" gives 9902, and the UDP setup later turns that back into settings row 2.
                    _currentPort = 9900 + CInt(GetSelectedPortCombo(Me).Text.Substring(4))
                Else
                    ' If ValidatePort fails, the method leaves here. The status label is not
                    ' cleared and no receiver is started.
                    If ValidatePort(_currentPort, Me.TabText) = False Then
                        Exit Sub
                    End If
                End If

                ' Any exception from the port parsing or the UDP status update is ignored, and the
                ' method goes on.
                UpdateUdpStatus(GetSelectedPortCombo(Me), Nothing)
            Catch ex As Exception
            End Try

            My.Forms.frmMain.ToolStripStatusLabel_status1.Text = ""
        End If

        If GetSelectedPortCombo(Me).Text = "" Then
            ' With no port chosen, no receiver is started; the queue is still shown.
        ElseIf Not GetSelectedPortCombo(Me).Text.Contains(StringTable.Strings2.GetString(7024)) Then
            InitializeReceiveCOMclient(Me.TabText, _currentPort)
        Else
            ' The port is recomputed here, so this branch does not depend on the Try block above
            ' having succeeded.
            _currentPort = 9900 + CInt(GetSelectedPortCombo(Me).Text.Substring(4))
            Try
                InitializeReceiveUDPclient(Me.TabText, _currentPort)
            Catch ex As Exception
            End Try
        End If

        ' Only the head of the queue is shown. Peek leaves it queued, and the count label shows
        ' how many are waiting.
        If AngleConverter.PendingQueue.Count > 0 Then
            text = CStr(AngleConverter.PendingQueue.Peek())
            cSetText(CType(GetBamSentencesBox(Me), TextBox), text)
            cSetStack(CType(GetSentencesInStackLabel(Me), Label), AngleConverter.PendingQueue.Count)
        End If
    End Sub

    Public Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        ' The button's caption doubles as its state. Clearing IsScanning lets the UDP loop run,
        ' flips the caption and queues a full ReceiveNext.
        If GetStopButton(Me).Text = StringTable.Strings2.GetString(15706) Then
            AngleConverter.IsScanning = False
            GetStopButton(Me).Text = StringTable.Strings2.GetString(14012)
            cNewInitialize()
        Else
            ' Setting IsScanning makes the receive loop stop after its current Receive returns.
            ' The thread is also aborted, and any failure from that is ignored.
            AngleConverter.IsScanning = True
            GetSelectedPortCombo(Me).Enabled = True
            GetStopButton(Me).Text = StringTable.Strings2.GetString(15706)
            GetReceiveNextButton(Me).Enabled = True
            GetGroupBox1(Me).Enabled = True

            ' setGlobals is given the current port and tab text before the receive thread is
            ' stopped.
            setGlobals(_currentPort, Me.TabText)
            Try
                ThreadReceive.Abort()
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub HandleEmptyEvent(ByVal e As Object, ByVal o As System.EventArgs) Handles ToolStripSeparator1.Click

    End Sub

    Private Sub HandleDocumentAction(ByVal e As Object, ByVal o As EventArgs) Handles tsClose.Click
        ' The tsClose menu item closes this document.
        Me.Close()
    End Sub

    Private Sub OpenDocumentWindow(ByVal e As Object, ByVal o As EventArgs) Handles tsDock.Click
        ' tsDock opens this document with the OnScreenActivate method.
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub HandleTabActivated(ByVal e As Object, ByVal o As EventArgs) Handles tsFloat.Click
        ' tsFloat only activates this document.
        Me.Activate()
    End Sub

    Public Sub InitializeReceiveCOMclient(ByVal BAMTabText As String, ByVal PortIndex As Integer)
        Dim text As String

        ' Sentences are generated only when the first three characters of the tab text match a
        ' string-table entry. Otherwise nothing happens.
        If Mid(BAMTabText, 1, 3) = StringTable.Strings2.GetString(15662) Then
            ' Sentences are built from the tab text, the description box, the current port and the
            ' checksum option, and the stack count is then refreshed.
            GenerateSentences(Me.TabText, GetDescBox(Me).Text, _currentPort, "", GetChecksumCheckBox(Me).Checked)
            RefreshStack()

            If AngleConverter.PendingQueue.Count >= 1 Then
                text = CStr(AngleConverter.PendingQueue.Peek())
                cSetText(CType(GetBamSentencesBox(Me), TextBox), text)
            End If
        End If
    End Sub

    Public Sub InitializeReceiveUDPclient(ByVal BAMTabText As String, ByVal PortIndex As Integer)
        Dim PortLocal As Integer
        Dim IPPortData As dsSettings.dtUDPsettingsRow

        If Mid(BAMTabText, 1, 3) = StringTable.Strings2.GetString(15662) Then

            Try

                ' The settings row index undoes the 9900 offset from ReceiveNext; for example,
                ' port 9902 reads row 2. An empty table falls back to local port 1100.
                If AngleConverter.UdpSettingsTable.Rows.Count > 0 Then
                    IPPortData = CType(AngleConverter.UdpSettingsTable.Rows(PortIndex - 9900), dsSettings.dtUDPsettingsRow)
                    PortLocal = CInt(Val(IPPortData.PortLocal))
                Else
                    PortLocal = 1100
                End If

                ' The socket is created once and reused, so a later changed PortLocal has no
                ' effect until receivingUdpClient is reset elsewhere.
                If receivingUdpClient Is Nothing Then
                    receivingUdpClient = New UdpClient(PortLocal)
                End If

                ' A new listener thread is started only when there is none, it has ended, or an
                ' abort is pending on it. This keeps two threads from reading the same socket.
                If ThreadReceive Is Nothing OrElse Not ThreadReceive.IsAlive OrElse (ThreadReceive.ThreadState And System.Threading.ThreadState.AbortRequested) <> 0 Then
                    Me.ThreadReceive = New Thread(New ParameterizedThreadStart(AddressOf cReceiveUDPMessages))
                    ThreadReceive.Start(BAMTabText)
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Public Sub cReceiveUDPMessages(ByVal BAMTabText As String)
        Dim returnData As String
        Dim ReceiveString As String
        Dim bufferRX() As Byte
        Dim RemoteIpPort As Integer
        Dim Responselabel As String
        Dim Responsetext As String
        Dim mainForm As frmMain

        returnData = ""
        ReceiveString = ""

        ' The loop runs while IsScanning is False. Receive blocks, so a change to the flag is seen
        ' only after the next datagram or error.
        Do While Not AngleConverter.IsScanning
            Try
                bufferRX = receivingUdpClient.Receive(RemoteIpEndPoint)
                Responsetext = RemoteIpEndPoint.Address.ToString
                RemoteIpPort = RemoteIpEndPoint.Port
                Responselabel = RemoteIpPort.ToString
                returnData = String.Empty
                ' The bytes are decoded as ASCII, and the trace line has the form address,
                ' separator, port, separator, data.
                returnData = returnData & New String(Encoding.ASCII.GetChars(bufferRX))
                ReceiveString = Responsetext & StringTable.Strings2.GetString(6750) & Responselabel & StringTable.Strings2.GetString(6750) & returnData

                ' The main form is looked up by name on each pass, and WriteToTrace is invoked on
                ' its thread because this loop runs on a worker thread.
                mainForm = CType(My.Application.OpenForms(StringTable.Strings2.GetString(15722)), frmMain)
                mainForm.Invoke(New AngleConverter.LogMessageHandler(AddressOf mainForm.WriteToTrace), ReceiveString, Color.Green)
                ProcessSentence(returnData)

            Catch ex As Exception
                ' Errors are written to the trace in red and the loop keeps going, so one failed
                ' receive does not end the listener.
                mainForm = CType(My.Application.OpenForms(StringTable.Strings2.GetString(15722)), frmMain)
                mainForm.Invoke(New AngleConverter.LogMessageHandler(AddressOf mainForm.WriteToTrace), ex.Message & " - Occur in cReceiveGuts.  May also occur as thread delegate to application delete.  May also occur where receiveclient is null, due to state of receive thread", Color.Red)
            End Try
        Loop
    End Sub

    Public Sub cNewInitialize()
        ' ReceiveNext runs on the control's thread, queued without waiting for it.
        Me.BeginInvoke(New MethodInvoker(AddressOf ReceiveNext))
    End Sub

#Region "Delegate"

    Public Sub cSetText(ByVal textobject As TextBox, ByVal text As String)
        Dim text_temp As String
        Dim lastindex_dau2cham As Integer
        Dim lastindex As Integer
        Dim dele As SettheText

        text_temp = ""
        ' Text without "('" or "(\"" leaves the box unchanged. For "X:abc('d')", the part after
        ' the last colon is "abc('d')"; the last "(" is at index 3, so Mid keeps 6 characters:
        ' "abc('d".
        If text.Contains("('") Or text.Contains("(""") Or text.Contains("('')") Then
            lastindex_dau2cham = text.LastIndexOf(":") + 1
            text_temp = text.Substring(lastindex_dau2cham)
            lastindex = text_temp.LastIndexOf("(") + 3
            text_temp = Mid(text_temp, 1, lastindex)

            Try
                ' From another thread, the call re-enters itself through Invoke on the box's own
                ' thread.
                If textobject.InvokeRequired Then
                    dele = AddressOf cSetText
                    textobject.Invoke(dele, textobject, "")
                    textobject.Invoke(dele, textobject, text_temp)
                Else
                    textobject.Text = text_temp
                End If

            Catch ex As Exception
            End Try
        End If

    End Sub

    Public Sub cSetStack(ByVal textobject As Label, ByVal text As Integer)
        Dim dele As SetStack
        Try
            ' The count is marshalled to the label's thread in the same way when needed, and any
            ' exception is ignored.
            If textobject.InvokeRequired Then
                dele = AddressOf cSetStack
                textobject.Invoke(dele, textobject, text)
            Else
                textobject.Text = CStr(text)
            End If

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Main menu tabcontrol"

    Private Sub ResetStatusLabel(ByVal e As Object, ByVal o As EventArgs) Handles timerBAM.Tick
        ' On each timer tick, the stack is refreshed and the label is updated with the current
        ' queue length.
        RefreshStack()
        cSetStack(CType(GetSentencesInStackLabel(Me), Label), AngleConverter.PendingQueue.Count)
    End Sub

#End Region

End Class
