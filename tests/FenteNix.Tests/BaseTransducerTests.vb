Imports System.IO

''' <summary>
''' The transducer window, opened as frmMain opens it, sends one sentence per tick with
''' the ticked sensors on the chosen port, and saves and restores its row on close as the general
''' settings say. Sends are read in the trace window (a UDP row's datagram is not delivered under
''' the string-table stand-in).
''' </summary>
Public Class BaseTransducerTests
    Implements IDisposable

    Private _settings As dsSettings.dtGeneralSettingsRow
    Private _policy As String()
    Private _udpRows As Integer
    Private ReadOnly _opened As New List(Of BaseTransducer)

    ''' <summary>Kept apart from Remember, so that the module starts only after the data folder is set.</summary>
    Public Sub New()
        MainWindow()
        Remember()
    End Sub

    Private Sub Remember()
        _settings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        _policy = {_settings.SaveAlways, _settings.SaveNever, _settings.SaveAsk}
        _udpRows = CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetSavePolicy(False, True, False)
        For Each window As BaseTransducer In _opened
            If window.Parent IsNot Nothing Then window.Close()
            window.Dispose()
        Next
        DrainUdpSends()
        _settings.SaveAlways = _policy(0)
        _settings.SaveNever = _policy(1)
        _settings.SaveAsk = _policy(2)
        Dim udp As DataTable = CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable)
        Do While udp.Rows.Count > _udpRows
            udp.Rows.RemoveAt(udp.Rows.Count - 1)
        Loop
        Dim table As DataTable = CType(Astronomy.AngleConverter.TransducerTable, DataTable)
        For Each row As dsInstruments.dtTransducerRow In table.Select()
            If CStr(row.ID) Like "Test transducer*" Then
                table.Rows.Remove(row)
                Astronomy.AngleConverter.SaveSchema()
            End If
        Next
        For Each node As TreeNode In MainWindow().tvInstruments.Nodes.Find(StringTable.Strings2.GetString(53682), True)
            For Each child As TreeNode In node.Nodes.Cast(Of TreeNode)().ToArray()
                If child.Name.StartsWith("Test transducer") Then child.Remove()
            Next
        Next
    End Sub

    ''' <summary>As frmMain.OpenTransducerInstrument does once its name dialog says OK.</summary>
    Private Function OpenTransducer(name As String) As BaseTransducer
        Dim window As New BaseTransducer()
        window.Manager = MainWindow().SandDockManager1
        window.TabText = name
        window.Text = window.TabText
        window.Open()
        Application.DoEvents()
        _opened.Add(window)
        Return window
    End Function

    Private Sub SetSavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        _settings.SaveAlways = CStr(always)
        _settings.SaveNever = CStr(never)
        _settings.SaveAsk = CStr(ask)
    End Sub

    Private Shared Function SavedRow(name As String) As dsInstruments.dtTransducerRow
        For Each row As dsInstruments.dtTransducerRow In CType(Astronomy.AngleConverter.TransducerTable, DataTable).Rows
            If row.ID = name Then Return row
        Next
        Return Nothing
    End Function

    Private Shared Function UdpEntry(udpRow As Integer) As Integer
        Return Astronomy.AngleConverter.PendingPorts.Count + udpRow
    End Function

    <Fact>
    Public Sub SavedOnCloseAndRestoredOnReopen()
        Dim udp As Integer = AddUdpRow(10110)
        SetSavePolicy(True, False, False)
        Dim window As BaseTransducer = OpenTransducer("Test transducer 1")
        Assert.Equal(UdpEntry(udp) + 1, window.cmbSelectedPort.Items.Count)

        window.tbDesc.Text = "hull"
        window.chkS2Active.Checked = True
        window.cmbS2Type.Text = "Pressure"
        window.udS2Value.Value = 12.5D
        window.tbS2ID.Text = "BARO"
        window.optP.Checked = True
        window.strP.Text = "YX"
        window.chkChecksum.Checked = False
        window.tbInterval.Value = 2.5D
        window.cmbSelectedPort.SelectedIndex = UdpEntry(udp)
        window.Close()

        Assert.Null(window.Parent)
        Dim row As dsInstruments.dtTransducerRow = SavedRow("Test transducer 1")
        Assert.NotNull(row)
        Assert.Equal("hull", row.tbTag)
        Assert.Equal("BARO", row.tbS2Id)
        Assert.Contains("Test transducer 1", File.ReadAllText(Path.Combine(DataFolder(), "instruments.xml")))
        Dim folder As TreeNode = MainWindow().tvInstruments.Nodes.Find(StringTable.Strings2.GetString(53682), True)(0)
        Assert.True(folder.Nodes.ContainsKey("Test transducer 1"))

        Dim again As BaseTransducer = OpenTransducer("Test transducer 1")
        Assert.Equal("hull", again.tbDesc.Text)
        Assert.True(again.chkS2Active.Checked)
        Assert.Equal("Pressure", again.cmbS2Type.Text)
        Assert.Equal(12.5D, again.udS2Value.Value)
        Assert.Equal("BARO", again.tbS2ID.Text)
        Assert.True(again.optP.Checked)
        Assert.True(again.strP.Enabled)
        Assert.Equal("YX", again.strP.Text)
        Assert.False(again.chkChecksum.Checked)
        Assert.Equal(2.5D, again.tbInterval.Value)
        Assert.Equal(UdpEntry(udp), again.cmbSelectedPort.SelectedIndex)
    End Sub

    <Fact>
    Public Sub EachTickSendsTheTickedSensorsOnTheChosenPort()
        AddUdpRow(10111)
        Dim second As Integer = AddUdpRow(10112)
        Dim window As BaseTransducer = OpenTransducer("Test transducer 2")
        window.chkS1Active.Checked = True
        window.cmbS1Type.Text = "Temperature"
        window.cmbS1Unit.Text = "Celsius"
        window.tbS1ID.Text = "SEA"
        window.chkS2Active.Checked = True
        window.cmbS2Type.Text = "Angular"
        window.cmbS2Unit.Text = "Degrees"
        window.tbS2ID.Text = ""
        window.chkS3Active.Checked = False
        window.chkS4Active.Checked = False
        window.optP.Checked = True
        window.strP.Text = "YX"
        window.tbInterval.Value = 1D
        window.cmbSelectedPort.SelectedIndex = UdpEntry(second)
        DrainUdpSends()
        Dim trace As RichTextBox = MainWindow().rtbTrace
        Dim before As Integer = trace.TextLength

        ' The failed UDP delivery shows a message box (UdpSendGate shuts it) and then the trace
        ' line; Stop is clicked once the first tick is traced, and a tick queued meanwhile still goes.
        window.btnStart.PerformClick()
        Assert.False(window.cmbSelectedPort.Enabled)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do While trace.TextLength = before AndAlso Date.Now < until
            Pump(20)
        Loop
        window.btnStop.PerformClick()
        Assert.True(window.cmbSelectedPort.Enabled)
        DrainUdpSends()
        Dim sent As String = trace.Text.Substring(before)
        Pump(1500)
        Assert.Equal(sent, trace.Text.Substring(before))

        Dim value As String = StringTable.Strings2.GetString(53828)
        Dim sep As String = StringTable.Strings2.GetString(7012)
        Dim sentence As String = "YX" & StringTable.Strings2.GetString(52058) &
            sep & "T" & sep & value & sep & "C" & sep & "SEA" &
            sep & "A" & sep & value & sep & "D" & sep & StringTable.Strings2.GetString(11220) & "*"
        Dim ticks As String() = sent.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.NotEmpty(ticks)
        Assert.All(ticks, Sub(line) Assert.StartsWith("Test transducer 2" & StringTable.Strings2.GetString(46992) & StringTable.Strings2.GetString(7024) & second & StringTable.Strings2.GetString(45468) & sentence, line))
    End Sub

    <Fact>
    Public Sub ClosingFollowsTheSavePolicy()
        Dim udp As Integer = AddUdpRow(10113)
        Dim window As BaseTransducer = OpenTransducer("Test transducer 3")
        window.tbInterval.Value = 59.99D
        window.cmbSelectedPort.SelectedIndex = UdpEntry(udp)
        window.btnStart.PerformClick()

        ' Asked, and the box closed unanswered (Cancel): the tab stays open and running.
        SetSavePolicy(False, False, True)
        window.Close()
        Assert.NotNull(window.Parent)
        Assert.True(window.timerTransducer.Enabled)

        SetSavePolicy(False, True, False)
        window.Close()
        Assert.Null(window.Parent)
        Assert.False(window.timerTransducer.Enabled)
        Assert.Null(SavedRow("Test transducer 3"))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        SetSavePolicy(False, True, False)
        Dim window As BaseTransducer = OpenTransducer("Test transducer 4")

        window.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, window.DockSituation)
        window.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, window.DockSituation)
        window.tsClose.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.None, window.DockSituation)
    End Sub
End Class
