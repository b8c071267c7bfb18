Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The radar target window BaseRadar, opened as frmMain opens it, sending TTM, TLL, TLB
''' and OSD through a UDP settings row (what a tick sends shows in the trace window).
''' </summary>
Public Class BaseRadarTests
    Implements IDisposable

    Private ReadOnly _opened As New List(Of BaseRadar)
    Private _window As frmMain
    Private _settings As dsSettings.dtGeneralSettingsRow
    Private _saved As Object()
    Private _udpRow As Integer

    ''' <summary>
    ''' The data folder is set before anything here names AngleConverter: Mono runs the module's
    ''' initializer (which fixes its data folder) when it compiles a method that names it.
    ''' </summary>
    Public Sub New()
        DataFolder()
        Prepare()
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub Prepare()
        _window = MainWindow()
        _settings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        _saved = _settings.ItemArray
        _settings.NauticalMiles = "True"
        SavePolicy(False, True, False)
        _udpRow = AddUdpRow(47600)
        DrainUdpSends()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SavePolicy(False, True, False)
        For Each radar As BaseRadar In _opened
            If radar.DockSituation <> TD.SandDock.DockSituation.None Then radar.Close()
            radar.Dispose()
        Next
        DrainUdpSends()
        Dim radars As DataTable = CType(Astronomy.AngleConverter.RadarTable, DataTable)
        For Each row As dsInstruments.dtRadarRow In radars.Rows.Cast(Of dsInstruments.dtRadarRow)().ToArray()
            If row.RadarId.StartsWith("Radar test") Then radars.Rows.Remove(row)
        Next
        For Each node As TreeNode In _window.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(36856), True)
            For Each child As TreeNode In node.Nodes.Cast(Of TreeNode)().ToArray()
                If child.Name.StartsWith("Radar test") Then child.Remove()
            Next
        Next
        RemoveUdpRow(_udpRow)
        _settings.ItemArray = _saved
        File.Delete(Path.Combine(DataFolder(), "instruments.xml"))
    End Sub

    Private Sub SavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        _settings.SaveAlways = CStr(always)
        _settings.SaveNever = CStr(never)
        _settings.SaveAsk = CStr(ask)
    End Sub

    ''' <summary>As frmMain.OpenRadarInstrument does once the name is chosen.</summary>
    Private Function OpenRadar(name As String) As BaseRadar
        Dim radar As New BaseRadar()
        radar.Manager = _window.SandDockManager1
        radar.TabText = name
        radar.Text = radar.TabText
        radar.Open()
        Application.DoEvents()
        _opened.Add(radar)
        Return radar
    End Function

    ''' <summary>
    ''' The position masks are string-table tokens (~6802~, ~6838~) that no position text fits; an
    ''' empty mask stands in for the real ones, so the boxes hold the positions the window writes.
    ''' </summary>
    Private Shared Sub PlaceShips(radar As BaseRadar, targetLat As Decimal, targetLon As Decimal, ownLat As Decimal, ownLon As Decimal)
        For Each box As DegreesInputBox In {radar.DegreesInputBox1, radar.DegreesInputBox2, radar.OwnVesselDegreesInputBox1, radar.OwnVesselDegreesInputBox2}
            box.Mask = ""
        Next
        radar.DegreesInputBox1.Value = Astronomy.AngleConverter.FormatLatitude(targetLat)
        radar.DegreesInputBox2.Value = Astronomy.AngleConverter.FormatLongitude(targetLon)
        radar.OwnVesselDegreesInputBox1.Value = Astronomy.AngleConverter.FormatLatitude(ownLat)
        radar.OwnVesselDegreesInputBox2.Value = Astronomy.AngleConverter.FormatLongitude(ownLon)
    End Sub

    Private Sub ChooseUdpPort(radar As BaseRadar)
        radar.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + _udpRow
    End Sub

    Private Shared Function RadarFolder(window As frmMain) As TreeNode
        Return window.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(36856), True)(0)
    End Function

    <Fact>
    Public Sub SavedOnCloseAndRestoredOnReopen()
        Dim radar As BaseRadar = OpenRadar("Radar test save")
        radar.tbName.Text = "ALPHA"
        radar.udSpeed.Value = 12.5D
        radar.udCourse.Value = 45D
        radar.chkTtm.Checked = True
        radar.optP.Checked = True
        radar.tbStrP.Text = "XY"
        ChooseUdpPort(radar)
        SavePolicy(True, False, False)

        DrainUdpSends()
        radar.tsClose.PerformClick()

        Assert.Equal(TD.SandDock.DockSituation.None, radar.DockSituation)
        Assert.Contains("Radar test save", File.ReadAllText(Path.Combine(DataFolder(), "instruments.xml")))
        Assert.True(RadarFolder(_window).Nodes.ContainsKey("Radar test save"))

        Dim reopened As BaseRadar = OpenRadar("Radar test save")
        Assert.Equal("ALPHA", reopened.tbName.Text)
        Assert.Equal(12.5D, reopened.udSpeed.Value)
        Assert.Equal(45D, reopened.udCourse.Value)
        Assert.True(reopened.chkTtm.Checked)
        Assert.True(reopened.optP.Checked)
        Assert.Equal("XY", reopened.tbStrP.Text)
        Assert.Equal(radar.cmbSelectedPort.SelectedIndex, reopened.cmbSelectedPort.SelectedIndex)
        Assert.False(RadarFolder(_window).Nodes.ContainsKey("Radar test save"))
    End Sub

    <Fact>
    Public Sub StartSendsTheTickedSentencesAndStopEndsThem()
        Dim radar As BaseRadar = OpenRadar("Radar test send")
        radar.tbName.Text = "BRAVO"
        radar.optP.Checked = True
        radar.tbStrP.Text = "QQ"
        radar.chkTll.Checked = True
        radar.chkTtm.Checked = True
        radar.chkTlb.Checked = False
        radar.chkOsd.Checked = True
        radar.tbInterval.Value = 1D
        ChooseUdpPort(radar)
        _window.rtbTrace.Clear()
        Dim udpName As String = CType(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(_udpRow), dsSettings.dtUDPsettingsRow).Name
        Dim sent As String = Regex.Escape("Radar test send" & StringTable.Strings2.GetString(46992) & udpName & StringTable.Strings2.GetString(45468)) & "(\\[^\\]*\\)?QQ"
        Dim expected As String() = {sent & Regex.Escape(StringTable.Strings2.GetString(39164)), sent & Regex.Escape(StringTable.Strings2.GetString(39176)), sent & Regex.Escape(StringTable.Strings2.GetString(39244))}

        Click(radar.btnStart)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until expected.All(Function(pattern) Regex.IsMatch(_window.rtbTrace.Text, pattern)) OrElse Date.Now > until
            Pump(50)
        Loop
        Click(radar.btnStop)

        For Each pattern As String In expected
            Assert.Matches(pattern, _window.rtbTrace.Text)
        Next
        Assert.DoesNotContain(StringTable.Strings2.GetString(39232), _window.rtbTrace.Text)
        Assert.Contains("BRAVO", _window.rtbTrace.Text)
        Assert.False(radar.PositionUpdateTimer.Enabled)
        Assert.True(radar.btnStart.Enabled)
    End Sub

    <Fact>
    Public Sub OneTickMovesTheTargetBySpeedTimesTime()
        Dim radar As BaseRadar = OpenRadar("Radar test move")
        PlaceShips(radar, 1800D, 600D, 1790D, 600D)
        radar.udCourse.Value = 0D
        radar.udSpeed.Value = 36D
        radar.tbInterval.Value = 0D
        ChooseUdpPort(radar)

        Click(radar.btnStart)

        ' With no interval a start sends once, as one second of way: 36 knots make 0.01 nm.
        Assert.Equal(1800.01D, Math.Round(Astronomy.AngleConverter.ParseLatitude(radar.DegreesInputBox1.Text), 6))
        Assert.Equal(600D, Math.Round(Astronomy.AngleConverter.ParseLongitude(radar.DegreesInputBox2.Text), 6))
    End Sub

    ''' <summary>
    ''' A target 5 nm due north of a stopped own ship, steering 180 at 10 knots, meets it in 30
    ''' minutes. Target speed and course go into the CPA unscaled, and the minutes are shown as they are.
    ''' </summary>
    <Fact>
    Public Sub CpaOfATargetClosingHeadOn()
        Dim radar As BaseRadar = OpenRadar("Radar test cpa")
        PlaceShips(radar, 1805D, 600D, 1800D, 600D)
        radar.udCourse.Value = 180D
        radar.udSpeed.Value = 10D
        radar.udOwnCourse.Value = 0D
        radar.udOwnSpeed.Value = 0D
        radar.chkTtm.Checked = True
        radar.cmbType.SelectedIndex = 0
        radar.tbInterval.Value = 0D
        ChooseUdpPort(radar)

        Click(radar.btnStart)

        Assert.InRange(radar.udDistance.Value, 4.99D, 5.0D)
        Assert.InRange(radar.udCpaDistance.Value, 0D, 0.01D)
        Assert.InRange(radar.udCpaTime.Value, 29.9D, 30.0D)
    End Sub

    <Fact>
    Public Sub SaveAskCancelKeepsTheTabRunning()
        Dim radar As BaseRadar = OpenRadar("Radar test ask")
        radar.tbInterval.Value = 0.2D
        ChooseUdpPort(radar)
        Click(radar.btnStart)
        SavePolicy(False, False, True)

        radar.tsClose.PerformClick()

        Assert.Equal(TD.SandDock.DockSituation.Document, radar.DockSituation)
        Assert.True(radar.PositionUpdateTimer.Enabled)
        Assert.Equal(0, CType(Astronomy.AngleConverter.RadarTable, DataTable).Select().Count(Function(r) CType(r, dsInstruments.dtRadarRow).RadarId = "Radar test ask"))
    End Sub

    <Fact>
    Public Sub SaveNeverStopsTheTicksAndSavesNothing()
        Dim radar As BaseRadar = OpenRadar("Radar test never")
        radar.tbInterval.Value = 0.2D
        ChooseUdpPort(radar)
        Click(radar.btnStart)

        radar.tsClose.PerformClick()

        Assert.Equal(TD.SandDock.DockSituation.None, radar.DockSituation)
        Assert.False(radar.PositionUpdateTimer.Enabled)
        Assert.False(RadarFolder(_window).Nodes.ContainsKey("Radar test never"))
    End Sub

    ''' <summary>The main window finds a radar tab by its Tag and shows the target's course in the control panel.</summary>
    <Fact>
    Public Sub ControlPanelFollowsTheActiveRadar()
        Dim radar As BaseRadar = OpenRadar("Radar test panel")
        radar.udCourse.Value = 45D
        OpenRadar("Radar test other")

        radar.Activate()

        Assert.Equal(45D, _window.nudCourse.Value)
    End Sub
End Class
