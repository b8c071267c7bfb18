Imports System.IO

''' <summary>
''' The depth sounder tab. Sends go through a UDP settings row; what a tick sent is read
''' from the main window's trace (the hidden address check keeps the datagram itself from leaving).
''' </summary>
Public Class BaseSounderTests
    Implements IDisposable

    Private ReadOnly _window As frmMain
    Private ReadOnly _settings As dsSettings.dtGeneralSettingsRow
    Private ReadOnly _savedPolicy As String()
    Private ReadOnly _tabs As New List(Of BaseSounder)
    Private ReadOnly _udpRows As New List(Of DataRow)
    Private ReadOnly _context As Threading.SynchronizationContext

    Public Sub New()
        _window = MainWindow()
        ' The send workers report progress to the status bar; as in the program, that runs on the
        ' window's thread only when the test thread carries the Windows Forms context.
        _context = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        _settings = GeneralSettings()
        _savedPolicy = {_settings.SaveAlways, _settings.SaveNever, _settings.SaveAsk, _settings.Version230}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetSavePolicy(False, True, False)
        For Each tab As BaseSounder In _tabs
            If tab.Parent IsNot Nothing Then tab.Close()
            Forget(tab.TabText)
        Next
        DrainUdpSends()
        For Each row As DataRow In _udpRows
            CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Remove(row)
        Next
        _settings.SaveAlways = _savedPolicy(0)
        _settings.SaveNever = _savedPolicy(1)
        _settings.SaveAsk = _savedPolicy(2)
        _settings.Version230 = _savedPolicy(3)
        Threading.SynchronizationContext.SetSynchronizationContext(_context)
    End Sub

    ''' <summary>
    ''' The general settings row. Kept out of the constructor: Mono initializes the module when it
    ''' compiles a method that names it, which must come after DataFolder() (MainWindow).
    ''' </summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Function GeneralSettings() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    ''' <summary>Opens the tab as frmMain.OpenSounderInstrument does after its dialog.</summary>
    Private Function OpenSounder(name As String) As BaseSounder
        Dim tab As New BaseSounder()
        tab.Manager = _window.SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        _tabs.Add(tab)
        Return tab
    End Function

    Private Function NewUdpRow() As Integer
        Dim index As Integer = AddUdpRow(10110)
        _udpRows.Add(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(index))
        Return index
    End Function

    ''' <summary>
    ''' Chooses UDP settings row n in the port list, where it follows the serial ports. The port
    ''' summary (ShowUdpSettingsSummary) reads the row number at a fixed place after the hidden
    ''' prefix, which the string-table stand-in makes fail (README, known limits).
    ''' </summary>
    Private Shared Sub ChooseUdpRow(tab As BaseSounder, n As Integer)
        Try
            tab.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + n
        Catch ex As InvalidCastException
        End Try
    End Sub

    Private Sub SetSavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        _settings.SaveAlways = CStr(always)
        _settings.SaveNever = CStr(never)
        _settings.SaveAsk = CStr(ask)
    End Sub

    Private Shared Function FindRow(name As String) As dsInstruments.dtSounderRow
        For Each row As dsInstruments.dtSounderRow In CType(Astronomy.AngleConverter.SounderTable, DataTable).Rows
            If row.ID = name Then Return row
        Next
        Return Nothing
    End Function

    Private Sub Forget(name As String)
        Dim row As dsInstruments.dtSounderRow = FindRow(name)
        Do While row IsNot Nothing
            CType(Astronomy.AngleConverter.SounderTable, DataTable).Rows.Remove(row)
            row = FindRow(name)
        Loop
        For Each node As TreeNode In _window.tvInstruments.Nodes.Find(name, True)
            node.Remove()
        Next
    End Sub

    Private Shared Function T(id As Integer) As String
        Return StringTable.Strings2.GetString(id)
    End Function

    ''' <summary>A depth field as the tick writes it (format id 36400).</summary>
    Private Shared Function Depth(value As Double) As String
        Return Format(value, T(36400))
    End Function

    ''' <summary>DBT, DBK or DBS (sentence id) with the depth given in metres, in feet, metres and fathoms.</summary>
    Private Shared Function DepthSentence(talker As String, sentenceId As Integer, meters As Double) As String
        Return talker & T(sentenceId) & Depth(meters * 3.2808) & T(40372) & Depth(meters) & T(34410) & Depth(meters * 0.5468) & T(40382)
    End Function

    ''' <summary>The trace lines this tab sent, once at least the given number of them with the text has arrived.</summary>
    Private Function SentLines(tab As BaseSounder, text As String, count As Integer) As String()
        Dim lines As String() = {}
        Dim until As Date = Date.Now.AddSeconds(30)
        Do
            Pump(50)
            lines = _window.rtbTrace.Lines.Where(Function(l) l.StartsWith(tab.TabText & T(46992))).ToArray()
        Loop Until lines.Count(Function(l) l.Contains(text)) >= count OrElse Date.Now > until
        Return lines
    End Function

    <Fact>
    Public Sub StartSendsTheTickedSentencesInTheChosenUnitEachTickAndStopEndsThem()
        Dim udp As Integer = NewUdpRow()
        Dim tab As BaseSounder = OpenSounder("Echo TX")
        _settings.Version230 = CStr(True)
        tab.udDepth.Value = 10D
        tab.optMeters.Checked = True
        tab.udRandomVar.Value = 0D
        tab.udMaxRange.Value = 40D
        tab.chkDBT.Checked = True
        tab.chkDPT.Checked = True
        tab.chkDBK.Checked = False
        tab.chkDBS.Checked = False
        tab.optP.Checked = True
        tab.strP.Text = "$XS"
        tab.tbInterval.Value = 1D

        tab.btnStart.PerformClick()
        Assert.False(tab.timerSounder.Enabled)
        Assert.True(tab.btnStart.Enabled)

        ChooseUdpRow(tab, udp)
        tab.btnStart.PerformClick()
        Assert.True(tab.timerSounder.Enabled)
        Assert.False(tab.cmbSelectedPort.Enabled)
        Dim dbt As String = DepthSentence("$XS", 40360, 10)
        Dim lines As String() = SentLines(tab, dbt, 2)
        Click(tab.btnStop)

        Assert.False(tab.timerSounder.Enabled)
        Assert.True(tab.btnStart.Enabled)
        Assert.True(lines.Count(Function(l) l.Contains(dbt & "*")) >= 2)
        Assert.All(lines.Where(Function(l) l.Contains("$XS" & T(40360))), Sub(l) Assert.Contains(dbt, l))
        Assert.Contains(lines, Function(l) l.Contains("$XS" & T(40390) & Format(10.0, T(34376)) & T(7012) & Format(0.0, T(34376)) & T(7012) & Format(40D, T(34376)) & "*"))
        Assert.DoesNotContain(lines, Function(l) l.Contains(T(40402)) OrElse l.Contains(T(40414)))
    End Sub

    <Fact>
    Public Sub TheOffsetMovesDbkToTheKeelAndDbsToTheSurface()
        Dim udp As Integer = NewUdpRow()
        Dim tab As BaseSounder = OpenSounder("Echo OFS")
        tab.udDepth.Value = 10D
        tab.optMeters.Checked = True
        tab.udRandomVar.Value = 0D
        tab.chkDBT.Checked = False
        tab.chkDPT.Checked = False
        tab.chkDBK.Checked = True
        tab.chkDBS.Checked = True
        tab.optP.Checked = True
        tab.strP.Text = "$XO"
        tab.tbInterval.Value = 0D
        ChooseUdpRow(tab, udp)

        tab.udOffset.Value = -2D
        tab.optToKeel.Checked = True
        tab.btnStart.PerformClick()
        Dim lines As String() = SentLines(tab, "$XO", 2)
        Click(tab.btnStop)
        Assert.Contains(lines, Function(l) l.Contains(DepthSentence("$XO", 40402, 8)))
        Assert.Contains(lines, Function(l) l.Contains(DepthSentence("$XO", 40414, 10)))

        tab.strP.Text = "$XW"
        tab.udOffset.Value = 2D
        tab.optToWaterline.Checked = True
        tab.btnStart.PerformClick()
        lines = SentLines(tab, "$XW", 2)
        Assert.Contains(lines, Function(l) l.Contains(DepthSentence("$XW", 40402, 10)))
        Assert.Contains(lines, Function(l) l.Contains(DepthSentence("$XW", 40414, 12)))
    End Sub

    <Fact>
    Public Sub SaveAlwaysKeepsTheTabInTheTreeAndReopeningRestoresIt()
        Dim tab As BaseSounder = OpenSounder("Echo RT")
        tab.tbDesc.Text = "fore"
        tab.udDepth.Value = 12.5D
        tab.optFathoms.Checked = True
        tab.udRandomVar.Value = 5D
        tab.udOffset.Value = -1.2D
        tab.optToKeel.Checked = True
        tab.udMaxRange.Value = 40D
        tab.optP.Checked = True
        tab.strP.Text = "$SN"
        tab.chkDBT.Checked = False
        tab.chkDBK.Checked = True
        tab.chkChecksum.Checked = False
        tab.tbInterval.Value = 2.5D
        SetSavePolicy(True, False, False)

        Assert.True(tab.Close())

        Dim row As dsInstruments.dtSounderRow = FindRow("Echo RT")
        Assert.NotNull(row)
        Assert.Equal("fore", row.tbTag)
        Assert.Contains("Echo RT", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
        Dim folder As TreeNode = _window.tvInstruments.Nodes.Find(T(40220), True)(0)
        Assert.Contains(folder.Nodes.Cast(Of TreeNode)(), Function(n) n.Name = "Echo RT" AndAlso n.Text.Contains("fore"))

        Dim again As BaseSounder = OpenSounder("Echo RT")
        Assert.Equal("fore", again.tbDesc.Text)
        Assert.Equal(12.5D, again.udDepth.Value)
        Assert.True(again.optFathoms.Checked)
        Assert.Equal(5D, again.udRandomVar.Value)
        Assert.Equal(-1.2D, again.udOffset.Value)
        Assert.True(again.optToKeel.Checked)
        Assert.Equal(40D, again.udMaxRange.Value)
        Assert.True(again.optP.Checked)
        Assert.Equal("$SN", again.strP.Text)
        Assert.False(again.chkDBT.Checked)
        Assert.True(again.chkDBK.Checked)
        Assert.False(again.chkChecksum.Checked)
        Assert.Equal(2.5D, again.tbInterval.Value)
    End Sub

    <Fact>
    Public Sub AskAnsweredCancelKeepsTheTabRunningAndNeverClosesWithoutSaving()
        Dim udp As Integer = NewUdpRow()
        Dim tab As BaseSounder = OpenSounder("Echo ASK")
        tab.tbInterval.Value = 50D
        ChooseUdpRow(tab, udp)
        tab.btnStart.PerformClick()

        SetSavePolicy(False, False, True)
        Assert.False(tab.Close())
        Assert.NotNull(tab.Parent)
        Assert.True(tab.timerSounder.Enabled)

        SetSavePolicy(False, True, False)
        Assert.True(tab.Close())
        Assert.False(tab.timerSounder.Enabled)
        Assert.Null(FindRow("Echo ASK"))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As BaseSounder = OpenSounder("Echo MENU")
        SetSavePolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        Assert.IsType(Of TabPage)(tab.Parent)
        tab.tsClose.PerformClick()
        Assert.Null(tab.Parent)
    End Sub
End Class
