Imports System.IO
Imports System.IO.Ports

''' <summary>The communications settings tab shows the port and UDP rows and keeps what OK is given.</summary>
Public Class BaseCommSettingsTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared Function UdpTable() As dsSettings.dtUDPsettingsDataTable
        Return CType(Astronomy.AngleConverter.UdpSettingsTable, dsSettings.dtUDPsettingsDataTable)
    End Function

    ''' <summary>Opens the tab from the main window's menu, as a user does.</summary>
    Private Shared Function OpenFromMenu(window As frmMain) As BaseCommSettings
        window.CommunicationsSettingsToolStripMenuItem.PerformClick()
        Pump(100)
        Return window.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document).OfType(Of BaseCommSettings)().Single()
    End Function

    ''' <summary>Types a value into a cell of a grid the way a user does and leaves the cell.</summary>
    Private Shared Sub TypeInto(grid As DataGridView, row As Integer, column As DataGridViewColumn, text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column.Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.NotifyCurrentCellDirty(True)
    End Sub

    Private Shared Function Opened(window As frmMain) As Boolean
        Return window.SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document).OfType(Of BaseCommSettings)().Any()
    End Function

    <Fact>
    Public Sub MenuOpensOneTabWithTheScannedPortsAndTheUdpRows()
        Dim window As frmMain = MainWindow()
        Dim udpIndex As Integer = AddUdpRow(10110)
        Dim tab As BaseCommSettings = OpenFromMenu(window)
        Try
            Assert.False(window.CommunicationsSettingsToolStripMenuItem.Enabled)
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count, tab.CommSettingsGrid.Rows.Count)
            Assert.Equal(CType(Astronomy.AngleConverter.PendingPorts(0), SerialPort).PortName, tab.CommSettingsGrid.Rows(0).Cells(tab.PortNameColumn.Index).Value)
            Assert.Equal(UdpTable().Rows.Count, tab.UdpGrid.Rows.Count)
            Assert.Equal("127.0.0.1", tab.UdpGrid.Rows(udpIndex).Cells(tab.IpAddressColumn.Index).Value)
            Assert.Equal("10110", tab.UdpGrid.Rows(udpIndex).Cells(tab.RemotePortColumn.Index).Value)
        Finally
            tab.Close()
            UdpTable().Rows.RemoveAt(udpIndex)
        End Try
        Assert.True(window.CommunicationsSettingsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub OkWithAnInvalidAddressKeepsTheTabOpenAndTheEditedRow()
        Dim window As frmMain = MainWindow()
        Dim udpIndex As Integer = AddUdpRow(10111)
        Dim settingsFile As String = Path.Combine(DataFolder(), "settings.xml")
        File.Delete(settingsFile)
        Dim tab As BaseCommSettings = OpenFromMenu(window)
        Try
            TypeInto(tab.UdpGrid, udpIndex, tab.IpAddressColumn, "300.1.2")
            TypeInto(tab.UdpGrid, udpIndex, tab.RemotePortColumn, "10123")

            tab.OkButton.PerformClick()
            Pump(300)

            Assert.True(Opened(window))
            Dim row As dsSettings.dtUDPsettingsRow = CType(UdpTable().Rows(udpIndex), dsSettings.dtUDPsettingsRow)
            Assert.Equal("300.1.2", row.IP)
            Assert.Equal("10123", row.RemotePort)
            Assert.False(File.Exists(settingsFile))
        Finally
            tab.Close()
            UdpTable().Rows.RemoveAt(udpIndex)
        End Try
    End Sub

    <Fact>
    Public Sub OkWithPassingRowsSavesSettingsAndClosesTheTab()
        Dim window As frmMain = MainWindow()
        Dim udpIndex As Integer = AddUdpRow(10112)
        Dim tab As BaseCommSettings = OpenFromMenu(window)
        Try
            ' A row without an address is not checked, so OK passes whatever the address pattern.
            TypeInto(tab.UdpGrid, udpIndex, tab.IpAddressColumn, "")
            TypeInto(tab.UdpGrid, udpIndex, tab.RemotePortColumn, "10124")
            tab.HandShakingCheckBox.Checked = True

            tab.OkButton.PerformClick()
            Pump(300)

            Assert.False(Opened(window))
            Assert.True(Astronomy.AngleConverter.IsLogging)
            Dim saved As New dsSettings()
            saved.ReadXml(Path.Combine(DataFolder(), "settings.xml"), XmlReadMode.ReadSchema)
            Dim savedRow As dsSettings.dtUDPsettingsRow = CType(saved.Tables(StringTable.Strings2.GetString(17746)).Rows(udpIndex), dsSettings.dtUDPsettingsRow)
            Assert.Equal("10124", savedRow.RemotePort)
            Assert.Equal(CStr(True), CType(saved.Tables("dtGenericCommSettings").Rows(0), dsSettings.dtGenericCommSettingsRow).HandShaking)
        Finally
            If Opened(window) Then tab.Close()
            UdpTable().Rows.RemoveAt(udpIndex)
            Astronomy.AngleConverter.GenericCommSettingsTable.Clear()
            Astronomy.AngleConverter.IsLogging = False
            Astronomy.AngleConverter.RebuildSchema()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingATabGivesThePortsTheParityAndStopBitsOfTheirRows()
        Dim window As frmMain = MainWindow()
        Dim port As SerialPort = CType(Astronomy.AngleConverter.PendingPorts(0), SerialPort)
        Dim row As DataRow = CType(Astronomy.AngleConverter.CommSettingsTable, DataTable).Rows(0)
        ' The serial stand-in (a pty) refuses a parity while it is open.
        Dim wasOpen As Boolean = port.IsOpen
        If wasOpen Then port.Close()
        Dim tab As BaseCommSettings = OpenFromMenu(window)
        Try
            row(StringTable.Strings2.GetString(16404)) = "4800"
            row(StringTable.Strings2.GetString(16684)) = Parity.Even.ToString()
            row(StringTable.Strings2.GetString(16760)) = StopBits.Two.ToString()

            tab.Close()

            Assert.Equal(4800, port.BaudRate)
            Assert.Equal(Parity.Even, port.Parity)
            Assert.Equal(StopBits.Two, port.StopBits)
        Finally
            row(StringTable.Strings2.GetString(16404)) = "9600"
            row(StringTable.Strings2.GetString(16684)) = Parity.None.ToString()
            row(StringTable.Strings2.GetString(16760)) = StopBits.One.ToString()
            port.BaudRate = 9600
            port.Parity = Parity.None
            port.StopBits = StopBits.One
            If wasOpen Then port.Open()
        End Try
    End Sub
End Class
