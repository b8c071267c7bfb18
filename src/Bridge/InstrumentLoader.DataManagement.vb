' Reads the instrument dataset, with its embedded schema, from dsInstruments.xml in AppDataFolder
' and appends each row's Name from ten row collections to Output. On any failure it reports the
' error and falls back to ReadDevicesTableDefault. SaveSchema2 writes the same dataset back to the
' same file.
Imports FenteNix
Namespace Global.Bridge
Partial Module InstrumentLoader

#Region "   Input/output data management & settings "


    Public Sub LoadInstruments()
        Try
            ' ReadSchema applies the schema stored in the file, which SaveSchema2 writes with
            ' WriteSchema.
            DataSetTarget.ReadXml(AppDataFolder & "\dsInstruments.xml", XmlReadMode.ReadSchema)
            ' Output is not cleared first, so a second call adds every name again.
            For Each row As dsInstruments.dtGPSRow In GpsRows
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtHeadingRow In HeadingRows
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtRadarRow In ClearCommand
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtSounderRow In ConnectCommand
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtVelocityRow In DisconnectCommand
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtTransducerRow In QueryCommand
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtWeatherRow In StopCommand
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtTargetRow In SuffixText
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtCustomRow In CustomRows
                Output.Add(row.Name)
            Next
            For Each row As dsInstruments.dtAttitudeRow In AttitudeRows
                Output.Add(row.Name)
            Next
        Catch ex As Exception
            ' Names added before the exception stay in Output.
            HandleError(ex)
            ReadDevicesTableDefault()
        End Try
    End Sub
    Public Sub SaveSchema2()
        DataSetTarget.WriteXml(AppDataFolder & "\dsInstruments.xml", XmlWriteMode.WriteSchema)
    End Sub

#End Region

End Module
End Namespace
