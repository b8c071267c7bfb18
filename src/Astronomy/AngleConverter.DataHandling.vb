Imports FenteNix
Imports System.IO

Namespace Global.Astronomy
Partial Module AngleConverter
#Region "data handling"

    Public Sub ExportRecord(ByVal e As Integer, ByVal o As Object)
        ' Indexes of 9900 and above are ignored, and so is any call while PendingPorts is empty.
        If e < 9900 Then
            If PendingPorts.Count <> 0 Then
                Try
                    Dim a As New ArrayList
                    a = CType(InvokeTarget(PendingPorts(e).PortName), ArrayList)
                    ReplaceNoCopy(a, o)
                    InvokeTarget(PendingPorts(e).PortName) = a
                    Try
                        ' The port closes only when its last owner has released it, and its
                        ' settings row shows it closed again.
                        If a.Count = 0 Then
                            If PendingPorts(e).IsOpen Then
                                PendingPorts(e).Close()
                                CommSettingsTable.Rows(e).Item(StringTable.Strings2.GetString(16990)) = StringTable.Strings2.GetString(19406)
                            End If
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Public Sub SaveSchema()
        ' The embedded schema is what LoadAllTables reads back with ReadSchema.
        Instruments.WriteXml(Path.Combine(AppDataDirectory.FullName, "instruments.xml"), XmlWriteMode.WriteSchema)
    End Sub

    Public Sub LoadAllTables()
        Try
            ' If this read fails, the catch skips every loop and nothing is added to EventLog.
            Instruments.ReadXml(Path.Combine(AppDataDirectory.FullName, "instruments.xml"), XmlReadMode.ReadSchema)
            ' A row that does not cast to the loop type ends the whole load, but names already
            ' added stay in EventLog.
            For Each gpsRow As FenteNix.dsInstruments.dtGPSRow In GpsTable
                EventLog.Add(gpsRow.Name.Trim())
            Next
            For Each headingRow As FenteNix.dsInstruments.dtHeadingRow In HeadingTable
                EventLog.Add(headingRow.Name.Trim())
            Next
            For Each radarRow As FenteNix.dsInstruments.dtRadarRow In RadarTable
                EventLog.Add(radarRow.Name.Trim())
            Next
            For Each sounderRow As FenteNix.dsInstruments.dtSounderRow In SounderTable
                EventLog.Add(sounderRow.Name.Trim())
            Next
            For Each velocityRow As FenteNix.dsInstruments.dtVelocityRow In VelocityTable
                EventLog.Add(velocityRow.Name.Trim())
            Next
            For Each transducerRow As FenteNix.dsInstruments.dtTransducerRow In TransducerTable
                EventLog.Add(transducerRow.Name.Trim())
            Next
            For Each weatherRow As FenteNix.dsInstruments.dtWeatherRow In WeatherTable
                EventLog.Add(weatherRow.Name.Trim())
            Next
            For Each targetRow As FenteNix.dsInstruments.dtTargetRow In TargetTable
                EventLog.Add(targetRow.Name.Trim())
            Next
            For Each customRow As FenteNix.dsInstruments.dtCustomRow In CustomTable
                EventLog.Add(customRow.Name.Trim())
            Next
            For Each attitudeRow As FenteNix.dsInstruments.dtAttitudeRow In AttitudeTable
                EventLog.Add(attitudeRow.Name.Trim())
            Next
            For Each bamRow As FenteNix.dsInstruments.dtBAMRow In BamTable
                EventLog.Add(bamRow.Name.Trim())
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Sub RebuildSchema()
        ' The settings go to a temporary file first, and the old file is replaced only after that
        ' write succeeds. File.Delete raises no error when the file does not exist.
        Settings.WriteXml(Path.Combine(AppDataDirectory.FullName, "settings.xml.tmp"), XmlWriteMode.WriteSchema)
        File.Delete(Path.Combine(AppDataDirectory.FullName, "settings.xml"))
        File.Move(Path.Combine(AppDataDirectory.FullName, "settings.xml.tmp"), Path.Combine(AppDataDirectory.FullName, "settings.xml"))
    End Sub

#End Region
End Module
End Namespace
