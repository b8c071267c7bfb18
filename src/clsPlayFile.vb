' Plays a text file line by line out to a port, sending each line through parserCommand to
' Astronomy.AngleConverter.ApplyPortSettings. Run keeps Astronomy.AngleConverter.ConnectionLost
' True while playback runs and resets it afterward. Lines are paced by a one-second wait:
' WeitFormessageBufferRX clears stopTimer and starts logTimer, and Run loops until Ontimer_log
' sets stopTimer again. If ReadingActive becomes True, one last fixed string is sent and playback
' ends.
Imports System.IO
Imports System.Timers
Imports System.Text
Partial Public Class clsPlayFile

    Private sJsonnew As String
    Friend WithEvents logTimer As System.Timers.Timer
    Private isFileFinished As Boolean
    Private stopTimer As Boolean
    Private sbCtrlCommand As StringBuilder
    Private nItem As Integer
    Private generalSettingsRow As dsSettings.dtGeneralSettingsRow

    Public Sub New()
        sJsonnew = ""
        logTimer = New System.Timers.Timer()
        isFileFinished = True
        stopTimer = True
        sbCtrlCommand = New StringBuilder
        ' Only the first settings row is kept; with an empty table the field stays Nothing.
        If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            generalSettingsRow = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If
        logTimer.Interval = 1000
    End Sub
    Public Sub Run(ByVal txtFilePath As String, ByVal outPort As String)
        Try

            Dim contaLine As Integer = 0
            Dim sr As StreamReader = New StreamReader(txtFilePath)
            Try
                Astronomy.AngleConverter.ConnectionLost = True
                Do While (sr.EndOfStream <> True)
                    If Astronomy.AngleConverter.ReadingActive = True Then
                        sendto(StringTable.Strings2.GetString(43908), outPort)
                        Exit Do
                    End If
                    Dim sLine As String = sr.ReadLine
                    sendto(sLine, outPort)
                    Call WeitFormessageBufferRX(1000)
                    ' This waits about the timer interval while pumping window messages, so the
                    ' form keeps responding between lines.
                    Do While (stopTimer <> True)
                        Application.DoEvents()
                    Loop
                    contaLine = contaLine + 1
                    Application.DoEvents()
                Loop

            Finally
                ' The reader is closed and the timer and flags are reset even after an exception,
                ' so a later Run starts with stopTimer True and ConnectionLost False.
                sr.Close()
                logTimer.Stop()
                stopTimer = True
                Astronomy.AngleConverter.ConnectionLost = False
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub sendto(ByVal sout As String, ByVal outPort As String)

        parserCommand(sout, outPort)
    End Sub

    Private Sub parserCommand(ByVal sout As String, ByVal outPort As String)
        Dim nItem As Integer
        nItem = -1
        If outPort = StringTable.Strings2.GetString(7024) Then
            outPort = StringTable.Strings2.GetString(7750)
        End If
        ' Names with this prefix map to 9900 plus the number read from the fourth character on;
        ' for example, a name whose text from position 4 is "2" gives 9902.
        If outPort.StartsWith(StringTable.Strings2.GetString(7024)) Then
            nItem = 9900 + CInt(Mid(outPort, 4))
        Else
            Dim serial As IO.Ports.SerialPort

            ' nItem ends as the zero-based index of the matching port, or the last index if none
            ' matches.
            For Each serial In Astronomy.AngleConverter.PendingPorts
                nItem = nItem + 1
                If serial.PortName = outPort Then Exit For
            Next
        End If

        ' An empty PendingPorts list leaves -1, which falls back to 9900.
        If nItem = -1 Then
            nItem = 9900
        End If
        Astronomy.AngleConverter.ApplyPortSettings(StringTable.Strings2.GetString(43968), StringTable.Strings2.GetString(43988), nItem, sout, False)

    End Sub

    Private Sub WeitFormessageBufferRX(nMillisecond As Integer)
        logTimer.Interval = nMillisecond
        ' The flag is cleared before Start, so an early Elapsed cannot be overwritten and leave
        ' Run waiting forever.
        stopTimer = False
        logTimer.Start()
    End Sub

    Private Sub Ontimer_log(sender As Object, e As EventArgs) Handles logTimer.Elapsed
        ' Stopped here so Elapsed fires once per wait.
        ' Elapsed runs on a thread-pool thread, which has no window messages to pump (under Mono a
        ' DoEvents here reads the UI thread's X events); the waiting loop in Run pumps them.
        logTimer.Stop()
        stopTimer = True
    End Sub

End Class
