Imports System.IO

''' <summary>
''' The Class B vessel window, opened as frmMain's btnAIS opens it, keeps its target row
''' in instruments.xml, closes by the save policy and joins the main window's lookups.
''' </summary>
Public Class AIS_ClassB_VesselTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared ReadOnly Property Targets As dsInstruments.dtTargetDataTable
        Get
            Return CType(Astronomy.AngleConverter.TargetTable, dsInstruments.dtTargetDataTable)
        End Get
    End Property

    Private Shared Function Folder() As TreeNode
        Return MainWindow().tvInstruments.Nodes.Find(StringTable.Strings2.GetString(6740), True)(0)
    End Function

    Private Shared Function OpenTab(name As String) As AIS_ClassB_Vessel
        Dim tab As New AIS_ClassB_Vessel()
        tab.Manager = MainWindow().SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        Return tab
    End Function

    Private Shared Sub SetPolicy(always As Boolean, never As Boolean, ask As Boolean)
        MainWindow()
        Dim settings As dsSettings.dtGeneralSettingsRow = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        settings.SaveAlways = CStr(always)
        settings.SaveNever = CStr(never)
        settings.SaveAsk = CStr(ask)
    End Sub

    ''' <summary>Closes the tab without saving and removes what a test saved under the name.</summary>
    Private Shared Sub Forget(tab As AIS_ClassB_Vessel, name As String)
        SetPolicy(False, True, False)
        If tab.DockSituation <> TD.SandDock.DockSituation.None Then tab.Close()
        For Each row As dsInstruments.dtTargetRow In Targets.Select()
            If row.ID = name Then Targets.Rows.Remove(row)
        Next
        For Each node As TreeNode In Folder().Nodes.Cast(Of TreeNode)().ToArray()
            If node.Text.StartsWith(name) Then node.Remove()
        Next
    End Sub

    <Fact>
    Public Sub CloseSavesTheTargetRowAndReopeningRestoresItsValues()
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB1")
        Try
            tab.tbMMSI.Text = "244654321"
            tab.tbName.Text = "BRAVO"
            tab.tbCallSign.Text = "PB9876"
            tab.tbDimA.Text = "11"
            tab.tbDimB.Text = "4"
            tab.tbDimC.Text = "2"
            tab.tbDimD.Text = "3"
            tab.tbSOG.Text = "6.5"
            tab.tbCOG.Text = "123"
            tab.tbHDG.Text = "125"
            tab.cmbTypeOfShip.SelectedIndex = 9
            tab.cmbTypeOfCargo.SelectedIndex = 2
            tab.cmbPositionDevice.SelectedIndex = 1
            tab.cmbPositionAccuracy.SelectedIndex = 1
            tab.chkRAIM.Checked = True
            tab.chkUnitFlag.Checked = True
            tab.chkDscFlag.Checked = True
            tab.DteCheckBox.Checked = True
            tab.chkOwnShip.Checked = True
            tab.chkMsg24Xmit.Checked = True
            tab.chkMsg19Xmit.Checked = False
            tab.tbIntervalMessage24.Value = 12.5D
            tab.tbSafetyMessage.Text = "SAFETY"
            tab.tbVendorId.Text = "ACME"
            tab.tbTag.Text = "harbour"
            Dim latitude As String = tab.DegreesInputBox2.Text
            Dim longitude As String = tab.DegreesInputBox1.Text
            SetPolicy(True, False, False)

            Assert.True(tab.Close())

            Dim row As dsInstruments.dtTargetRow = Targets.Rows.Cast(Of dsInstruments.dtTargetRow)().Single(Function(r) r.ID = "AisB1")
            Assert.Equal(StringTable.Strings2.GetString(7402), row.TargetType)
            Assert.Equal("244654321", row.MMSI)
            Assert.Contains("AisB1", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
            Assert.Contains(Folder().Nodes.Cast(Of TreeNode)(), Function(n) n.Text.StartsWith("AisB1"))
            ' A node whose text starts with the tab name and a space, as the real separator gives it.
            Folder().Nodes.Add("AisB1 (old)")

            tab = OpenTab("AisB1")
            Assert.Equal("244654321", tab.tbMMSI.Text)
            Assert.Equal("BRAVO", tab.tbName.Text)
            Assert.Equal("PB9876", tab.tbCallSign.Text)
            Assert.Equal({"11", "4", "2", "3"}, {tab.tbDimA.Text, tab.tbDimB.Text, tab.tbDimC.Text, tab.tbDimD.Text})
            Assert.Equal(latitude, tab.DegreesInputBox2.Text)
            Assert.Equal(longitude, tab.DegreesInputBox1.Text)
            Assert.Equal({"6.5", "123", "125"}, {tab.tbSOG.Text, tab.tbCOG.Text, tab.tbHDG.Text})
            Assert.Equal({9, 2, 1, 1}, {tab.cmbTypeOfShip.SelectedIndex, tab.cmbTypeOfCargo.SelectedIndex, tab.cmbPositionDevice.SelectedIndex, tab.cmbPositionAccuracy.SelectedIndex})
            Assert.True(tab.chkRAIM.Checked)
            Assert.True(tab.chkUnitFlag.Checked)
            Assert.False(tab.chkDisplayFlag.Checked)
            Assert.True(tab.chkDscFlag.Checked)
            Assert.True(tab.DteCheckBox.Checked)
            Assert.True(tab.chkOwnShip.Checked)
            Assert.True(tab.chkMsg24Xmit.Checked)
            Assert.False(tab.chkMsg19Xmit.Checked)
            Assert.False(tab.tbIntervalMessage19.Enabled)
            Assert.Equal(12.5D, tab.tbIntervalMessage24.Value)
            Assert.Equal("SAFETY", tab.tbSafetyMessage.Text)
            Assert.Equal("ACME", tab.tbVendorId.Text)
            Assert.Equal("harbour", tab.tbTag.Text)
            Assert.DoesNotContain(Folder().Nodes.Cast(Of TreeNode)(), Function(n) n.Text = "AisB1 (old)")
        Finally
            Forget(tab, "AisB1")
        End Try
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSaveNeverClosesWithoutARow()
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB2")
        Try
            SetPolicy(False, False, True)
            Assert.False(tab.Close())
            Assert.Contains(tab, MainWindow().SandDockManager1.GetDockControls())

            SetPolicy(False, True, False)
            Assert.True(tab.Close())
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
            Assert.DoesNotContain(Targets.Rows.Cast(Of dsInstruments.dtTargetRow)(), Function(r) r.ID = "AisB2")
        Finally
            Forget(tab, "AisB2")
        End Try
    End Sub

    <Fact>
    Public Sub SaveAlwaysStopsAllFiveTimers()
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB3")
        Dim timers As Timer() = {tab.PositionUpdateTimer, tab.timerMessage18, tab.timerMessage19, tab.timerMessage24, tab.timerMessage14}
        Try
            For Each timer As Timer In timers
                timer.Interval = 60000
                timer.Start()
            Next
            SetPolicy(True, False, False)

            Assert.True(tab.Close())
            Assert.DoesNotContain(timers, Function(t) t.Enabled)
        Finally
            Forget(tab, "AisB3")
        End Try
    End Sub

    <Fact>
    Public Sub ThePortListHoldsTheSerialPortsAndTheUdpRows()
        Dim udpRow As Integer = AddUdpRow(10152)
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB4")
        Try
            Dim expected As New List(Of String)
            For Each port As IO.Ports.SerialPort In Astronomy.AngleConverter.PendingPorts
                expected.Add(port.PortName)
            Next
            For Each row As dsSettings.dtUDPsettingsRow In CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows
                expected.Add(row.Name)
            Next
            Assert.Equal(expected, tab.cmbSelectedPort.Items.Cast(Of String)().ToList())
        Finally
            Forget(tab, "AisB4")
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    ''' <summary>
    ''' Activating the tab makes the main window read the speed box through the tab's Tag and its
    ''' outer container. Changing the main window's velocity box then fails on a hidden property
    ''' name (README, known limits), which the main window reports in a message box.
    ''' </summary>
    <Fact>
    Public Sub TheMainWindowReadsTheSpeedOfTheActiveTab()
        Dim velocity As Decimal = MainWindow().nudVelocity.Value
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB5")
        Try
            tab.tbSOG.Text = "8.5"
            tab.Activate()
            Pump(300)
            Assert.Equal(8.5D, MainWindow().nudVelocity.Value)
        Finally
            Forget(tab, "AisB5")
            Try
                MainWindow().nudVelocity.Value = velocity
            Catch ex As MissingMemberException
            End Try
        End Try
    End Sub

    <Fact>
    Public Sub LinkingToAGpsIsUndoneWhenNoGpsTabIsOpen()
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB6")
        Try
            tab.chkLinkGPS.Checked = True
            Pump(300)
            Assert.False(tab.chkLinkGPS.Checked)
            Assert.False(tab.cmbGPS.Enabled)
        Finally
            Forget(tab, "AisB6")
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As AIS_ClassB_Vessel = OpenTab("AisB7")
        Try
            SetPolicy(False, True, False)
            tab.tsFloat.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
            tab.tsDock.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
            tab.tsClose.PerformClick()
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
        Finally
            Forget(tab, "AisB7")
        End Try
    End Sub

End Class
