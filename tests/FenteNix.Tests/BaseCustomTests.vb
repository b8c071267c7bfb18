Imports System.IO

''' <summary>
''' The custom sentences window BaseCustom, opened as the main window's palette button
''' opens it. It keeps its sentences in a file named from the tab text and its settings in a
''' dtCustom row; it sends nothing.
''' </summary>
Public Class BaseCustomTests
    Implements IDisposable

    Private ReadOnly _window As frmMain
    Private ReadOnly _savedPolicy As String()
    Private ReadOnly _tabs As New List(Of BaseCustom)

    Public Sub New()
        _window = MainWindow()
        _savedPolicy = {GeneralSettings().SaveAlways, GeneralSettings().SaveNever, GeneralSettings().SaveAsk}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetSavePolicy(False, True, False)
        For Each tab As BaseCustom In _tabs
            If tab.DockSituation <> TD.SandDock.DockSituation.None Then tab.Close()
            Forget(tab.TabText)
        Next
        SetSavePolicy(CBool(_savedPolicy(0)), CBool(_savedPolicy(1)), CBool(_savedPolicy(2)))
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Function GeneralSettings() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    Private Shared ReadOnly Property CustomTable As dsInstruments.dtCustomDataTable
        Get
            Return CType(Astronomy.AngleConverter.CustomTable, dsInstruments.dtCustomDataTable)
        End Get
    End Property

    Private Shared Sub SetSavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        GeneralSettings().SaveAlways = CStr(always)
        GeneralSettings().SaveNever = CStr(never)
        GeneralSettings().SaveAsk = CStr(ask)
    End Sub

    ''' <summary>The sentence file of a tab, named as the window names it (ids 20918 and 20946 around the tab text).</summary>
    Private Shared Function SentenceFile(name As String) As String
        Return CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName & StringTable.Strings2.GetString(20918) & name & StringTable.Strings2.GetString(20946)
    End Function

    ''' <summary>Opens the tab as frmMain.ImportCustomInstrument does after its dialog.</summary>
    Private Function OpenCustom(name As String, Optional gpsItem As String = Nothing) As BaseCustom
        Dim tab As New BaseCustom()
        ' Nothing in the program fills the GPS list; a test item stands in for a listed GPS.
        If gpsItem IsNot Nothing Then tab.cmbAvailableGps.Items.Add(gpsItem)
        tab.Manager = _window.SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        _tabs.Add(tab)
        Return tab
    End Function

    Private Sub Forget(name As String)
        For Each node As TreeNode In _window.tvInstruments.Nodes.Find(name, True)
            node.Remove()
        Next
        For Each row As dsInstruments.dtCustomRow In CustomTable.Where(Function(r) r.ID = name).ToArray()
            CustomTable.Rows.Remove(row)
        Next
        Astronomy.AngleConverter.SaveSchema()
        File.Delete(SentenceFile(name))
    End Sub

    <Fact>
    Public Sub CloseSavesTheSentenceFileAndTheRowAndReopeningRestoresThem()
        Dim udpRow As Integer = AddUdpRow(10170)
        Try
            Dim tab As BaseCustom = OpenCustom("CustomKeep", "GPS A")
            Assert.Equal(StringTable.Strings2.GetString(20886), tab.Tag)
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count, tab.cmbSelectedPort.Items.Count)

            Dim sentences As String = "$GPZDA,120000.00,01,01,2024,00,00" & vbCrLf & "$IIXDR,C,21.5,C,AIR"
            tab.tbCustomSentences.Text = sentences
            tab.tbDesc.Text = "bridge"
            tab.chkBurstMode.Checked = True
            tab.chkChecksum.Checked = False
            tab.tbInterval.Value = 2.5D
            tab.tbCourse.Text = "123.4"
            tab.tbLat.Text = "5230.00N"
            tab.chkControlCenter.Checked = False
            tab.chkGps.Checked = True
            tab.cmbAvailableGps.SelectedIndex = 0
            SetSavePolicy(True, False, False)

            Assert.True(tab.Close())

            Assert.Equal(sentences, File.ReadAllText(SentenceFile("CustomKeep")))
            Dim row As dsInstruments.dtCustomRow = CustomTable.Single(Function(r) r.ID = "CustomKeep")
            Assert.Equal("bridge", row.tbTag)
            Assert.True(row.chkBurstMode)
            Assert.Equal("2.5", row.tbInterval)
            Assert.Equal("GPS A", row.cmbAvailableGps)
            Assert.Contains("CustomKeep", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
            Dim folder As TreeNode = _window.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(20886), True)(0)
            Assert.True(folder.Nodes.ContainsKey("CustomKeep"))

            tab = OpenCustom("CustomKeep", "GPS A")
            Assert.Equal(sentences, tab.tbCustomSentences.Text)
            Assert.Equal(sentences.Length, tab.tbCustomSentences.SelectionStart)
            Assert.Equal("bridge", tab.tbDesc.Text)
            Assert.True(tab.chkBurstMode.Checked)
            Assert.False(tab.chkChecksum.Checked)
            Assert.Equal(2.5D, tab.tbInterval.Value)
            Assert.Equal("123.4", tab.tbCourse.Text)
            Assert.Equal("5230.00N", tab.tbLat.Text)
            ' The GPS link settings were read into an unused field and restored only on a failed read.
            Assert.False(tab.chkControlCenter.Checked)
            Assert.True(tab.chkGps.Checked)
            Assert.Equal("GPS A", tab.cmbAvailableGps.Text)
        Finally
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSaveNeverClosesWithoutARowOrFile()
        Dim tab As BaseCustom = OpenCustom("CustomAsk")
        tab.tbCustomSentences.Text = "$GPTXT,01,01,01,ASK"
        SetSavePolicy(False, False, True)

        Assert.False(tab.Close())
        Assert.Contains(tab, _window.SandDockManager1.GetDockControls())

        SetSavePolicy(False, True, False)
        Assert.True(tab.Close())
        Assert.DoesNotContain(tab, _window.SandDockManager1.GetDockControls())
        Assert.DoesNotContain("CustomAsk", CustomTable.Select(Function(r) r.ID))
        Assert.False(File.Exists(SentenceFile("CustomAsk")))
        Assert.Empty(_window.tvInstruments.Nodes.Find("CustomAsk", True))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As BaseCustom = OpenCustom("CustomMenu")
        SetSavePolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.DoesNotContain(tab, _window.SandDockManager1.GetDockControls())
    End Sub
End Class
