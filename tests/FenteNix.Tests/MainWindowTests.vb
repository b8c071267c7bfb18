Imports System.IO

''' <summary>The program starts, makes its settings and shows its saved instruments.</summary>
Public Class MainWindowTests

    Public Sub New()
        DataFolder()
    End Sub

    <Fact>
    Public Sub LoadShowsTheSavedInstrumentsInTheTree()
        Dim gps As dsInstruments.dtGPSDataTable = CType(Astronomy.AngleConverter.GpsTable, dsInstruments.dtGPSDataTable)
        Dim heading As dsInstruments.dtHeadingDataTable = CType(Astronomy.AngleConverter.HeadingTable, dsInstruments.dtHeadingDataTable)
        Dim gpsRow As dsInstruments.dtGPSRow = gps.NewdtGPSRow()
        gpsRow.ID = "Bridge GPS"
        gpsRow.Description = "main"
        gps.AdddtGPSRow(gpsRow)
        Dim headingRow As dsInstruments.dtHeadingRow = CType(heading.NewRow(), dsInstruments.dtHeadingRow)
        headingRow.ID = "Gyro"
        heading.Rows.Add(headingRow)
        Astronomy.AngleConverter.SaveSchema()
        Astronomy.AngleConverter.Instruments.Clear()

        Dim window As New frmMain()
        Try
            window.Show()
            Application.DoEvents()

            Dim nodes As New Dictionary(Of String, String)
            For Each folder As TreeNode In window.tvInstruments.Nodes(0).Nodes
                For Each node As TreeNode In folder.Nodes
                    nodes.Add(node.Name, node.Text)
                Next
            Next
            Assert.Equal(2, nodes.Count)
            Assert.Contains("main", nodes("Bridge GPS"))
            Assert.True(nodes.ContainsKey("Gyro"))
        Finally
            window.Dispose()
            Astronomy.AngleConverter.Instruments.Clear()
            File.Delete(Path.Combine(DataFolder(), "instruments.xml"))
        End Try
    End Sub

    <Fact>
    Public Sub WithoutSettingsFileDefaultsAreMade()
        File.Delete(Path.Combine(DataFolder(), "settings.xml"))
        Astronomy.AngleConverter.Settings.Clear()
        Astronomy.AngleConverter.ScanPorts()

        Astronomy.AngleConverter.LoadSettings()

        Assert.Equal(1, Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count)
        Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count, Astronomy.AngleConverter.CommSettingsTable.Rows.Count)
        Dim names As New List(Of String)
        For Each port As IO.Ports.SerialPort In Astronomy.AngleConverter.PendingPorts
            names.Add(port.PortName)
        Next
        For Each row As DataRow In CType(Astronomy.AngleConverter.CommSettingsTable, DataTable).Rows
            Assert.Contains(CStr(row(StringTable.Strings2.GetString(16384))), names)
        Next
    End Sub

    <Fact>
    Public Sub OpenInstrumentDialogRefusesAnEmptyOrUsedName()
        Dim used As New ArrayList From {"Gyro"}
        Using dialog As New frmOpenInstrument("Gyro", used)
            Dim ok As Button = CType(dialog.Controls.Find("btnOK", True)(0), Button)
            Dim name As TextBox = CType(dialog.Controls.Find("txtName", True)(0), TextBox)
            dialog.Show()

            ok.PerformClick()
            Assert.NotEqual(DialogResult.OK, dialog.DialogResult)

            name.Text = "  "
            ok.PerformClick()
            Assert.NotEqual(DialogResult.OK, dialog.DialogResult)

            name.Text = "Gyro 2"
            ok.PerformClick()
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            Assert.Equal("Gyro 2", dialog.Tag)
        End Using
    End Sub
End Class
