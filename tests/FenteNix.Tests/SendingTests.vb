Imports System.IO.Ports

''' <summary>
''' What an instrument hands to AngleConverter.ApplyPortSettings leaves on the port,
''' ended by the checksum when asked, and shows in the trace window. The serial port is the
''' stand-in of stubs/serial (socat pty /dev/ttyUSB90, read at /tmp/nmea-peer), which .ci/run starts.
''' </summary>
Public Class SendingTests

    Private Const ProgramPort As String = "/dev/ttyUSB90"
    Private Const PeerPort As String = "/tmp/nmea-peer"

    Private Shared Function Checksum(text As String) As String
        Dim value As Integer = 0
        For Each c As Char In text
            value = value Xor AscW(c)
        Next
        Return value.ToString("X2")
    End Function

    ''' <summary>Opens the program's scanned port for the stand-in (as a registered owner would) and gives its index.</summary>
    Private Shared Function OpenProgramPort() As Integer
        Dim window As frmMain = MainWindow()
        Dim index As Integer = -1
        For i As Integer = 0 To Astronomy.AngleConverter.PendingPorts.Count - 1
            If CType(Astronomy.AngleConverter.PendingPorts(i), SerialPort).PortName = ProgramPort Then index = i
        Next
        Assert.True(index >= 0, "the serial stand-in is not running: start stubs/serial/serial.sh")
        Dim port As SerialPort = CType(Astronomy.AngleConverter.PendingPorts(index), SerialPort)
        If Not port.IsOpen Then port.Open()
        Return index
    End Function

    ''' <summary>Sends through the program's port and reads the peer.</summary>
    Private Shared Function SendAndRead(sentence As String, withChecksum As Boolean) As String
        Dim index As Integer = OpenProgramPort()

        Using peer As New SerialPort(PeerPort)
            peer.Open()
            peer.DiscardInBuffer()
            Astronomy.AngleConverter.ApplyPortSettings("Test", "desc", index, sentence, withChecksum)
            Dim received As String = ""
            Dim until As Date = Date.Now.AddSeconds(30)
            Do Until received.EndsWith(vbLf) OrElse Date.Now > until
                Pump(50)
                If peer.BytesToRead > 0 Then received &= peer.ReadExisting()
            Loop
            Return received
        End Using
    End Function

    <Fact>
    Public Sub ChecksumEndsTheSentenceAndTheTraceShowsIt()
        Dim received As String = SendAndRead("$GPZDA,120000.00,14,12,2026,00,00", True)

        Assert.Equal("$GPZDA,120000.00,14,12,2026,00,00*" & Checksum("GPZDA,120000.00,14,12,2026,00,00") & vbCrLf, received)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until MainWindow().rtbTrace.Text.Contains("$GPZDA,120000.00,14,12,2026,00,00*") OrElse Date.Now > until
            Pump(50)
        Loop
        Assert.Contains("$GPZDA,120000.00,14,12,2026,00,00*", MainWindow().rtbTrace.Text)
    End Sub

    <Fact>
    Public Sub WithoutTheFlagNoChecksumIsAdded()
        Assert.Equal("!AIVDM,1,1,,A,13u?etPv2;0n:dDPwUM1U1Cb069D,0" & vbCrLf, SendAndRead("!AIVDM,1,1,,A,13u?etPv2;0n:dDPwUM1U1Cb069D,0", False))
    End Sub

    <Fact>
    Public Sub ReceivedTextIsReadFromThePortWhoseEventItIs()
        Dim port As SerialPort = CType(Astronomy.AngleConverter.PendingPorts(OpenProgramPort()), SerialPort)
        Using peer As New SerialPort(PeerPort)
            peer.Open()
            peer.Write("$IIHDT,91.5,T" & vbCrLf)
            Dim until As Date = Date.Now.AddSeconds(30)
            Do Until port.BytesToRead >= 15 OrElse Date.Now > until
                Pump(50)
            Loop
            ' Another port's event leaves this port's text unread.
            Using other As New SerialPort("/dev/ttyUSB91")
                Astronomy.AngleConverter.OnDataReceived(other, EventArgs.Empty)
            End Using
            Assert.Equal(15, port.BytesToRead)

            Astronomy.AngleConverter.OnDataReceived(port, EventArgs.Empty)
            Assert.Equal(0, port.BytesToRead)
            Assert.Contains(ProgramPort & StringTable.Strings2.GetString(45468) & "$IIHDT,91.5,T", MainWindow().rtbTrace.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AUdpSendQueuedAsTheWorkerEndsItsRunStillGoes()
        Dim window As frmMain = MainWindow()
        Dim row As Integer = AddUdpRow(10190)
        Astronomy.AngleConverter.ApplyPortSettings("Ender", "desc", 9900 + row, "$GPTXT,first", False)
        CType(Astronomy.AngleConverter.UdpQueue, UdpSendGate).SendAsTheRunEnds(
            Sub() Astronomy.AngleConverter.ApplyPortSettings("Ender", "desc", 9900 + row, "$GPTXT,second", False))
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until window.rtbTrace.Text.Contains("$GPTXT,second") OrElse Date.Now > until
            Pump(20)
        Loop
        Assert.Contains("$GPTXT,second", window.rtbTrace.Text)
        RemoveUdpRow(row)
    End Sub

    <Fact>
    Public Sub LatitudeAndLongitudeTextReadBack()
        Assert.Equal(2730.5D, Astronomy.AngleConverter.ParseLatitude(Astronomy.AngleConverter.FormatLatitude(2730.5D)))
        Assert.False(Astronomy.AngleConverter.IsCompleted)
        Assert.Equal(-7201.25D, Astronomy.AngleConverter.ParseLongitude(Astronomy.AngleConverter.FormatLongitude(-7201.25D)))
        Assert.False(Astronomy.AngleConverter.IsCompleted)

        Astronomy.AngleConverter.ParseLatitude("north of here")
        Assert.True(Astronomy.AngleConverter.IsCompleted)
        Astronomy.AngleConverter.ParseLongitude(Astronomy.AngleConverter.FormatLongitude(10900D))
        Assert.True(Astronomy.AngleConverter.IsCompleted)
    End Sub
End Class
