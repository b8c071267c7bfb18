Imports System.IO

''' <summary>The aid to navigation tab (AIS message 21), opened as frmMain's btnAIS opens it.</summary>
Public Class AIS_Aid_To_NavigationTests
    Implements IDisposable

    Private ReadOnly _window As frmMain
    Private ReadOnly _saved As String()
    Private ReadOnly _tabs As New List(Of AIS_Aid_To_Navigation)

    Public Sub New()
        _window = MainWindow()
        Dim settings As dsSettings.dtGeneralSettingsRow = AisTargetSupport.GeneralSettings()
        _saved = {settings.SaveAlways, settings.SaveNever, settings.SaveAsk}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AisTargetSupport.SetPolicy(False, True, False)
        For Each tab As AIS_Aid_To_Navigation In _tabs
            If tab.Parent IsNot Nothing Then tab.Close()
            AisTargetSupport.Forget(_window, tab.TabText)
        Next
        Dim settings As dsSettings.dtGeneralSettingsRow = AisTargetSupport.GeneralSettings()
        settings.SaveAlways = _saved(0)
        settings.SaveNever = _saved(1)
        settings.SaveAsk = _saved(2)
    End Sub

    ''' <summary>Opens the tab as frmMain.OpenInstrumentAndRun does after its dialog.</summary>
    Private Function OpenAid(name As String) As AIS_Aid_To_Navigation
        Dim tab As New AIS_Aid_To_Navigation()
        tab.Manager = _window.SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        _tabs.Add(tab)
        Return tab
    End Function

    <Fact>
    Public Sub SavedOnCloseAsAidToNavigationAndRestoredOnReopen()
        Dim name As String = "AtonRoundTrip"
        Dim tab As AIS_Aid_To_Navigation = OpenAid(name)
        tab.tbMMSI.Text = "992351001"
        tab.tbName.Text = "Fairway buoy"
        tab.tbDimA.Text = "1"
        tab.tbDimB.Text = "2"
        tab.tbDimC.Text = "3"
        tab.tbDimD.Text = "4"
        tab.cmbTypeOfShip.SelectedIndex = 5
        tab.cmbPositionDevice.SelectedIndex = 2
        tab.cmbPositionAccuracy.SelectedIndex = 1
        tab.chkRAIM.Checked = True
        tab.chkAssignedModeFlag.Checked = True
        tab.chkOffPositionInd.Checked = True
        tab.chkVirtualAtonFlag.Checked = True
        tab.tbInterval.Value = 0.75D
        tab.tbTag.Text = "FWY"
        Dim latitude As String = tab.DegreesInputBox1.Text
        AisTargetSupport.SetPolicy(True, False, False)

        Assert.True(tab.Close())

        Dim row As dsInstruments.dtTargetRow = AisTargetSupport.TargetRow(name)
        Assert.Equal(StringTable.Strings2.GetString(26252), row.TargetType)
        Assert.Equal("992351001", row.MMSI)
        Assert.Equal(0, row.AtoNStatus)
        Assert.Contains(name, File.ReadAllText(Path.Combine(Astronomy.AngleConverter.AppDataDirectory.FullName, "instruments.xml")))
        Assert.Contains(AisTargetSupport.Folder(_window).Nodes.Cast(Of TreeNode)(), Function(n) n.Text = name & StringTable.Strings2.GetString(6756) & "FWY" & StringTable.Strings2.GetString(6764))

        AisTargetSupport.AddNodes(_window, name)
        Dim reopened As AIS_Aid_To_Navigation = OpenAid(name)
        Assert.Equal("992351001", reopened.tbMMSI.Text)
        Assert.Equal("Fairway buoy", reopened.tbName.Text)
        Assert.Equal({"1", "2", "3", "4"}, {reopened.tbDimA.Text, reopened.tbDimB.Text, reopened.tbDimC.Text, reopened.tbDimD.Text})
        Assert.Equal(5, reopened.cmbTypeOfShip.SelectedIndex)
        Assert.Equal(2, reopened.cmbPositionDevice.SelectedIndex)
        Assert.Equal(1, reopened.cmbPositionAccuracy.SelectedIndex)
        Assert.True(reopened.chkRAIM.Checked AndAlso reopened.chkAssignedModeFlag.Checked AndAlso reopened.chkOffPositionInd.Checked AndAlso reopened.chkVirtualAtonFlag.Checked)
        Assert.Equal(0.75D, reopened.tbInterval.Value)
        Assert.Equal("FWY", reopened.tbTag.Text)
        Assert.Equal(latitude, reopened.DegreesInputBox1.Text)
        Assert.Empty(AisTargetSupport.AddedNodes(_window, name))
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSavesNothing()
        Dim tab As AIS_Aid_To_Navigation = OpenAid("AtonCancel")
        AisTargetSupport.SetPolicy(False, False, True)

        Assert.False(tab.Close())

        Assert.NotNull(tab.Parent)
        Assert.Null(AisTargetSupport.TargetRow(tab.TabText))
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As AIS_Aid_To_Navigation = OpenAid("AtonMenu")
        AisTargetSupport.SetPolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.Null(tab.Parent)
    End Sub
End Class
