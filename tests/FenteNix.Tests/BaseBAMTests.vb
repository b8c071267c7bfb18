Imports System.IO

''' <summary>
''' The alert management window, opened as frmMain opens it, lists the ports, steps
''' through the module's queue of received alert sentences, toggles listening, and saves and
''' restores its row on close as the general settings say. (Under the string-table stand-in no
''' port can be listened on, so the tests fill the queue as the receive path would.)
''' </summary>
Public Class BaseBAMTests
    Implements IDisposable

    Private _settings As dsSettings.dtGeneralSettingsRow
    Private _policy As String()
    Private _udpRows As Integer
    Private _addedFolder As TreeNode
    Private ReadOnly _opened As New List(Of BaseBAM)

    ''' <summary>Kept apart from Remember, so that the module starts only after the data folder is set.</summary>
    Public Sub New()
        MainWindow()
        Remember()
    End Sub

    Private Sub Remember()
        _settings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        _policy = {_settings.SaveAlways, _settings.SaveNever, _settings.SaveAsk}
        _udpRows = CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count
        Queue().Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetSavePolicy(False, True, False)
        For Each window As BaseBAM In _opened
            If window.Parent IsNot Nothing Then window.Close()
            window.Dispose()
        Next
        DrainUdpSends()
        Queue().Clear()
        Astronomy.AngleConverter.IsScanning = False
        _settings.SaveAlways = _policy(0)
        _settings.SaveNever = _policy(1)
        _settings.SaveAsk = _policy(2)
        Dim udp As DataTable = CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable)
        Do While udp.Rows.Count > _udpRows
            udp.Rows.RemoveAt(udp.Rows.Count - 1)
        Loop
        Dim table As DataTable = CType(Astronomy.AngleConverter.BamTable, DataTable)
        For Each row As dsInstruments.dtBAMRow In table.Select()
            If CStr(row.ID) Like "Test BAM*" Then
                table.Rows.Remove(row)
                Astronomy.AngleConverter.SaveSchema()
            End If
        Next
        If _addedFolder IsNot Nothing Then _addedFolder.Remove()
    End Sub

    Private Shared Function Queue() As Queue
        Return CType(Astronomy.AngleConverter.PendingQueue, Queue)
    End Function

    ''' <summary>As frmMain.ImportBamInstrument does once its name dialog says OK.</summary>
    Private Function OpenBam(name As String) As BaseBAM
        Dim window As New BaseBAM()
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

    ''' <summary>The BAM folder of the tree, made as the main window makes it when the settings include BAM.</summary>
    Private Function BamFolder() As TreeNode
        Dim tree As TreeView = MainWindow().tvInstruments
        Dim found As TreeNode() = tree.Nodes.Find(StringTable.Strings2.GetString(15662), True)
        If found.Length > 0 Then Return found(0)
        _addedFolder = New TreeNode With {.Name = StringTable.Strings2.GetString(15662), .Text = StringTable.Strings2.GetString(15662), .Tag = StringTable.Strings2.GetString(15662)}
        tree.Nodes(0).Nodes.Add(_addedFolder)
        Return _addedFolder
    End Function

    ''' <summary>Lets the window's timer and threads run until the control shows the text (or 30 s pass).</summary>
    Private Shared Sub WaitForText(control As Control, text As String)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until control.Text = text OrElse Date.Now > until
            Pump(20)
        Loop
    End Sub

    Private Shared Function SavedRow(name As String) As dsInstruments.dtBAMRow
        For Each row As dsInstruments.dtBAMRow In CType(Astronomy.AngleConverter.BamTable, DataTable).Rows
            If row.ID = name Then Return row
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub LoadsThePortsAndTheSavedRowAndSavesOnClose()
        AddUdpRow(10160)
        Dim folder As TreeNode = BamFolder()
        SetSavePolicy(True, False, False)
        Dim window As BaseBAM = OpenBam("Test BAM 1")
        Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count, window.cmbSelectedPort.Items.Count)
        Assert.True(window.timerBAM.Enabled)
        Assert.Equal(StringTable.Strings2.GetString(15662), window.Tag)

        window.tbDesc.Text = "bridge"
        window.chkChecksum.Checked = False
        window.Close()

        Assert.Null(window.Parent)
        Assert.False(window.timerBAM.Enabled)
        Dim row As dsInstruments.dtBAMRow = SavedRow("Test BAM 1")
        Assert.NotNull(row)
        Assert.Equal("bridge", row.Description)
        Assert.False(row.Checksum)
        Assert.Contains("Test BAM 1", File.ReadAllText(Path.Combine(DataFolder(), "instruments.xml")))
        Assert.True(folder.Nodes.ContainsKey("Test BAM 1"))

        Dim again As BaseBAM = OpenBam("Test BAM 1")
        Assert.Equal("bridge", again.tbDesc.Text)
        Assert.False(again.chkChecksum.Checked)
    End Sub

    <Fact>
    Public Sub ReceiveNextShowsTheNextQueuedSentenceAndTheTimerTheCount()
        Dim window As BaseBAM = OpenBam("Test BAM 2")
        Queue().Enqueue("$ALALF('1')")
        Queue().Enqueue("$ALALF('2')")
        Queue().Enqueue("$ALALF('3')")
        window.timerBAM.Interval = 50
        WaitForText(window.lbSentencesinStack, "3")
        Assert.Equal("3", window.lbSentencesinStack.Text)

        window.btnReceiveNext.PerformClick()

        Assert.Equal(2, Queue().Count)
        Assert.Equal("$ALALF('2')", Queue().Peek())
        Assert.NotEqual("", window.tbBAMSentences.Text)
        Assert.StartsWith(window.tbBAMSentences.Text, "$ALALF('2')")
        Assert.Equal("2", window.lbSentencesinStack.Text)
    End Sub

    <Fact>
    Public Sub StopTogglesListening()
        ' A tab saved with the first serial port chosen: Load restores it and listens (the port
        ' itself cannot be opened under the stand-in, and the box that says so is closed).
        Dim table As DataTable = CType(Astronomy.AngleConverter.BamTable, DataTable)
        Dim row As dsInstruments.dtBAMRow = CType(table.NewRow(), dsInstruments.dtBAMRow)
        row.ID = "Test BAM 3"
        row.Description = ""
        row.Checksum = True
        row.PortIndex = 0
        row.Interval = 1
        table.Rows.Add(row)
        Dim window As BaseBAM = OpenBam("Test BAM 3")
        Pump(500)
        Assert.Equal(0, window.cmbSelectedPort.SelectedIndex)
        Assert.True(window.btnStop.Enabled)
        Assert.False(Astronomy.AngleConverter.IsScanning)
        Assert.Equal(StringTable.Strings2.GetString(14012), window.btnStop.Text)

        window.btnStop.PerformClick()
        Assert.True(Astronomy.AngleConverter.IsScanning)
        Assert.Equal(StringTable.Strings2.GetString(15706), window.btnStop.Text)
        Assert.True(window.cmbSelectedPort.Enabled)

        ' Listening again runs ReceiveNext, which steps past the sentence shown.
        Queue().Enqueue("$ALALF('4')")
        Queue().Enqueue("$ALALF('5')")
        window.btnStop.PerformClick()
        WaitForText(window.lbSentencesinStack, "1")
        Assert.False(Astronomy.AngleConverter.IsScanning)
        Assert.Equal(StringTable.Strings2.GetString(14012), window.btnStop.Text)
        Assert.Equal("1", window.lbSentencesinStack.Text)
    End Sub

    <Fact>
    Public Sub AskCancelKeepsTheTabAndNeverClosesWithoutSaving()
        Dim window As BaseBAM = OpenBam("Test BAM 4")

        ' Asked, and the box closed unanswered (Cancel): the tab stays open and its timer runs.
        SetSavePolicy(False, False, True)
        window.Close()
        Assert.NotNull(window.Parent)
        Assert.True(window.timerBAM.Enabled)

        SetSavePolicy(False, True, False)
        window.tsClose.PerformClick()
        Assert.Null(window.Parent)
        Assert.False(window.timerBAM.Enabled)
        Assert.Null(SavedRow("Test BAM 4"))
    End Sub

End Class
