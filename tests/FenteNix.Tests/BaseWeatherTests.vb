Imports System.IO

''' <summary>
''' The weather window BaseWeather, opened as the main window's palette button opens it,
''' keeps its values and port in instruments.xml and enables its fields from its check boxes. It
''' builds no sentence, so nothing of it is sent.
''' </summary>
Public Class BaseWeatherTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared ReadOnly Property GeneralSettings As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    Private Shared ReadOnly Property WeatherTable As dsInstruments.dtWeatherDataTable
        Get
            Return CType(Astronomy.AngleConverter.WeatherTable, dsInstruments.dtWeatherDataTable)
        End Get
    End Property

    Private Shared Function OpenWeather(name As String) As BaseWeather
        Dim tab As New BaseWeather()
        tab.Manager = MainWindow().SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        Return tab
    End Function

    Private Shared Sub SavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        GeneralSettings.SaveAlways = CStr(always)
        GeneralSettings.SaveNever = CStr(never)
        GeneralSettings.SaveAsk = CStr(ask)
    End Sub

    Private Shared Sub CloseWithoutSaving(tab As TD.SandDock.DockControl)
        SavePolicy(False, True, False)
        If tab.DockSituation <> TD.SandDock.DockSituation.None Then tab.Close()
    End Sub

    Private Shared Sub Forget(name As String)
        For Each node As TreeNode In MainWindow().tvInstruments.Nodes.Find(name, True)
            node.Remove()
        Next
        For Each row As dsInstruments.dtWeatherRow In WeatherTable.Where(Function(r) r.ID = name).ToArray()
            WeatherTable.Rows.Remove(row)
        Next
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <Fact>
    Public Sub CloseSavesTheRowAndTheNodeAndReopeningRestoresTheValuesAndPort()
        Dim udpRow As Integer = AddUdpRow(10120)
        Dim portEntry As Integer = Astronomy.AngleConverter.PendingPorts.Count + udpRow
        Dim tab As BaseWeather = OpenWeather("WindSave")
        Try
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count, tab.cmbSelectedPort.Items.Count)
            tab.cmbSelectedPort.SelectedIndex = portEntry
            Dim parameters As String = "127.0.0.1" & StringTable.Strings2.GetString(7012) & "0" & StringTable.Strings2.GetString(7012) & "10120"
            Assert.Equal(parameters, tab.lblPortParameters.Text)

            tab.tbDesc.Text = "mast"
            tab.udWindSpeed.Value = 12.5D
            tab.optKM.Checked = True
            tab.udRandomVar.Value = 3D
            tab.chkMWV.Checked = True
            tab.optWindAngleRelative.Checked = True
            tab.udWindAngle.Value = 270.5D
            tab.udRandomWindShift.Value = 15D
            tab.udWaterTemperature.Value = -1.5D
            tab.optP.Checked = True
            tab.strP.Text = "XY"
            tab.chkMWD.Checked = False
            tab.chkVWR.Checked = True
            tab.chkMTW.Checked = True
            tab.chkChecksum.Checked = False
            tab.tbInterval.Value = 2.5D
            SavePolicy(True, False, False)

            Assert.True(tab.Close())

            Dim row As dsInstruments.dtWeatherRow = WeatherTable.Single(Function(r) r.ID = "WindSave")
            Assert.Equal("mast", row.tbTag)
            Assert.Equal("270.5", row.udWindAngle)
            Assert.Equal(portEntry, row.cmbSelectedPort)
            Assert.Contains("WindSave", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
            Dim folder As TreeNode = MainWindow().tvInstruments.Nodes.Find(StringTable.Strings2.GetString(43548), True)(0)
            Assert.True(folder.Nodes.ContainsKey("WindSave"))

            tab = OpenWeather("WindSave")
            Assert.Equal(StringTable.Strings2.GetString(43548), tab.Tag)
            Assert.Equal("mast", tab.tbDesc.Text)
            Assert.Equal(12.5D, tab.udWindSpeed.Value)
            Assert.True(tab.optKM.Checked)
            Assert.False(tab.optKnots.Checked)
            Assert.Equal(3D, tab.udRandomVar.Value)
            Assert.True(tab.chkMWV.Checked)
            Assert.True(tab.optWindAngleRelative.Checked)
            Assert.Equal(270.5D, tab.udWindAngle.Value)
            Assert.Equal(15D, tab.udRandomWindShift.Value)
            Assert.Equal(-1.5D, tab.udWaterTemperature.Value)
            Assert.True(tab.optP.Checked)
            Assert.True(tab.strP.Enabled)
            Assert.Equal("XY", tab.strP.Text)
            Assert.False(tab.chkMWD.Checked)
            Assert.True(tab.chkVWR.Checked)
            Assert.True(tab.grpLinkToHeading.Visible)
            Assert.False(tab.chkVWT.Checked)
            Assert.True(tab.chkMTW.Checked)
            Assert.False(tab.chkChecksum.Checked)
            Assert.Equal(portEntry, tab.cmbSelectedPort.SelectedIndex)
            Assert.Equal(parameters, tab.lblPortParameters.Text)
            Assert.Equal(2.5D, tab.tbInterval.Value)
        Finally
            CloseWithoutSaving(tab)
            Forget("WindSave")
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub CheckBoxesEnableAndShowTheFieldsTheyGovern()
        Dim tab As BaseWeather = OpenWeather("WindBoxes")
        Try
            tab.chkMWV.Checked = True
            Assert.True(tab.optWindAngleTrue.Enabled)
            Assert.True(tab.optWindAngleRelative.Enabled)
            tab.chkMWV.Checked = False
            Assert.False(tab.optWindAngleTrue.Enabled)
            Assert.False(tab.optWindAngleRelative.Enabled)

            tab.optP.Checked = True
            Assert.True(tab.strP.Enabled)
            tab.optII.Checked = True
            Assert.False(tab.strP.Enabled)

            Assert.False(tab.grpLinkToHeading.Visible)
            tab.chkVWR.Checked = True
            tab.chkVWT.Checked = True
            Assert.True(tab.grpLinkToHeading.Visible)
            tab.chkVWR.Checked = False
            Assert.True(tab.grpLinkToHeading.Visible)
            tab.chkVWT.Checked = False
            Assert.False(tab.grpLinkToHeading.Visible)
        Finally
            CloseWithoutSaving(tab)
        End Try
    End Sub

    ''' <summary>
    ''' chkDynamic lists the heading tabs, whose names start with id 13288 (a heading tab opened
    ''' under its default name, id 12956, is not one of them: README, known limits); with none open
    ''' it says so in a message box and unticks itself.
    ''' </summary>
    <Fact>
    Public Sub DynamicListsTheHeadingTabsOrUnticksItselfWithoutOne()
        Dim tab As BaseWeather = OpenWeather("WindLink")
        Dim heading As BaseHeading = Nothing
        Try
            tab.chkVWT.Checked = True
            tab.chkDynamic.Checked = True
            Assert.False(tab.chkDynamic.Checked)
            Assert.False(tab.cmbAvailableHeading.Visible)

            heading = New BaseHeading()
            heading.Manager = MainWindow().SandDockManager1
            heading.TabText = StringTable.Strings2.GetString(13288) & "W"
            heading.Open()
            Application.DoEvents()
            tab.Activate()
            Application.DoEvents()

            tab.chkDynamic.Checked = True
            Assert.True(tab.chkDynamic.Checked)
            Assert.True(tab.cmbAvailableHeading.Visible)
            Assert.Equal(New Object() {heading.TabText}, tab.cmbAvailableHeading.Items.Cast(Of Object)().ToArray())
            Assert.Equal(heading.TabText, tab.cmbAvailableHeading.Text)
        Finally
            CloseWithoutSaving(tab)
            If heading IsNot Nothing Then CloseWithoutSaving(heading)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSaveNeverClosesWithoutARow()
        Dim tab As BaseWeather = OpenWeather("WindAsk")
        Try
            SavePolicy(False, False, True)
            Assert.False(tab.Close())
            Assert.Contains(tab, MainWindow().SandDockManager1.GetDockControls())

            SavePolicy(False, True, False)
            Assert.True(tab.Close())
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
            Assert.DoesNotContain("WindAsk", WeatherTable.Select(Function(r) r.ID))
            Assert.Empty(MainWindow().tvInstruments.Nodes.Find("WindAsk", True))
        Finally
            CloseWithoutSaving(tab)
            Forget("WindAsk")
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As BaseWeather = OpenWeather("WindMenu")
        SavePolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
    End Sub
End Class
