Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The SAR aircraft tab (AIS message 9). Opened as frmMain's btnAIS opens it; sends go
''' through a UDP settings row and are read from the main window's trace.
''' </summary>
Public Class AIS_SAR_AircraftTests
    Implements IDisposable

    Private ReadOnly _window As frmMain
    Private ReadOnly _settings As dsSettings.dtGeneralSettingsRow
    Private ReadOnly _saved As String()
    Private ReadOnly _tabs As New List(Of AIS_SAR_Aircraft)
    Private ReadOnly _udpRows As New List(Of DataRow)
    Private ReadOnly _context As Threading.SynchronizationContext

    Public Sub New()
        _window = MainWindow()
        _context = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        _settings = AisTargetSupport.GeneralSettings()
        _saved = {_settings.SaveAlways, _settings.SaveNever, _settings.SaveAsk, _settings.ChannelAlternate, _settings.ChannelB}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AisTargetSupport.SetPolicy(False, True, False)
        For Each tab As AIS_SAR_Aircraft In _tabs
            If tab.Parent IsNot Nothing Then tab.Close()
            AisTargetSupport.Forget(_window, tab.TabText)
        Next
        DrainUdpSends()
        For Each row As DataRow In _udpRows
            CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Remove(row)
        Next
        _settings.SaveAlways = _saved(0)
        _settings.SaveNever = _saved(1)
        _settings.SaveAsk = _saved(2)
        _settings.ChannelAlternate = _saved(3)
        _settings.ChannelB = _saved(4)
        Threading.SynchronizationContext.SetSynchronizationContext(_context)
    End Sub

    ''' <summary>Opens the tab as frmMain.OpenInstrumentAndRun does after its dialog.</summary>
    Private Function OpenAircraft(name As String) As AIS_SAR_Aircraft
        Dim tab As New AIS_SAR_Aircraft()
        tab.Manager = _window.SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        _tabs.Add(tab)
        Return tab
    End Function

    Private Function NewUdpRow(remotePort As Integer) As Integer
        Dim n As Integer = AddUdpRow(remotePort)
        _udpRows.Add(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(n))
        Return n
    End Function

    ''' <summary>
    ''' Chooses UDP settings row n, which follows the serial ports in the port list. The port-choice
    ''' handler reads the row number at a fixed place after the hidden prefix and throws under the
    ''' string-table stand-in (README, known limits); the choice stays.
    ''' </summary>
    Private Shared Sub ChooseUdpRow(tab As AIS_SAR_Aircraft, n As Integer)
        Try
            tab.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + n
        Catch ex As InvalidCastException
        End Try
    End Sub

    ''' <summary>
    ''' The masks read as their tokens (ids 6802 / 6838), which have room for no position (README,
    ''' known limits); without them the boxes hold the text FormatLatitude / FormatLongitude write.
    ''' </summary>
    Private Shared Sub SetPosition(tab As AIS_SAR_Aircraft, latitudeMinutes As Decimal, longitudeMinutes As Decimal)
        tab.mtbLatitude.Mask = ""
        tab.mtbLongitude.Mask = ""
        tab.mtbLatitude.Text = Astronomy.AngleConverter.FormatLatitude(latitudeMinutes)
        tab.mtbLongitude.Text = Astronomy.AngleConverter.FormatLongitude(longitudeMinutes)
    End Sub

    ''' <summary>The six-bit payload between the channel field and the fill-bit field of each sentence the tab sent.</summary>
    Private Function SentPayloads(tab As AIS_SAR_Aircraft, count As Integer) As List(Of String)
        Dim sep As String = Regex.Escape(StringTable.Strings2.GetString(7012))
        Dim pattern As New Regex(Regex.Escape(StringTable.Strings2.GetString(7778) & StringTable.Strings2.GetString(7794)) & sep &
                                 Regex.Escape(StringTable.Strings2.GetString(124)) & sep & "([0-W`-w]+)" &
                                 Regex.Escape(StringTable.Strings2.GetString(7808)) & "\*[0-9A-F]{2}")
        Dim payloads As New List(Of String)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do
            Pump(50)
            payloads = _window.rtbTrace.Lines.Where(Function(l) l.StartsWith(tab.TabText & StringTable.Strings2.GetString(46992))) _
                .Select(Function(l) pattern.Match(l)).Where(Function(m) m.Success).Select(Function(m) m.Groups(1).Value).ToList()
        Loop Until payloads.Count >= count OrElse Date.Now > until
        Return payloads
    End Function

    ''' <summary>The payload back to bits by the six-bit rules of ITU-R M.1371 (48-87 and 96-119 carry 0-63).</summary>
    Private Shared Function Bits(payload As String) As String
        Dim result As New Text.StringBuilder()
        For Each c As Char In payload
            Dim value As Integer = AscW(c) - 48
            If value > 40 Then value -= 8
            result.Append(Convert.ToString(value, 2).PadLeft(6, "0"c))
        Next
        Return result.ToString()
    End Function

    ''' <summary>The field of message 9 at the given bit offset and width; signed fields in two's complement.</summary>
    Private Shared Function Field(bits As String, offset As Integer, width As Integer, Optional signed As Boolean = False) As Long
        Dim value As Long = Convert.ToInt64(bits.Substring(offset, width), 2)
        If signed AndAlso bits(offset) = "1"c Then value -= 1L << width
        Return value
    End Function

    <Fact>
    Public Sub SavedOnCloseAsSarTargetAndRestoredOnReopen()
        Dim name As String = "SarRoundTrip"
        Dim tab As AIS_SAR_Aircraft = OpenAircraft(name)
        tab.tbMMSI.Text = "111222333"
        tab.tbName.Text = "Rescue 7"
        tab.tbCOG.Text = "245.5"
        tab.tbSOG.Text = "140"
        tab.tbAltitude.Text = "300"
        tab.chkRAIM.Checked = True
        tab.chkDTE.Checked = True
        tab.chkAssignedModeFlag.Checked = True
        tab.chkOwnShip.Checked = True
        tab.tbInterval.Value = 2.5D
        Dim latitude As String = tab.mtbLatitude.Text
        AisTargetSupport.SetPolicy(True, False, False)

        Assert.True(tab.Close())

        Dim row As dsInstruments.dtTargetRow = AisTargetSupport.TargetRow(name)
        Assert.Equal(StringTable.Strings2.GetString(11082), row.TargetType)
        Assert.Equal("111222333", row.MMSI)
        Assert.Contains(name, File.ReadAllText(Path.Combine(Astronomy.AngleConverter.AppDataDirectory.FullName, "instruments.xml")))
        Assert.Contains(AisTargetSupport.Folder(_window).Nodes.Cast(Of TreeNode)(), Function(n) n.Text.StartsWith(name & StringTable.Strings2.GetString(6756) & "Rescue 7"))

        AisTargetSupport.AddNodes(_window, name)
        Dim reopened As AIS_SAR_Aircraft = OpenAircraft(name)
        Assert.Equal("111222333", reopened.tbMMSI.Text)
        Assert.Equal("Rescue 7", reopened.tbName.Text)
        Assert.Equal("245.5", reopened.tbCOG.Text)
        Assert.Equal("140", reopened.tbSOG.Text)
        Assert.Equal("300", reopened.tbAltitude.Text)
        Assert.Equal(latitude, reopened.mtbLatitude.Text)
        Assert.True(reopened.chkRAIM.Checked AndAlso reopened.chkDTE.Checked AndAlso reopened.chkAssignedModeFlag.Checked AndAlso reopened.chkOwnShip.Checked)
        Assert.Equal(2.5D, reopened.tbInterval.Value)
        Assert.Empty(AisTargetSupport.AddedNodes(_window, name))
    End Sub

    <Fact>
    Public Sub StartSendsMessage9WithTheAircraftMovingEachTickUntilStop()
        Dim udp As Integer = NewUdpRow(10190)
        Dim tab As AIS_SAR_Aircraft = OpenAircraft("SarSender")
        _settings.ChannelAlternate = CStr(False)
        _settings.ChannelB = CStr(False)
        tab.tbMMSI.Text = "111222333"
        tab.tbCOG.Text = "180"
        tab.tbSOG.Text = "600"
        tab.tbAltitude.Text = "1500"
        tab.tbInterval.Value = 0.5D
        SetPosition(tab, 3030.5D, -725.25D)

        tab.btnStart.PerformClick()
        Assert.False(tab.timerMessage9.Enabled)

        ChooseUdpRow(tab, udp)
        tab.btnStart.PerformClick()
        Assert.True(tab.timerMessage9.Enabled)
        Assert.False(tab.cmbSelectedPort.Enabled)
        Dim payloads As List(Of String) = SentPayloads(tab, 2)
        Click(tab.btnStop)

        Assert.False(tab.timerMessage9.Enabled)
        Assert.True(tab.btnStart.Enabled)
        Assert.True(payloads.Count >= 2)
        Dim first As String = Bits(payloads(0))
        Dim second As String = Bits(payloads(1))
        Assert.Equal(168, first.Length)
        Assert.Equal(9L, Field(first, 0, 6))
        Assert.Equal(111222333L, Field(first, 8, 30))
        Assert.Equal(1500L, Field(first, 38, 12))
        Assert.Equal(600L, Field(first, 50, 10))
        Assert.Equal(-7252500L, Field(first, 61, 28, True))
        Assert.Equal(1800L, Field(first, 116, 12))
        ' 600 knots for 0.5 s is 1/12 of a minute of latitude, southward on course 180.
        Dim stepSouth As Long = 833
        Assert.InRange(Field(first, 89, 27, True), 30305000L - stepSouth - 2, 30305000L - stepSouth + 2)
        Assert.InRange(Field(first, 89, 27, True) - Field(second, 89, 27, True), stepSouth - 2, stepSouth + 2)
        Assert.Equal(-7252500L, Field(second, 61, 28, True))

        ' A negative altitude goes out as 4095, not available, and the reports go on.
        DrainUdpSends()
        Dim sent As Integer = SentPayloads(tab, 0).Count
        tab.tbAltitude.Text = "-20"
        tab.btnStart.PerformClick()
        Dim afterNegative As List(Of String) = SentPayloads(tab, sent + 1)
        Click(tab.btnStop)
        Assert.True(afterNegative.Count > sent)
        Assert.Equal(4095L, Field(Bits(afterNegative(sent)), 38, 12))
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsSendingAndSaveNeverStops()
        Dim udp As Integer = NewUdpRow(10191)
        Dim tab As AIS_SAR_Aircraft = OpenAircraft("SarCancel")
        tab.tbCOG.Text = "10"
        tab.tbSOG.Text = "100"
        tab.tbAltitude.Text = "200"
        SetPosition(tab, 600D, 600D)
        ChooseUdpRow(tab, udp)
        tab.btnStart.PerformClick()
        AisTargetSupport.SetPolicy(False, False, True)

        Assert.False(tab.Close())
        Assert.NotNull(tab.Parent)
        Assert.True(tab.timerMessage9.Enabled)
        Assert.Null(AisTargetSupport.TargetRow(tab.TabText))

        AisTargetSupport.SetPolicy(False, True, False)
        Assert.True(tab.Close())
        Assert.False(tab.timerMessage9.Enabled)
        Assert.Null(AisTargetSupport.TargetRow(tab.TabText))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As AIS_SAR_Aircraft = OpenAircraft("SarMenu")
        AisTargetSupport.SetPolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.Null(tab.Parent)
    End Sub
End Class

''' <summary>What the AIS target tests share: the target table, the AIS folder of the tree, the save policy.</summary>
Friend Module AisTargetSupport

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Function GeneralSettings() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    Friend Sub SetPolicy(always As Boolean, never As Boolean, ask As Boolean)
        Dim settings As dsSettings.dtGeneralSettingsRow = GeneralSettings()
        settings.SaveAlways = CStr(always)
        settings.SaveNever = CStr(never)
        settings.SaveAsk = CStr(ask)
    End Sub

    Friend Function TargetRow(name As String) As dsInstruments.dtTargetRow
        For Each row As dsInstruments.dtTargetRow In CType(Astronomy.AngleConverter.TargetTable, DataTable).Rows
            If row.TargetID = name Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>The AIS folder (id 6740) of the main window's tree.</summary>
    Friend Function Folder(window As frmMain) As TreeNode
        Return window.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(6740), True)(0)
    End Function

    ''' <summary>
    ''' Two adjacent nodes for the target, with its name and a space as a node text made with the
    ''' real separator would start: a reopened tab removes every one of them.
    ''' </summary>
    Friend Sub AddNodes(window As frmMain, name As String)
        Folder(window).Nodes.Add(name & " (1)")
        Folder(window).Nodes.Add(name & " (2)")
    End Sub

    Friend Function AddedNodes(window As frmMain, name As String) As TreeNode()
        Return Folder(window).Nodes.Cast(Of TreeNode)().Where(Function(n) n.Text.StartsWith(name & " ")).ToArray()
    End Function

    ''' <summary>Removes the target's rows and tree nodes.</summary>
    Friend Sub Forget(window As frmMain, name As String)
        Dim row As dsInstruments.dtTargetRow = TargetRow(name)
        Do While row IsNot Nothing
            CType(Astronomy.AngleConverter.TargetTable, DataTable).Rows.Remove(row)
            row = TargetRow(name)
        Loop
        For Each node As TreeNode In Folder(window).Nodes.Cast(Of TreeNode)().Where(Function(n) n.Text.StartsWith(name)).ToArray()
            node.Remove()
        Next
        Astronomy.AngleConverter.SaveSchema()
    End Sub
End Module
