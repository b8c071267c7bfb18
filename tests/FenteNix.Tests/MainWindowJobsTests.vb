Imports System.IO
Imports System.IO.Ports

''' <summary>
''' The main window's jobs over all open instruments (stop all, the tree, the
''' control panel following the active tab) and its own tools (trace, text documents, the Play
''' drop-down, the send log, replay log, dock menu, update check), driven through its menus and buttons.
''' </summary>
Public Class MainWindowJobsTests

    Private Const ProgramPort As String = "/dev/ttyUSB90"
    Private Const PeerPort As String = "/tmp/nmea-peer"

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared ReadOnly Property GeneralSettings As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    Private Shared Sub SavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        GeneralSettings.SaveAlways = CStr(always)
        GeneralSettings.SaveNever = CStr(never)
        GeneralSettings.SaveAsk = CStr(ask)
    End Sub

    Private Shared Function Documents() As TD.SandDock.DockControl()
        Return MainWindow().SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document)
    End Function

    Private Shared Sub CloseAll()
        MainWindow()
        SavePolicy(False, True, False)
        For Each doc As TD.SandDock.DockControl In Documents()
            doc.Close()
        Next
        Astronomy.AngleConverter.ErrorState = False
        Astronomy.AngleConverter.ReadingActive = False
    End Sub

    Private Shared Function Open(tab As TD.SandDock.DockControl, name As String) As TD.SandDock.DockControl
        tab.Manager = MainWindow().SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        Return tab
    End Function

    ''' <summary>A text document of a file, as File Open makes it once its dialog gives the path.</summary>
    Private Shared Function OpenTextFile(path As String) As BaseTextEditor
        Dim doc As New BaseTextEditor()
        doc.Manager = MainWindow().SandDockManager1
        doc.Controls(StringTable.Strings2.GetString(8340)).Text = path
        Return CType(Open(doc, IO.Path.GetFileName(path)), BaseTextEditor)
    End Function

    Private Shared Function TempFile(ParamArray lines As String()) As String
        Dim path As String = IO.Path.Combine(DataFolder(), "play-" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>The Play drop-down's items, as it lists them when it opens.</summary>
    Private Shared Function PlayItems() As List(Of ToolStripItem)
        Dim play As ToolStripDropDownButton = MainWindow().PlayToolStripButton
        play.ShowDropDown()
        Application.DoEvents()
        Dim items As List(Of ToolStripItem) = play.DropDownItems.Cast(Of ToolStripItem)().ToList()
        play.HideDropDown()
        Return items
    End Function

    ''' <summary>Opens the program's port for the serial stand-in (as a registered owner would) and gives its index.</summary>
    Private Shared Function OpenProgramPort() As Integer
        For i As Integer = 0 To Astronomy.AngleConverter.PendingPorts.Count - 1
            Dim port As SerialPort = CType(Astronomy.AngleConverter.PendingPorts(i), SerialPort)
            If port.PortName = ProgramPort Then
                If Not port.IsOpen Then port.Open()
                Return i
            End If
        Next
        Assert.True(False, "the serial stand-in is not running: start stubs/serial/serial.sh")
        Return -1
    End Function

    Private Shared Function ReadLines(peer As SerialPort, count As Integer, Optional received As String = "") As String
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until received.Split(New String() {vbCrLf}, StringSplitOptions.None).Length > count OrElse Date.Now > until
            Pump(50)
            If peer.BytesToRead > 0 Then received &= peer.ReadExisting()
        Loop
        Return received
    End Function

    Private Shared Sub Forget(table As Object, name As String)
        For Each row As DataRow In CType(table, DataTable).Select()
            If CStr(row(StringTable.Strings2.GetString(57930))) = name Then CType(table, DataTable).Rows.Remove(row)
        Next
        For Each node As TreeNode In MainWindow().tvInstruments.Nodes.Find(name, True)
            node.Remove()
        Next
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <Fact>
    Public Sub StopAllClosesEveryInstrumentThroughItsOwnClose()
        CloseAll()
        SavePolicy(True, False, False)
        ' A title shorter than the kind's four characters is closed too, and the close goes on.
        Open(New BaseTextEditor(), "ab")
        Open(New BaseWeather(), "Gauge mast")
        Open(New BaseSounder(), "Echo keel")
        Try
            MainWindow().btnStopAll.PerformClick()

            Assert.Empty(Documents())
            Assert.Contains(CType(Astronomy.AngleConverter.WeatherTable, DataTable).Select(), Function(r) CStr(r(StringTable.Strings2.GetString(57930))) = "Gauge mast")
            Assert.Contains(CType(Astronomy.AngleConverter.SounderTable, DataTable).Select(), Function(r) CStr(r(StringTable.Strings2.GetString(57930))) = "Echo keel")
        Finally
            CloseAll()
            Forget(Astronomy.AngleConverter.WeatherTable, "Gauge mast")
            Forget(Astronomy.AngleConverter.SounderTable, "Echo keel")
        End Try
    End Sub

    <Fact>
    Public Sub LoadOpensEachSavedInstrumentOfTheKindItsNameStartsWith()
        CloseAll()
        SavePolicy(True, False, False)
        Open(New BaseWeather(), "WHR deck").Close()
        Try
            Assert.NotEmpty(MainWindow().tvInstruments.Nodes.Find("WHR deck", True))

            MainWindow().LoadToolStripButton.PerformClick()

            Dim reopened As TD.SandDock.DockControl = Assert.Single(Documents())
            Assert.IsType(Of BaseWeather)(reopened)
            Assert.StartsWith("WHR deck", reopened.TabText)
        Finally
            CloseAll()
            Forget(Astronomy.AngleConverter.WeatherTable, "WHR deck")
        End Try
    End Sub

    <Fact>
    Public Sub RightClickSelectsTheNodeUnderThePointer()
        Dim tree As TreeView = MainWindow().tvInstruments
        Dim folder As TreeNode = tree.Nodes(0).Nodes(1)
        tree.SelectedNode = tree.Nodes(0)
        Dim onMouseDown As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        onMouseDown.Invoke(tree, New Object() {New MouseEventArgs(MouseButtons.Right, 1, folder.Bounds.X + 2, folder.Bounds.Y + 2, 0)})

        Assert.Same(folder, tree.SelectedNode)
    End Sub

    <Fact>
    Public Sub ControlPanelFollowsTheActiveTab()
        CloseAll()
        Dim window As frmMain = MainWindow()
        Dim sounder As TD.SandDock.DockControl = Open(New BaseSounder(), "Echo bow")
        Dim weather As TD.SandDock.DockControl = Open(New BaseWeather(), "Gauge bow")
        Try
            sounder.Activate()
            Application.DoEvents()
            Assert.False(window.grpCourseControl.Enabled OrElse window.grpVelocityControl.Enabled OrElse window.grpRudderControl.Enabled OrElse window.grpAltitudeControl.Enabled)

            weather.Activate()
            Application.DoEvents()
            Assert.True(window.grpCourseControl.Enabled AndAlso window.grpVelocityControl.Enabled)
            Assert.False(window.grpRudderControl.Enabled OrElse window.grpAltitudeControl.Enabled)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub TraceMenuClearsTheTrace()
        Dim window As frmMain = MainWindow()
        window.WriteToTrace("$GPTXT,trace", Drawing.Color.Blue)

        window.mnuTraceClear.PerformClick()

        Assert.Equal("", window.rtbTrace.Text)
    End Sub

    <Fact>
    Public Sub ViewMenuShowsTheClosedTraceWindowAgain()
        Dim window As frmMain = MainWindow()
        window.wndTraceIO.Close()
        Assert.False(window.wndTraceIO.Visible)

        window.TraceIOWindowToolStripMenuItem.PerformClick()

        Assert.True(window.wndTraceIO.Visible)
        Assert.Equal(TD.SandDock.DockSituation.Docked, window.wndTraceIO.DockSituation)
    End Sub

    <Fact>
    Public Sub FreezeStopsTheTraceUntilItIsLifted()
        Dim window As frmMain = MainWindow()
        Try
            window.mnuFreeze.PerformClick()
            window.WriteToTrace("$GPTXT,frozen", Drawing.Color.Blue)
            Assert.DoesNotContain("$GPTXT,frozen", window.rtbTrace.Text)

            window.mnuFreeze.PerformClick()
            window.WriteToTrace("$GPTXT,thawed", Drawing.Color.Blue)
            Assert.Contains("$GPTXT,thawed", window.rtbTrace.Text)
        Finally
            window.ctxFreeze.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub DockMenuFloatsDocksAndClosesTheActiveTab()
        CloseAll()
        Dim window As frmMain = MainWindow()
        window.NewToolStripMenuItem.PerformClick()
        Dim doc As TD.SandDock.DockControl = Assert.Single(Documents())
        Assert.IsType(Of BaseTextEditor)(doc)
        Try
            window.cmnuFloat.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Floating, doc.DockSituation)

            window.cmnuDock.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Document, doc.DockSituation)

            window.cmnuClose.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.None, doc.DockSituation)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub TextDocumentSavedAndReopenedKeepsItsText()
        CloseAll()
        Dim path As String = TempFile("old")
        Try
            Dim doc As BaseTextEditor = OpenTextFile(path)
            doc.rtbDocument.Text = "$GPTXT,one" & vbLf & "$GPTXT,two"
            Assert.True(doc.IsModified)

            MainWindow().SaveToolStripButton.PerformClick()

            Assert.False(doc.IsModified)
            doc.Close()
            Dim reopened As BaseTextEditor = OpenTextFile(path)
            Assert.Equal("$GPTXT,one" & vbLf & "$GPTXT,two", reopened.rtbDocument.Text)
            Assert.False(reopened.IsModified)
        Finally
            CloseAll()
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub EditMenuCopiesAndCutsInTheActiveDocument()
        CloseAll()
        Dim window As frmMain = MainWindow()
        window.NewToolStripMenuItem.PerformClick()
        Dim doc As BaseTextEditor = CType(Assert.Single(Documents()), BaseTextEditor)
        Try
            doc.rtbDocument.Text = "$GPTXT,edit"
            doc.ActiveControl = doc.rtbDocument

            window.SelectAllToolStripMenuItem.PerformClick()
            window.CopyToolStripMenuItem.PerformClick()
            Assert.Equal("$GPTXT,edit", Clipboard.GetText())
            window.CutToolStripMenuItem.PerformClick()

            Assert.Equal("", doc.rtbDocument.Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub PlayDropDownListsThePortsAndTheStopItem()
        CloseAll()
        Dim udpRow As Integer = AddUdpRow(10190)
        Dim window As frmMain = MainWindow()
        window.NewToolStripMenuItem.PerformClick()
        Try
            Assert.True(window.PlayToolStripButton.Enabled)
            Dim items As List(Of String) = PlayItems().Select(Function(i) i.Text).ToList()

            Dim expected As New List(Of String)
            For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
                expected.Add(port.PortName)
            Next
            For Each row As dsSettings.dtUDPsettingsRow In CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows
                expected.Add(row.Name)
            Next
            expected.Add(StringTable.Strings2.GetString(47528))
            Assert.Equal(expected, items)
            Assert.Contains(ProgramPort, items)
        Finally
            CloseAll()
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub PlayingAFileToASerialPortSendsItsLines()
        CloseAll()
        Dim path As String = TempFile("$GPTXT,01", "$GPTXT,02", "$GPTXT,03")
        OpenProgramPort()
        OpenTextFile(path)
        Dim watcher As New Timer With {.Interval = 20}
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Dim received As String = ""
        Dim firstAt As Long = -1
        Dim secondAt As Long = -1
        Try
            Using peer As New SerialPort(PeerPort)
                peer.Open()
                peer.DiscardInBuffer()
                ' The replay runs while the click is handled, so the arrivals are watched meanwhile.
                AddHandler watcher.Tick, Sub()
                                             If peer.BytesToRead > 0 Then received &= peer.ReadExisting()
                                             If firstAt < 0 AndAlso received.Contains("$GPTXT,01") Then firstAt = clock.ElapsedMilliseconds
                                             If secondAt < 0 AndAlso received.Contains("$GPTXT,02") Then secondAt = clock.ElapsedMilliseconds
                                         End Sub
                watcher.Start()

                PlayItems().First(Function(i) i.Text = ProgramPort).PerformClick()

                watcher.Stop()
                Assert.Equal("$GPTXT,01" & vbCrLf & "$GPTXT,02" & vbCrLf & "$GPTXT,03" & vbCrLf, ReadLines(peer, 3, received))
                ' A line a second: the second line waits a second after the first one.
                Assert.True(secondAt - firstAt >= 500, "second line " & (secondAt - firstAt) & " ms after the first")
            End Using
        Finally
            watcher.Dispose()
            CloseAll()
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub StopItemEndsAReplayAndClosesItsDocument()
        CloseAll()
        Dim path As String = TempFile("$GPTXT,01", "$GPTXT,02", "$GPTXT,03", "$GPTXT,04")
        OpenProgramPort()
        Dim doc As BaseTextEditor = OpenTextFile(path)
        Dim items As List(Of ToolStripItem) = PlayItems()
        Dim stopItem As ToolStripItem = items.Last()
        Dim stopper As New Timer With {.Interval = 20}
        Dim received As String = ""
        Try
            Using peer As New SerialPort(PeerPort)
                peer.Open()
                peer.DiscardInBuffer()
                ' The replay sends the second line and then waits a second for the third: Stop is
                ' chosen in that wait, once the second line has arrived.
                AddHandler stopper.Tick, Sub()
                                             If peer.BytesToRead > 0 Then received &= peer.ReadExisting()
                                             If received.Contains("$GPTXT,02") Then
                                                 stopper.Stop()
                                                 stopItem.PerformClick()
                                             End If
                                         End Sub
                stopper.Start()

                items.First(Function(i) i.Text = ProgramPort).PerformClick()

                stopper.Stop()
                received = ReadLines(peer, 3, received)
                Assert.Equal("$GPTXT,01" & vbCrLf & "$GPTXT,02" & vbCrLf & StringTable.Strings2.GetString(43908) & vbCrLf, received)
                Assert.Equal(TD.SandDock.DockSituation.None, doc.DockSituation)
            End Using
        Finally
            stopper.Dispose()
            CloseAll()
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub LogButtonWritesSentLinesToTheLogFileUntilItIsReleased()
        Dim window As frmMain = MainWindow()
        Dim logFile As String = IO.Path.Combine(DataFolder(), "sent-" & Guid.NewGuid().ToString("N") & ".log")
        Dim port As Integer = OpenProgramPort()
        GeneralSettings.LogLocation = logFile
        GeneralSettings.LogDateTime = CStr(False)
        GeneralSettings.LogObjectId = CStr(True)
        GeneralSettings.LogPort = CStr(True)
        Try
            Using peer As New SerialPort(PeerPort)
                peer.Open()
                peer.DiscardInBuffer()
                window.LogFileToolStripButton.PerformClick()
                Astronomy.AngleConverter.ApplyPortSettings("Logger", "desc", port, "$GPTXT,logged", False)
                window.LogFileToolStripButton.PerformClick()
                Astronomy.AngleConverter.ApplyPortSettings("Logger", "desc", port, "$GPTXT,unlogged", False)
                ReadLines(peer, 2)
            End Using

            Assert.Equal("Logger;" & ProgramPort & ";$GPTXT,logged" & vbCrLf, File.ReadAllText(logFile))
        Finally
            window.LogFileToolStripButton.Checked = False
            GeneralSettings.LogLocation = ""
            GeneralSettings.LogObjectId = CStr(False)
            GeneralSettings.LogPort = CStr(False)
            File.Delete(logFile)
        End Try
    End Sub

    <Fact>
    Public Sub PlaybackOpensTheReplayTabOnlyWhenNoDocumentIsLeftOpen()
        CloseAll()
        Dim window As frmMain = MainWindow()
        Try
            window.NewToolStripMenuItem.PerformClick()
            window.btnPlayback.PerformClick()
            Assert.IsType(Of BaseTextEditor)(Assert.Single(Documents()))

            CloseAll()
            window.btnPlayback.PerformClick()

            Assert.IsType(Of BaseReplayLogFile)(Assert.Single(Documents()))
            Assert.False(window.btnPlayback.Enabled)
        Finally
            CloseAll()
            window.btnPlayback.Enabled = True
        End Try
    End Sub

    <Fact>
    Public Sub UpdateCheckStopsAtTheLicenceRefusal()
        CloseAll()
        Dim window As frmMain = MainWindow()
        Dim boxes As Integer = ClosedBoxes

        window.CheckForUpdatesToolStripMenuItem.PerformClick()

        Assert.Equal(boxes + 1, ClosedBoxes)
        Assert.Empty(Documents())
    End Sub
End Class
