Imports System.IO

''' <summary>
''' The heading window BaseHeading, opened as the main window's palette button opens it,
''' sends HDG, HDM, HDT, THS, ROT and RSA on its port, turns its heading by the rate of turn and
''' keeps its values in instruments.xml.
''' </summary>
Public Class BaseHeadingTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared ReadOnly Property GeneralSettings As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    Private Shared Function OpenHeading(name As String) As BaseHeading
        Dim tab As New BaseHeading()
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

    Private Shared Sub CloseWithoutSaving(tab As BaseHeading)
        SavePolicy(False, True, False)
        tab.Close()
    End Sub

    ''' <summary>
    ''' Chooses the UDP settings row in the port list (its entries follow the serial ports). The
    ''' port-choice handler reads the row number from the entry's name by a fixed length, which
    ''' the string-table token does not have (README, known limits), so it throws here.
    ''' </summary>
    Private Shared Sub ChooseUdpRow(tab As BaseHeading, udpRow As Integer)
        Try
            tab.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + udpRow
        Catch ex As InvalidCastException
        End Try
    End Sub

    ''' <summary>One tick of the sending timer, as the timer raises it.</summary>
    Private Shared Sub Tick(tab As BaseHeading)
        FireTick(tab.timerHeading)
    End Sub

    <Fact>
    Public Sub CloseSavesTheRowAndTheNodeAndReopeningRestoresTheValues()
        Dim heading As dsInstruments.dtHeadingDataTable = CType(Astronomy.AngleConverter.HeadingTable, dsInstruments.dtHeadingDataTable)
        Dim tree As TreeView = MainWindow().tvInstruments
        Dim tab As BaseHeading = OpenHeading("GyroSave")
        Try
            tab.tbDesc.Text = "bridge"
            tab.udHeading.Value = MainWindow().nudCourse.Value
            tab.udHeadingMagnetic.Value = 123.4D
            tab.udROT.Value = -12.5D
            tab.udMagDev.Value = 2.5D
            tab.optWestDev.Checked = True
            tab.udMagVar.Value = 3.1D
            tab.optWestVar.Checked = True
            tab.optP.Checked = True
            tab.strP.Text = "XY"
            tab.chkHDG.Checked = False
            tab.chkHDT.Checked = True
            tab.chkTHS.Checked = True
            tab.chkRSA.Checked = True
            tab.chkChecksum.Checked = False
            tab.tbInterval.Value = 2.5D
            SavePolicy(True, False, False)

            Assert.True(tab.Close())

            Dim row As dsInstruments.dtHeadingRow = heading.Rows.Cast(Of dsInstruments.dtHeadingRow)().Single(Function(r) r.ID = "GyroSave")
            Assert.Equal("bridge", row.tbTag)
            Assert.Equal("123.4", row.udHeadingMagnetic)
            Assert.True(row.optWestVar)
            Assert.Contains("GyroSave", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
            Dim folder As TreeNode = tree.Nodes.Find(StringTable.Strings2.GetString(13288), True)(0)
            Assert.True(folder.Nodes.ContainsKey("GyroSave"))

            tab = OpenHeading("GyroSave")
            Assert.Equal("bridge", tab.tbDesc.Text)
            Assert.Equal(123.4D, tab.udHeadingMagnetic.Value)
            Assert.Equal(-12.5D, tab.udROT.Value)
            Assert.Equal(2.5D, tab.udMagDev.Value)
            Assert.True(tab.optWestDev.Checked)
            Assert.Equal(3.1D, tab.udMagVar.Value)
            Assert.True(tab.optWestVar.Checked)
            Assert.True(tab.optP.Checked)
            Assert.True(tab.strP.Enabled)
            Assert.Equal("XY", tab.strP.Text)
            Assert.False(tab.chkHDG.Checked)
            Assert.True(tab.chkHDT.Checked)
            Assert.True(tab.chkTHS.Checked)
            Assert.True(tab.chkRSA.Checked)
            Assert.True(tab.cmbRSArudder.Visible)
            Assert.False(tab.chkChecksum.Checked)
            Assert.Equal(2.5D, tab.tbInterval.Value)
        Finally
            CloseWithoutSaving(tab)
            For Each node As TreeNode In tree.Nodes.Find("GyroSave", True)
                node.Remove()
            Next
            For Each row As dsInstruments.dtHeadingRow In heading.Where(Function(r) r.ID = "GyroSave").ToArray()
                heading.Rows.Remove(row)
            Next
            Astronomy.AngleConverter.SaveSchema()
        End Try
    End Sub

    <Fact>
    Public Sub StartSendsTheTickedSentencesUntilStop()
        Dim udpRow As Integer = AddUdpRow(10110)
        Dim tab As BaseHeading = OpenHeading("GyroSend")
        Try
            ChooseUdpRow(tab, udpRow)
            tab.chkHDG.Checked = False
            tab.chkHDT.Checked = True
            tab.chkROT.Checked = True
            tab.tbInterval.Value = 1D

            tab.btnStart.PerformClick()
            Assert.True(tab.timerHeading.Enabled)
            Assert.False(tab.btnStart.Enabled)
            Assert.False(tab.cmbSelectedPort.Enabled)

            Dim sent As String = ""
            Dim until As Date = Date.Now.AddSeconds(30)
            Do Until (sent.Contains(StringTable.Strings2.GetString(36444)) AndAlso sent.Contains(StringTable.Strings2.GetString(36486))) OrElse Date.Now > until
                Pump(100)
                sent = String.Join(vbLf, MainWindow().rtbTrace.Lines.Where(Function(line) line.StartsWith("GyroSend" & StringTable.Strings2.GetString(46992))))
            Loop
            tab.btnStop.PerformClick()

            Assert.Contains(StringTable.Strings2.GetString(36444), sent)
            Assert.Contains(StringTable.Strings2.GetString(36486), sent)
            Assert.DoesNotContain(StringTable.Strings2.GetString(36388), sent)
            Assert.False(tab.timerHeading.Enabled)
            Assert.True(tab.btnStart.Enabled)
            Assert.True(tab.cmbSelectedPort.Enabled)
        Finally
            DrainUdpSends()
            CloseWithoutSaving(tab)
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub RateOfTurnTurnsTheHeadingEachTickAndWrapsAtNorth()
        Dim tab As BaseHeading = OpenHeading("GyroTurn")
        Try
            tab.chkHDG.Checked = False
            tab.tbInterval.Value = 2D
            tab.udROT.Value = 30D
            tab.udHeading.Value = 358.5D

            Tick(tab)
            Assert.Equal(359.5D, tab.udHeading.Value)
            Tick(tab)
            Assert.Equal(0.5D, tab.udHeading.Value)

            tab.udROT.Value = -30D
            Tick(tab)
            Assert.Equal(359.5D, tab.udHeading.Value)

            tab.tbInterval.Value = 0D
            Tick(tab)
            Assert.Equal(359.5D, tab.udHeading.Value)
        Finally
            CloseWithoutSaving(tab)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabRunningAndSaveNeverStopsIt()
        Dim udpRow As Integer = AddUdpRow(10111)
        Dim tab As BaseHeading = OpenHeading("GyroAsk")
        Try
            ChooseUdpRow(tab, udpRow)
            tab.chkHDG.Checked = False
            tab.btnStart.PerformClick()
            SavePolicy(False, False, True)

            Assert.False(tab.Close())
            Assert.Contains(tab, MainWindow().SandDockManager1.GetDockControls())
            Assert.True(tab.timerHeading.Enabled)

            SavePolicy(False, True, False)
            Assert.True(tab.Close())
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
            Assert.False(tab.timerHeading.Enabled)
            Assert.DoesNotContain("GyroAsk", CType(Astronomy.AngleConverter.HeadingTable, dsInstruments.dtHeadingDataTable).Select(Function(r) r.ID))
        Finally
            If tab.DockSituation <> TD.SandDock.DockSituation.None Then CloseWithoutSaving(tab)
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As BaseHeading = OpenHeading("GyroMenu")
        SavePolicy(False, True, False)

        tab.tsFloat.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
        tab.tsDock.PerformClick()
        Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
        tab.tsClose.PerformClick()
        Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
    End Sub

    <Fact>
    Public Sub MagneticVariationIsCopiedFromTheSettings()
        Dim oldVariation As String = GeneralSettings.tbMagVar
        Dim oldEast As String = GeneralSettings.rbMagVarEast
        Dim tab As BaseHeading = OpenHeading("GyroVar")
        Try
            GeneralSettings.tbMagVar = "4.5"
            GeneralSettings.rbMagVarEast = "False"

            tab.chkCopyFromSU.Checked = True
            Assert.Equal(4.5D, tab.udMagVar.Value)
            Assert.True(tab.optWestVar.Checked)

            tab.chkCopyFromSU.Checked = False
            Assert.Equal(0D, tab.udMagVar.Value)
            Assert.True(tab.optEastVar.Checked)
        Finally
            GeneralSettings.tbMagVar = oldVariation
            GeneralSettings.rbMagVarEast = oldEast
            CloseWithoutSaving(tab)
        End Try
    End Sub
End Class
