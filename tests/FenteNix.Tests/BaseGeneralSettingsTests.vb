Imports System.IO

''' <summary>Issue #6: the general settings tab shows the settings row and Save writes it back.</summary>
Public Class BaseGeneralSettingsTests
    Implements IDisposable

    Private ReadOnly _before As Object()

    ''' <summary>
    ''' The page's log-file dialog takes its filter from hidden string id 21426, which the file
    ''' dialog refuses under the string-table stand-in, so the page cannot be built there.
    ''' </summary>
    Private Const CannotBeBuilt As String = "the log-file dialog's filter (hidden string id 21426) is refused under the string-table stand-in"

    Public Sub New()
        MainWindow()
        _before = SettingsRow().ItemArray
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SettingsRow().ItemArray = _before
    End Sub

    Private Shared Function SettingsRow() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.ExportPath.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    ''' <summary>The row as the tab's load reads it: every choice it reads without a null check holds a value.</summary>
    Private Shared Sub FillRow()
        Dim row As dsSettings.dtGeneralSettingsRow = SettingsRow()
        row.Kilometers = "False" : row.NauticalMiles = "True"
        row.MagVarEast = "False" : row.MagVarWest = "True" : row.MagVar = "12.5"
        row.Version220 = "False" : row.Version230 = "True"
        row.UtcOffset = "-3.5" : row.DiffAge = "0" : row.DiffStation = "0"
        row.SaveAlways = "False" : row.SaveNever = "True" : row.SaveAsk = "False"
        row.LogFilePath = "nmea.log" : row.LogDateTime = "True" : row.LogObjectId = "False" : row.LogPort = "True"
        row.RealUtc = "True" : row.TweakedUtc = "False"
        row.MaxRudder = "20"
    End Sub

    Private Shared Function OpenFromToolbar(window As frmMain) As BaseGeneralSettings
        window.GeneralSettingsToolstripButton.PerformClick()
        Pump(100)
        Return window.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document).OfType(Of BaseGeneralSettings)().Single()
    End Function

    Private Shared Function Opened(window As frmMain) As Boolean
        Return window.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document).OfType(Of BaseGeneralSettings)().Any()
    End Function

    <Fact(Skip:=CannotBeBuilt)>
    Public Sub LoadShowsTheRowAndTheMenuEntryWaitsForTheClose()
        Dim window As frmMain = MainWindow()
        FillRow()
        Dim tab As BaseGeneralSettings = OpenFromToolbar(window)
        Try
            Assert.False(window.tsiGeneralSettings.Enabled)
            Assert.True(tab.rbSaveNever.Checked)
            Assert.False(tab.rbSaveAsk.Checked)
            Assert.True(tab.rbMagVarWest.Checked)
            Assert.Equal(12.5D, tab.tbMagVar.Value)
            Assert.Equal(-3.5D, tab.tbUtcOffset.Value)
            Assert.Equal(20D, tab.udCCMaxRudder.Value)
            Assert.Equal("nmea.log", tab.tbLogFilePath.Text)
            Assert.False(tab.chkLogObjectId.Checked)
        Finally
            tab.Close()
        End Try
        Assert.True(window.tsiGeneralSettings.Enabled)
    End Sub

    <Fact(Skip:=CannotBeBuilt)>
    Public Sub SaveWritesTheChoicesIntoTheRowAndSettingsXml()
        Dim window As frmMain = MainWindow()
        FillRow()
        Dim tab As BaseGeneralSettings = OpenFromToolbar(window)
        Try
            tab.rbSaveAlways.Checked = True
            tab.tbMagVar.Value = 7.5D
            tab.rbMagVarEast.Checked = True
            tab.RadioButton1.Checked = True
            tab.udNoOfDecimals.Value = 3D
            tab.chkSendTagBlock.Checked = True
            tab.chkC.Checked = True

            tab.Button1.PerformClick()
            Pump(100)

            Assert.False(Opened(window))
            Dim saved As New dsSettings()
            saved.ReadXml(Path.Combine(DataFolder(), "settings.xml"), XmlReadMode.ReadSchema)
            For Each row As dsSettings.dtGeneralSettingsRow In {SettingsRow(), CType(saved.Tables("dtGeneralSettings").Rows(0), dsSettings.dtGeneralSettingsRow)}
                Assert.True(CBool(row.SaveAlways))
                Assert.False(CBool(row.SaveNever))
                Assert.False(CBool(row.SaveAsk))
                Assert.Equal(7.5D, CDec(row.MagVar))
                Assert.True(CBool(row.MagVarEast))
                Assert.True(CBool(row.TweakedUtc))
                Assert.False(CBool(row.RealUtc))
                Assert.Equal("3", row.DecimalsLatLon)
                Assert.True(CBool(row.SendTagBlock))
                Assert.True(CBool(row.CheckC))
                Assert.Equal(-3.5D, CDec(row.UtcOffset))
            Next
        Finally
            If Opened(window) Then tab.Close()
            SettingsRow().ItemArray = _before
            Astronomy.AngleConverter.RebuildSchema()
        End Try
    End Sub

    <Fact(Skip:=CannotBeBuilt)>
    Public Sub CancelClosesAndTheRowKeepsItsValues()
        Dim window As frmMain = MainWindow()
        FillRow()
        Dim tab As BaseGeneralSettings = OpenFromToolbar(window)
        tab.rbSaveAlways.Checked = True
        tab.tbMagVar.Value = 1D

        tab.Button2.PerformClick()
        Pump(100)

        Assert.False(Opened(window))
        Assert.True(CBool(SettingsRow().SaveNever))
        Assert.Equal("12.5", SettingsRow().MagVar)
    End Sub

    <Fact(Skip:=CannotBeBuilt)>
    Public Sub AnEmptyLogPathTakesTheLayoutsDefault()
        Dim window As frmMain = MainWindow()
        FillRow()
        SettingsRow().LogFilePath = ""
        Dim tab As BaseGeneralSettings = OpenFromToolbar(window)
        Try
            Assert.NotEqual("", tab.tbLogFilePath.Text)
            Assert.Equal(tab.tbLogFilePath.Text, SettingsRow().LogFilePath)
        Finally
            tab.Close()
        End Try
    End Sub
End Class
