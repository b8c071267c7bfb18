' Reads instrument definitions into ConfigDataSet and appends every instrument row id to Messages.
' It also saves the Settings dataset, and loads that dataset back from disk or builds default rows
' for it in memory. When settings load from a file, a serial port is built for each comm row,
' added to CommandQueue and given an empty list in PortGroups under its port name. Enabled comes
' from the first generic-comm row. ConfigDataSet, Settings, Messages, CommandQueue, PortGroups and
' Enabled are shared module state, and SaveInstruments writes whatever Settings holds when it
' runs.
Imports FenteNix
Namespace Global.Device.Comms

    Partial Friend Module SerialPortManager

        ''' <summary>
        ''' Loads the instrument definitions and lists the id of every instrument row.
        ''' </summary>
        Public Sub LoadInstruments()
            Try
                ' ReadSchema builds the typed tables from the schema stored in the file. If this
                ' read throws, the catch below is reached before any id is listed.
                ReadDataSetXml(ConfigDataSet, ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78110)), XmlReadMode.ReadSchema)

                ' Each loop pairs a table key with its typed row class, and For Each casts every
                ' row to that class. The ids are appended in this order: GPS, heading, radar,
                ' sounder, velocity, weather, target, custom.
                For Each gpsRow As FenteNix.dsInstruments.dtGPSRow In GetTableRows(InstructionName)
                    ' Messages is not cleared in this method, so a second call appends the ids
                    ' again. An exception in any loop ends the method with the ids gathered so far
                    ' left in the list.
                    AddToList(Messages, StringToText(GetGpsRowId(gpsRow)))
                Next

                For Each headingRow As FenteNix.dsInstruments.dtHeadingRow In GetTableRows(InstructionUnit)
                    AddToList(Messages, StringToText(GetHeadingRowId(headingRow)))
                Next

                For Each radarRow As FenteNix.dsInstruments.dtRadarRow In GetTableRows(InstructionDefault)
                    AddToList(Messages, StringToText(GetRadarRowId(radarRow)))
                Next

                For Each sounderRow As FenteNix.dsInstruments.dtSounderRow In GetTableRows(InstructionFormat)
                    AddToList(Messages, StringToText(GetSounderRowId(sounderRow)))
                Next

                For Each velocityRow As FenteNix.dsInstruments.dtVelocityRow In GetTableRows(InstructionLabel)
                    AddToList(Messages, StringToText(GetVelocityRowId(velocityRow)))
                Next

                For Each weatherRow As FenteNix.dsInstruments.dtWeatherRow In GetTableRows(InstructionValue)
                    AddToList(Messages, StringToText(GetWeatherRowId(weatherRow)))
                Next

                For Each targetRow As FenteNix.dsInstruments.dtTargetRow In GetTableRows(InstructionCode)
                    AddToList(Messages, StringToText(GetTargetRowId(targetRow)))
                Next

                For Each customRow As FenteNix.dsInstruments.dtCustomRow In GetTableRows(InstructionHelp)
                    AddToList(Messages, StringToText(GetCustomRowId(customRow)))
                Next

            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Saves the settings to their XML file.
        ''' </summary>
        Public Sub SaveInstruments()
            ' The data is written to a temporary file first, and the old file is deleted only
            ' after that write succeeds.
            Dim tempPath As String = ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78220)) & ".tmp"
            ' WriteSchema stores the schema next to the data, so the ReadSchema reads in
            ' LoadSettings can rebuild the typed tables.
            WriteDataSetXml(Settings, tempPath, XmlWriteMode.WriteSchema)
            DeleteFile(ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78168)))
            ' File.Move with two arguments throws if the target path already exists, so this step
            ' needs no file at that path.
            System.IO.File.Move(tempPath, ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78220)))
        End Sub

        ''' <summary>
        ''' Loads the settings from their XML file, or fills in the defaults when there is no file yet.
        ''' </summary>
        Public Sub LoadSettings()
            Dim generalRow As FenteNix.dsSettings.dtGeneralSettingsRow
            Dim genericCommRow As FenteNix.dsSettings.dtGenericCommSettingsRow
            Dim stateRow As FenteNix.dsSettings.dtStateSettingsRow
            Dim udpRow As FenteNix.dsSettings.dtUDPsettingsRow

            If FileExists(ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78272))) Then
                Try
                    ReadDataSetXml(Settings, ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78604)), XmlReadMode.ReadSchema)
                    ' Both collections are emptied before the loop, so a reload rebuilds them from
                    ' the file instead of adding to earlier entries.
                    ClearList(CommandQueue)
                    ClearTable2(PortGroups)

                    For Each commRow As FenteNix.dsSettings.dtCommSettingsRow In GetTableRows(BaudRate)
                        ' The baud rate, parity, data bits and stop bits below go to whatever
                        ' GetCurrentContext() returns. That same object is queued and keyed by its
                        ' port name.
                        ReleaseResource(New System.IO.Ports.SerialPort(DirectCast(GetCommPortName(commRow), String)))
                        SetPortBaudRate(GetCurrentContext(), TextToInteger(GetCommBaudRate(commRow)))
                        SetPortParity(GetCurrentContext(), CType(ResolveDataBitsValue(GetCommParity(commRow)), System.IO.Ports.Parity))
                        SetPortDataBits(GetCurrentContext(), TextToInteger(GetCommDataBits(commRow)))
                        SetPortStopBits(GetCurrentContext(), CType(ResolveStopBitsValue(GetCommStopBits(commRow)), System.IO.Ports.StopBits))
                        AddToList(CommandQueue, GetCurrentContext())
                        Dim portList As New ArrayList()
                        ' Every port starts with its own empty ArrayList in PortGroups.
                        AddToTable(PortGroups, GetPortName(GetCurrentContext()), portList)
                    Next

                    ' Only row 0 of the generic-comm table is read, which matches the single row
                    ' the default branch creates.
                    Enabled = ConvertToBoolean(GetRowField(GetRowByIndex(GetTableRows(Parity), 0), StringLookup.Literals.GetString(78656)))
                Catch ex As Exception
                    ' Any failure while reading the file, building ports or reading the flag drops
                    ' to ResetDefaultState. Entries already added to the collections are not
                    ' removed here.
                    ResetDefaultState()
                End Try
            Else
                ' In this branch the defaults are only built in memory, and nothing is written to
                ' disk. They reach a file only if Settings is saved later.
                CreateDirectoryPath(ConcatTwoStrings(GetFullPath(ConfigSource), StringLookup.Literals.GetString(78324)))

                'general settings
                ClearTable(DataBits)
                ' Each table is cleared before one row is created, filled and added, so every
                ' default table holds exactly one row.
                generalRow = CreateTableRow(DataBits)
                SetDiffEnabledFlag(generalRow, BoolToText(False))
                ' Booleans are stored as text through BoolToText. East and west are set as a pair,
                ' with only west true.
                SetMagVarEastSetting(generalRow, BoolToText(False))
                SetMagVarWestSetting(generalRow, BoolToText(True))
                SetNauticalMilesSetting(generalRow, BoolToText(True))
                ' Of the two version flags, only 230 is true.
                SetVersion220Setting(generalRow, BoolToText(False))
                SetVersion230Setting(generalRow, BoolToText(True))
                SetDiffAgeText(generalRow, StringLookup.Literals.GetString(78350))
                SetDiffStationText(generalRow, StringLookup.Literals.GetString(78356))
                SetMagVarText(generalRow, StringLookup.Literals.GetString(78362))
                SetUtcOffsetText(generalRow, StringLookup.Literals.GetString(78368))
                SetLocalDatumCode(generalRow, StringLookup.Literals.GetString(78374))
                SetSubdivisionText(generalRow, "")
                SetRefDatumCode(generalRow, StringLookup.Literals.GetString(78384))
                SetLatOffsetText(generalRow, StringLookup.Literals.GetString(78394))
                SetNorthSouthChoice(generalRow, StringLookup.Literals.GetString(78400))
                SetLonOffsetText(generalRow, StringLookup.Literals.GetString(78406))
                SetEastWestChoice(generalRow, StringLookup.Literals.GetString(78412))
                SetAltOffsetText(generalRow, StringLookup.Literals.GetString(78418))
                ' Exactly one of the three save options is true: ask.
                SetSaveAlwaysSetting(generalRow, BoolToText(False))
                SetSaveNeverSetting(generalRow, BoolToText(False))
                SetSaveAskSetting(generalRow, BoolToText(True))
                SetLogFilePathText(generalRow, StringLookup.Literals.GetString(78424))
                SetLogDateTimeFlag(generalRow, BoolToText(False))
                SetLogObjectIdFlag(generalRow, BoolToText(False))
                SetLogPortFlag(generalRow, BoolToText(False))
                ' The limits and the decimal count are stored as text taken from the literal
                ' table, not as numbers.
                SetMaxAltitudeValue(generalRow, StringLookup.Literals.GetString(78508))
                SetMaxVelocityValue(generalRow, StringLookup.Literals.GetString(78522))
                SetMaxRudderValue(generalRow, StringLookup.Literals.GetString(78530))
                SetLatLonDecimalsValue(generalRow, StringLookup.Literals.GetString(78538))
                SetNewVersionFlag(generalRow, BoolToText(False))
                SetAltitudeSimFlag(generalRow, BoolToText(False))
                AddDataRow(GetTableRows(DataBits), generalRow)

                'udp settings
                ClearTable(Timeout)
                udpRow = CreateTableRow(Timeout)
                SetIpAddressText(udpRow, StringLookup.Literals.GetString(78544))
                SetLocalPortText(udpRow, StringLookup.Literals.GetString(78566))
                SetRemotePortText(udpRow, StringLookup.Literals.GetString(78578))
                AddDataRow(GetTableRows(Timeout), udpRow)

                'state settings
                ClearTable(ServerAddress)
                ' The state row starts with no applications to restore.
                stateRow = CreateTableRow(ServerAddress)
                SetAppsToRestoreText(stateRow, "")
                AddDataRow(GetTableRows(ServerAddress), stateRow)

                'generic comm settings
                ClearTable(Parity)
                genericCommRow = CreateTableRow(Parity)
                SetHandShakingRtsFlag(genericCommRow, StringLookup.Literals.GetString(78590))
                AddDataRow(GetTableRows(Parity), genericCommRow)
                ' Enabled starts false to match a fresh generic-comm row. The file branch instead
                ' reads it from that row.
                Enabled = False
            End If
        End Sub

    End Module

End Namespace
