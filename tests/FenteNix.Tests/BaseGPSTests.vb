Imports System.IO

''' <summary>
''' The GPS window (BaseGPS) opened as frmMain.OpenGpsInstrument opens it, sending on a
''' UDP settings row (what a tick sends shows in the trace window), moving its position, saving and
''' restoring its row.
''' </summary>
Public Class BaseGPSTests

    Private ReadOnly _main As frmMain
    Private ReadOnly _settings As dsSettings.dtGeneralSettingsRow

    ''' <summary>
    ''' Mono starts the module AngleConverter when it compiles a method that reads it, so the
    ''' constructor reads it only through GeneralSettings, after MainWindow has set the data folder.
    ''' </summary>
    Public Sub New()
        _main = MainWindow()
        _settings = GeneralSettings()
        ' Real UTC keeps the clock on the system time: the simulated clock adds seconds through
        ' DateAdd with a hidden interval name (id 21188), which the stand-in cannot give.
        _settings.RealUtc = "True"
        _settings.NauticalMiles = "True"
        SetSavePolicy(False, True, False)
    End Sub

    Private Shared Function GeneralSettings() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    Private Sub SetSavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        _settings.SaveAlways = CStr(always)
        _settings.SaveNever = CStr(never)
        _settings.SaveAsk = CStr(ask)
    End Sub

    ''' <summary>
    ''' Opens the tab as frmMain.OpenGpsInstrument does. A new tab's course and speed boxes hold
    ''' hidden default texts (ids 7006, 33566) that read as tokens, so a tab that will run gets
    ''' numbers first.
    ''' </summary>
    Private Function OpenGps(name As String, Optional toRun As Boolean = True) As BaseGPS
        Dim gps As New BaseGPS()
        gps.Manager = _main.SandDockManager1
        gps.TabText = name
        gps.Text = name
        gps.Open()
        Pump(100)
        If toRun Then
            gps.tbCourse.Text = "0"
            gps.tbVelocity.Text = "0"
        End If
        Return gps
    End Function

    ''' <summary>
    ''' Picks the UDP row in the port list. The port-choice handler then reads the row number
    ''' from the entry's text after the hidden prefix (id 7024) with Mid(text, 4), which fails on
    ''' the longer token (README, known limits); Start reads the row from the list position.
    ''' </summary>
    Private Shared Sub ChooseUdpRow(gps As BaseGPS, udpRow As Integer)
        Try
            gps.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + udpRow
        Catch ex As InvalidCastException
        End Try
    End Sub

    Private Shared Sub SendNothing(gps As BaseGPS)
        For Each box As CheckBox In {gps.chkGLL, gps.chkRMC, gps.chkVTG, gps.chkZDA, gps.chkGGA, gps.chkGSA, gps.chkGSV, gps.chkDTM}
            box.Checked = False
        Next
    End Sub

    Private Sub CloseAndForget(gps As BaseGPS, udpRow As Integer)
        SetSavePolicy(False, True, False)
        gps.Close()
        DrainUdpSends()
        If udpRow >= 0 Then RemoveUdpRow(udpRow)
    End Sub

    Private Function TraceLines(owner As String) As String()
        Return _main.rtbTrace.Lines.Where(Function(line) line.StartsWith(owner & StringTable.Strings2.GetString(46992))).ToArray()
    End Function

    ''' <summary>
    ''' The masks of the position boxes are hidden strings (ids 6802, 6838) that read as tokens
    ''' and refuse every position text; without a mask the boxes hold what FormatLatitude and
    ''' FormatLongitude write, as the real masks would.
    ''' </summary>
    Private Shared Sub SetPosition(gps As BaseGPS, latitude As Decimal, longitude As Decimal)
        gps.DegreesInputBox1.Mask = ""
        gps.DegreesInputBox2.Mask = ""
        gps.DegreesInputBox1.Text = Astronomy.AngleConverter.FormatLatitude(latitude)
        gps.DegreesInputBox2.Text = Astronomy.AngleConverter.FormatLongitude(longitude)
    End Sub

    Private Shared Function WaitForChange(box As Control, seconds As Double) As Boolean
        Dim before As String = box.Text
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do While box.Text = before AndAlso Date.Now < until
            Pump(10)
        Loop
        Return box.Text <> before
    End Function

    <Fact>
    Public Sub OpenMakesTheLayoutTheMainWindowReadsAndListsThePorts()
        Dim udp As Integer = AddUdpRow(40101)
        Dim gps As BaseGPS = OpenGps("~8330~open")
        Try
            Assert.Equal(StringTable.Strings2.GetString(8330), gps.Tag)
            Assert.Contains(gps, _main.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document))
            Dim position As Control = gps.Controls(StringTable.Strings2.GetString(8340))
            Assert.Same(gps.tbCourse, position.Controls(StringTable.Strings2.GetString(8362)))
            Assert.Same(gps.tbVelocity, position.Controls(StringTable.Strings2.GetString(8382)))
            Assert.Same(gps.tbAltitude, position.Controls(StringTable.Strings2.GetString(20978)))
            Assert.Same(gps.DegreesInputBox1, position.Controls(StringTable.Strings2.GetString(1674)))
            Assert.Same(gps.tbRudder, gps.Controls(StringTable.Strings2.GetString(6392)))
            Assert.Same(gps.lblHiddenWPLFilePath, gps.Controls(StringTable.Strings2.GetString(33024)))
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count, gps.cmbSelectedPort.Items.Count)
            Assert.Equal(CType(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(udp), dsSettings.dtUDPsettingsRow).Name, gps.cmbSelectedPort.Items(Astronomy.AngleConverter.PendingPorts.Count + udp))
        Finally
            CloseAndForget(gps, udp)
        End Try
    End Sub

    <Fact>
    Public Sub StartSendsTheTickedSentencesUntilStop()
        Dim udp As Integer = AddUdpRow(40102)
        Dim gps As BaseGPS = OpenGps("~8330~send")
        Try
            ChooseUdpRow(gps, udp)
            gps.chkGLL.Checked = False
            gps.chkVTG.Checked = False
            gps.chkRMC.Checked = True
            gps.chkGGA.Checked = True
            gps.optP.Checked = True
            gps.strP.Text = "PQ"
            gps.tbInterval.Value = 0.3D
            _main.rtbTrace.Clear()

            Click(gps.btnStart)
            Dim until As Date = Date.Now.AddSeconds(30)
            Do Until TraceLines("~8330~send").Length >= 2 OrElse Date.Now > until
                Pump(20)
            Loop
            Click(gps.btnStop)
            DrainUdpSends()

            Dim sent As String() = TraceLines("~8330~send")
            Dim talker As String = StringTable.Strings2.GetString(45468) & "PQ"
            Assert.Contains(sent, Function(line) line.Contains(talker & StringTable.Strings2.GetString(34300)))
            Assert.Contains(sent, Function(line) line.Contains(talker & StringTable.Strings2.GetString(34474)))
            Assert.DoesNotContain(sent, Function(line) line.Contains(StringTable.Strings2.GetString(31676)) OrElse line.Contains(StringTable.Strings2.GetString(34398)))
            Assert.All(sent, Sub(line) Assert.Matches("\*[0-9A-F]{2}$", line))
            Assert.True(gps.btnStart.Enabled)
            Assert.False(gps.BaseGpsTimer.Enabled)

            _main.rtbTrace.Clear()
            Pump(500)
            Assert.Empty(TraceLines("~8330~send"))
        Finally
            CloseAndForget(gps, udp)
        End Try
    End Sub

    <Fact>
    Public Sub EachPositionTickMovesBySpeedTimesTimeAlongTheCourse()
        Dim udp As Integer = AddUdpRow(40103)
        Dim gps As BaseGPS = OpenGps("~8330~move")
        Try
            ChooseUdpRow(gps, udp)
            SendNothing(gps)
            SetPosition(gps, 3600D, 600D)
            gps.tbCourse.Text = "90"
            gps.tbVelocity.Text = "36"
            gps.udPosUpdate.Value = 1D
            Click(gps.btnStart)

            ' 36 knots for 1 s is 0.01 nautical mile: due east at 60 degrees north, 0.02 minute of longitude.
            Assert.True(WaitForChange(gps.DegreesInputBox2, 30))
            Assert.Equal(3600D, Astronomy.AngleConverter.ParseLatitude(gps.DegreesInputBox1.Text))
            Assert.Equal(600.02, CDbl(Astronomy.AngleConverter.ParseLongitude(gps.DegreesInputBox2.Text)), 6)

            ' Due north: 0.01 minute of latitude, the longitude stays.
            gps.tbCourse.Text = "0"
            Assert.True(WaitForChange(gps.DegreesInputBox1, 30))
            Click(gps.btnStop)
            Assert.Equal(3600.01, CDbl(Astronomy.AngleConverter.ParseLatitude(gps.DegreesInputBox1.Text)), 6)
            Assert.Equal(600.02, CDbl(Astronomy.AngleConverter.ParseLongitude(gps.DegreesInputBox2.Text)), 6)
        Finally
            CloseAndForget(gps, udp)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutSendIntervalThePositionRunsForTheTimeElapsed()
        Dim udp As Integer = AddUdpRow(40104)
        Dim gps As BaseGPS = OpenGps("~8330~elapsed")
        Try
            ChooseUdpRow(gps, udp)
            SendNothing(gps)
            SetPosition(gps, 0D, 0D)
            gps.tbVelocity.Text = "3600"
            gps.tbInterval.Value = 0D
            gps.udPosUpdate.Value = 2D
            Dim started As Date = Date.Now
            Click(gps.btnStart)

            Assert.True(WaitForChange(gps.DegreesInputBox1, 30))
            Dim seen As Date = Date.Now
            Click(gps.btnStop)
            ' One nautical mile a second for the two seconds (or more) of the first update, not one.
            Dim run As Decimal = Astronomy.AngleConverter.ParseLatitude(gps.DegreesInputBox1.Text)
            Assert.InRange(run, 1.9D, CDec((seen - started).TotalSeconds))
        Finally
            CloseAndForget(gps, udp)
        End Try
    End Sub

    <Fact>
    Public Sub ZdaGivesTheMinutesOfTheUtcOffset()
        Dim udp As Integer = AddUdpRow(40105)
        Dim gps As BaseGPS = OpenGps("~8330~zda")
        Try
            ChooseUdpRow(gps, udp)
            SendNothing(gps)
            gps.chkZDA.Checked = True
            gps.udUTCOffset.Value = 5.75D
            gps.tbInterval.Value = 0D
            _main.rtbTrace.Clear()

            Click(gps.btnStart)
            Click(gps.btnStop)
            DrainUdpSends()

            Dim separator As String = StringTable.Strings2.GetString(7012)
            Dim zda As String = Assert.Single(TraceLines("~8330~zda"))
            Assert.Contains(StringTable.Strings2.GetString(34438), zda)
            Assert.Contains(separator & "5" & separator & "45*", zda)
        Finally
            CloseAndForget(gps, udp)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAlwaysWritesTheRowAndTheNodeAndReopeningRestoresIt()
        Dim table As dsInstruments.dtGPSDataTable = CType(Astronomy.AngleConverter.GpsTable, dsInstruments.dtGPSDataTable)
        Dim folder As TreeNode = _main.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(8330), True)(0)
        Dim gps As BaseGPS = OpenGps("~8330~keep")
        Dim reopened As BaseGPS = Nothing
        Try
            gps.tbDesc.Text = "bridge"
            gps.tbCourse.Text = "123"
            gps.tbVelocity.Text = "12.5"
            gps.chkGLL.Checked = False
            gps.chkZDA.Checked = True
            gps.udPosUpdate.Value = 2.5D
            SetSavePolicy(True, False, False)
            Assert.True(gps.Close())

            Dim row As dsInstruments.dtGPSRow = table.Rows.Cast(Of dsInstruments.dtGPSRow)().Single(Function(r) r.ID = "~8330~keep")
            Assert.Equal("123", row.tbCourse)
            Assert.Equal("12.5", row.tbVelocity)
            Assert.Equal("2.5", row.udPosUpdate)
            Assert.Contains("~8330~keep", File.ReadAllText(Path.Combine(DataFolder(), "instruments.xml")))
            Assert.Contains(folder.Nodes.Cast(Of TreeNode)(), Function(node) node.Name = "~8330~keep" AndAlso node.Text.Contains("bridge"))

            reopened = OpenGps("~8330~keep", False)
            Assert.Equal("bridge", reopened.tbDesc.Text)
            Assert.Equal("123", reopened.tbCourse.Text)
            Assert.Equal("12.5", reopened.tbVelocity.Text)
            Assert.Equal(2.5D, reopened.udPosUpdate.Value)
            Assert.False(reopened.chkGLL.Checked)
            Assert.True(reopened.chkZDA.Checked)
        Finally
            If reopened IsNot Nothing Then CloseAndForget(reopened, -1)
            For Each row As dsInstruments.dtGPSRow In table.Rows.Cast(Of dsInstruments.dtGPSRow)().Where(Function(r) r.ID = "~8330~keep").ToArray()
                table.Rows.Remove(row)
            Next
            For Each node As TreeNode In folder.Nodes.Find("~8330~keep", False)
                node.Remove()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub AskAndCancelKeepsTheTabOpenAndRunning()
        Dim udp As Integer = AddUdpRow(40106)
        Dim gps As BaseGPS = OpenGps("~8330~ask")
        Try
            ChooseUdpRow(gps, udp)
            SendNothing(gps)
            Click(gps.btnStart)
            SetSavePolicy(False, False, True)

            ' The message-box closer dismisses the question, as Cancel does.
            Assert.False(gps.Close())

            Assert.Contains(gps, _main.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document))
            Assert.True(gps.BaseGpsTimer.Enabled)
            Assert.True(gps.BaseUpdateTimer.Enabled)
        Finally
            CloseAndForget(gps, udp)
        End Try
        Assert.False(gps.BaseGpsTimer.Enabled)
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim gps As BaseGPS = OpenGps("~8330~menu")
        gps.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, gps.DockSituation)
        gps.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, gps.DockSituation)
        Assert.Contains(gps, _main.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document))
        gps.tsClose.PerformClick()
        Assert.DoesNotContain(gps, _main.SandDockManager1.GetDockControls())
    End Sub

    ''' <summary>Answers the next file dialog with the given path, as a user typing it would.</summary>
    Private Shared Sub AnswerFileDialog(path As String)
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If form.Modal AndAlso form.AcceptButton IsNot Nothing AndAlso Not form.GetType().Name.Contains("MessageBox") Then
                                            answer.Stop()
                                            Dim name As ComboBox = FindControls(form).OfType(Of ComboBox)().First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown)
                                            name.Text = path
                                            form.AcceptButton.PerformClick()
                                        End If
                                    Next
                                End Sub
        answer.Start()
    End Sub

    Private Shared Iterator Function FindControls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In FindControls(child)
                Yield grandChild
            Next
        Next
    End Function

    <Fact>
    Public Sub NavigateLoadsARouteOfWaypointRecords()
        Dim route As String = Path.Combine(DataFolder(), "route.txt")
        Dim record As String = StringTable.Strings2.GetString(33604)
        File.WriteAllLines(route, {record & ",5000.0000,N,00100.0000,E,WP1", record & ",5010.0000,N,00100.0000,E,WP2", record & ",5020.0000,N,00110.0000,E,WP3"})
        Dim gps As BaseGPS = OpenGps("~8330~route")
        Try
            AnswerFileDialog(route)
            gps.rbNavigate.Checked = True

            Assert.True(gps.rbNavigate.Checked)
            Assert.Equal(route, gps.lblHiddenWPLFilePath.Text)
            Assert.Equal(route, _main.lblWpPath.Text)
            Assert.Equal("WP2", gps.Frame4.Text)
            Assert.True(gps.Frame4.Enabled)
            Assert.True(gps.chkXTE.Enabled)

            gps.rbNormal.Checked = True
            Assert.Equal("", gps.lblHiddenWPLFilePath.Text)
            Assert.False(gps.chkXTE.Enabled)
            Assert.False(gps.Frame4.Enabled)
        Finally
            CloseAndForget(gps, -1)
            File.Delete(route)
        End Try
    End Sub
End Class
