Imports System.IO
Imports System.Reflection

''' <summary>
''' The Class A vessel window, opened as frmMain's btnAIS opens it, keeps its target row
''' in instruments.xml, closes by the save policy and joins the main window's lookups.
''' </summary>
Public Class AIS_ClassA_VesselTests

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

    Private Shared Function OpenTab(name As String) As AIS_ClassA_Vessel
        Dim tab As New AIS_ClassA_Vessel()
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
    Private Shared Sub Forget(tab As AIS_ClassA_Vessel, name As String)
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
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA1")
        Try
            tab._mmsiTextBox.Text = "244123456"
            tab._nameTextBox.Text = "ALPHA"
            tab._callSignTextBox.Text = "PA1234"
            tab._imoNumberTextBox.Text = "9123456"
            tab._destinationTextBox.Text = "ROTTERDAM"
            tab._dimATextBox.Text = "100"
            tab._dimBTextBox.Text = "30"
            tab._dimCTextBox.Text = "10"
            tab._dimDTextBox.Text = "12"
            tab._draughtTextBox.Text = "7.5"
            tab._etaPicker.Value = New Date(2030, 5, 6, 7, 8, 0)
            tab.tbSOG.Text = "12.5"
            tab.tbCOG.Text = "45"
            tab._hdgTextBox.Text = "47"
            tab.tbROT.Value = -20
            tab.cmbNavStatus.SelectedIndex = 3
            tab._typeOfShipComboBox.SelectedIndex = 20
            tab._typeOfCargoComboBox.SelectedIndex = 1
            tab._positionAccuracyComboBox.SelectedIndex = 1
            tab.chkRAIM.Checked = True
            tab.chkSpecManInd.CheckState = CheckState.Checked
            Dim latitude As String = tab._degreesBox2.Text
            Dim longitude As String = tab._degreesBox1.Text
            SetPolicy(True, False, False)

            Assert.True(tab.Close())

            Dim row As dsInstruments.dtTargetRow = Targets.Rows.Cast(Of dsInstruments.dtTargetRow)().Single(Function(r) r.ID = "AisA1")
            Assert.Equal(StringTable.Strings2.GetString(124), row.TargetType)
            Assert.Equal("244123456", row.MMSI)
            Assert.Contains("AisA1", File.ReadAllText(Path.Combine(CType(Astronomy.AngleConverter.AppDataDirectory, DirectoryInfo).FullName, "instruments.xml")))
            Assert.Contains(Folder().Nodes.Cast(Of TreeNode)(), Function(n) n.Text.StartsWith("AisA1"))
            ' A node whose text starts with the tab name and a space, as the real separator gives it.
            Folder().Nodes.Add("AisA1 (old)")

            tab = OpenTab("AisA1")
            Assert.Equal("244123456", tab._mmsiTextBox.Text)
            Assert.Equal("ALPHA", tab._nameTextBox.Text)
            Assert.Equal("PA1234", tab._callSignTextBox.Text)
            Assert.Equal("9123456", tab._imoNumberTextBox.Text)
            Assert.Equal("ROTTERDAM", tab._destinationTextBox.Text)
            Assert.Equal({"100", "30", "10", "12"}, {tab._dimATextBox.Text, tab._dimBTextBox.Text, tab._dimCTextBox.Text, tab._dimDTextBox.Text})
            Assert.Equal("7.5", tab._draughtTextBox.Text)
            Assert.Equal(New Date(2030, 5, 6, 7, 8, 0), tab._etaPicker.Value)
            Assert.Equal(latitude, tab._degreesBox2.Text)
            Assert.Equal(longitude, tab._degreesBox1.Text)
            Assert.Equal("12.5", tab.tbSOG.Text)
            Assert.Equal("45", tab.tbCOG.Text)
            Assert.Equal("47", tab._hdgTextBox.Text)
            Assert.Equal(-20D, tab.tbROT.Value)
            Assert.Equal(3, tab.cmbNavStatus.SelectedIndex)
            Assert.Equal(20, tab._typeOfShipComboBox.SelectedIndex)
            Assert.Equal(1, tab._typeOfCargoComboBox.SelectedIndex)
            Assert.Equal(1, tab._positionAccuracyComboBox.SelectedIndex)
            Assert.True(tab.chkRAIM.Checked)
            Assert.Equal(CheckState.Checked, tab.chkSpecManInd.CheckState)
            Assert.DoesNotContain(Folder().Nodes.Cast(Of TreeNode)(), Function(n) n.Text = "AisA1 (old)")
        Finally
            Forget(tab, "AisA1")
        End Try
    End Sub

    <Fact>
    Public Sub SaveAskAnsweredCancelKeepsTheTabAndSaveNeverClosesWithoutARow()
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA2")
        Try
            SetPolicy(False, False, True)
            Assert.False(tab.Close())
            Assert.Contains(tab, MainWindow().SandDockManager1.GetDockControls())

            SetPolicy(False, True, False)
            Assert.True(tab.Close())
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
            Assert.DoesNotContain(Targets.Rows.Cast(Of dsInstruments.dtTargetRow)(), Function(r) r.ID = "AisA2")
        Finally
            Forget(tab, "AisA2")
        End Try
    End Sub

    <Fact>
    Public Sub ThePortListHoldsTheSerialPortsAndTheUdpRows()
        Dim udpRow As Integer = AddUdpRow(10151)
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA3")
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
            Forget(tab, "AisA3")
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
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA4")
        Try
            tab.tbSOG.Text = "7.5"
            tab.Activate()
            Pump(300)
            Assert.Equal(7.5D, MainWindow().nudVelocity.Value)
        Finally
            Forget(tab, "AisA4")
            Try
                MainWindow().nudVelocity.Value = velocity
            Catch ex As MissingMemberException
            End Try
        End Try
    End Sub

    <Fact>
    Public Sub LinkingToAGpsIsUndoneWhenNoGpsTabIsOpen()
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA5")
        Try
            tab.chkLinkGPS.Checked = True
            Pump(300)
            Assert.False(tab.chkLinkGPS.Checked)
            Assert.False(tab.cmbGPS.Enabled)
        Finally
            Forget(tab, "AisA5")
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA6")
        Try
            SetPolicy(False, True, False)
            tab.tsFloat.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)
            tab.tsDock.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Document, tab.DockSituation)
            tab.tsClose.PerformClick()
            Assert.DoesNotContain(tab, MainWindow().SandDockManager1.GetDockControls())
        Finally
            Forget(tab, "AisA6")
        End Try
    End Sub

    <Fact>
    Public Sub TheSpaceKeyIsKeptOutOfTheLatitudeBox()
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA7")
        Try
            Dim e As New KeyEventArgs(Keys.Space)
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tab._degreesBox2, New Object() {e})
            Assert.True(e.SuppressKeyPress)
        Finally
            Forget(tab, "AisA7")
        End Try
    End Sub

    ''' <summary>Past a pole the course turns through 180 degrees, compared as a number: 90 becomes 270.</summary>
    <Fact>
    Public Sub PassingAPoleTurnsTheCourseByNumber()
        Dim tab As AIS_ClassA_Vessel = OpenTab("AisA8")
        Try
            tab.tbCOG.Text = "90"
            Dim move As MethodInfo = GetType(AIS_ClassA_Vessel).GetMethod("ComputeDestinationPoint", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim result As Astronomy.AngleConverter.ConversionResult = CType(move.Invoke(tab, New Object() {5500D, 0D, 0D, 0D}), Astronomy.AngleConverter.ConversionResult)
            Assert.Equal(5399D, result.Minimum)
            Assert.Equal("270", tab.tbCOG.Text)
        Finally
            Forget(tab, "AisA8")
        End Try
    End Sub

End Class
