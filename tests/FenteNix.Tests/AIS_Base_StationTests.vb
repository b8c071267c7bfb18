Imports System.IO

''' <summary>The base station tab (AIS message 4), opened as frmMain's btnAIS opens it.</summary>
Public Class AIS_Base_StationTests
    Implements IDisposable

    Private ReadOnly _window As frmMain
    Private ReadOnly _saved As String()
    Private ReadOnly _tabs As New List(Of AIS_Base_Station)

    Public Sub New()
        _window = MainWindow()
        Dim settings As dsSettings.dtGeneralSettingsRow = AisTargetSupport.GeneralSettings()
        _saved = {settings.SaveAlways, settings.SaveNever, settings.SaveAsk}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AisTargetSupport.SetPolicy(False, True, False)
        For Each tab As AIS_Base_Station In _tabs
            If tab.Parent IsNot Nothing Then tab.Close()
            AisTargetSupport.Forget(_window, tab.TabText)
        Next
        Dim settings As dsSettings.dtGeneralSettingsRow = AisTargetSupport.GeneralSettings()
        settings.SaveAlways = _saved(0)
        settings.SaveNever = _saved(1)
        settings.SaveAsk = _saved(2)
    End Sub

    ''' <summary>Opens the tab as frmMain.OpenInstrumentAndRun does after its dialog.</summary>
    Private Function OpenStation(name As String) As AIS_Base_Station
        Dim tab As New AIS_Base_Station()
        tab.Manager = _window.SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        _tabs.Add(tab)
        Return tab
    End Function

    <Fact>
    Public Sub SavedOnCloseAsBaseStationAndRestoredOnReopen()
        Dim name As String = "StationRoundTrip"
        Dim tab As AIS_Base_Station = OpenStation(name)
        Dim utc As New Date(2026, 3, 14, 15, 9, 26)
        tab.tbMMSI.Text = "002442001"
        tab.tbName.Text = "Harbour"
        tab.cmbPositionDevice.SelectedIndex = 3
        tab.cmbPositionAccuracy.SelectedIndex = 1
        tab.dtpUTC.Value = utc
        tab.chkRAIM.Checked = True
        tab.tbInterval.Value = 3.5D
        Dim longitude As String = tab.DegreesInputBox2.Text
        AisTargetSupport.SetPolicy(True, False, False)

        Assert.True(tab.Close())

        Dim row As dsInstruments.dtTargetRow = AisTargetSupport.TargetRow(name)
        Assert.Equal(StringTable.Strings2.GetString(21194), row.TargetType)
        Assert.Equal("002442001", row.MMSI)
        Assert.Contains(name, File.ReadAllText(Path.Combine(Astronomy.AngleConverter.AppDataDirectory.FullName, "instruments.xml")))
        Assert.Contains(AisTargetSupport.Folder(_window).Nodes.Cast(Of TreeNode)(), Function(n) n.Text = name & StringTable.Strings2.GetString(6756) & "Harbour" & StringTable.Strings2.GetString(6764))

        AisTargetSupport.AddNodes(_window, name)
        Dim reopened As AIS_Base_Station = OpenStation(name)
        Assert.Equal("002442001", reopened.tbMMSI.Text)
        Assert.Equal("Harbour", reopened.tbName.Text)
        Assert.Equal(3, reopened.cmbPositionDevice.SelectedIndex)
        Assert.Equal(1, reopened.cmbPositionAccuracy.SelectedIndex)
        Assert.Equal(utc, reopened.dtpUTC.Value)
        Assert.True(reopened.chkRAIM.Checked)
        Assert.Equal(3.5D, reopened.tbInterval.Value)
        Assert.Equal(longitude, reopened.DegreesInputBox2.Text)
        Assert.Empty(AisTargetSupport.AddedNodes(_window, name))
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSavesNothing()
        Dim tab As AIS_Base_Station = OpenStation("StationCancel")
        AisTargetSupport.SetPolicy(False, False, True)

        Assert.False(tab.Close())

        Assert.NotNull(tab.Parent)
        Assert.Null(AisTargetSupport.TargetRow(tab.TabText))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As AIS_Base_Station = OpenStation("StationMenu")
        AisTargetSupport.SetPolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.Null(tab.Parent)
    End Sub
End Class
