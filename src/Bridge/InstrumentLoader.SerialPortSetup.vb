' Builds the application's settings tables and serial-port list at startup, and supplies small
' text helpers for hex output and header checks. InitializeSerialPorts either writes a fixed set
' of default rows when the settings file is absent, or reads that file back and rebuilds the port
' list from its rows. Both paths leave the InfoText table with sequentially named rows.
' ToHexString, NibbleToHexChar, XorStrings and IsHeaderValid work per character on character
' codes.
Imports FenteNix
Namespace Global.Bridge
    Partial Module InstrumentLoader

        ''' <summary>
        ''' Runs in three stages. If the settings file is missing, it seeds defaults and returns
        ''' early. Otherwise it loads the file and registers ports, and then it renumbers InfoText.
        ''' Failures in the load stage go to RestoreDefaults. Failures in the renumbering stage are
        ''' swallowed so startup continues.
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Sub InitializeSerialPorts()
            Dim generalRow As FenteNix.dsSettings.dtGeneralSettingsRow
            Dim udpRow As FenteNix.dsSettings.dtUDPsettingsRow
            Dim stateRow As FenteNix.dsSettings.dtStateSettingsRow
            Dim index As Integer
            Dim newUdpRow As FenteNix.dsSettings.dtUDPsettingsRow
            Dim udpIndex As Integer
            Dim lastRow As Integer
            Dim rowIndex As Integer

            ' The existence test and the later ReadXmlFile both use the AppDataFolder path joined
            ' with lookup 43596. A missing file therefore means the saved settings are never read
            ' on this run.
            If Not PathExists(JoinText(FolderText(AppDataFolder), ColumnNameResources.StringLookup.GetString(43596))) Then
                ProcessPath(JoinText(FolderText(AppDataFolder), ColumnNameResources.StringLookup.GetString(43648)))
                ' Each seeded table is cleared before its rows are added, so calling this again
                ' does not duplicate defaults.
                ClearTable(GeneralSettings)
                generalRow = CType(NewRowOf(GeneralSettings), FenteNix.dsSettings.dtGeneralSettingsRow)
                SetGeneralSetting01(generalRow, BoolValue(False))
                SetGeneralSetting02(generalRow, BoolValue(False))
                SetGeneralSetting03(generalRow, BoolValue(True))
                SetGeneralSetting04(generalRow, BoolValue(True))
                SetGeneralSetting05(generalRow, BoolValue(False))
                SetGeneralSetting06(generalRow, BoolValue(True))
                SetGeneralSetting07(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting08(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting09(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting10(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting11(generalRow, ColumnNameResources.StringLookup.GetString(23784))
                SetGeneralSetting12(generalRow, "")
                SetGeneralSetting13(generalRow, ColumnNameResources.StringLookup.GetString(23784))
                SetGeneralSetting14(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting15(generalRow, ColumnNameResources.StringLookup.GetString(23632))
                SetGeneralSetting16(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting17(generalRow, ColumnNameResources.StringLookup.GetString(23538))
                SetGeneralSetting18(generalRow, ColumnNameResources.StringLookup.GetString(7006))
                SetGeneralSetting19(generalRow, BoolValue(False))
                SetGeneralSetting20(generalRow, BoolValue(False))
                SetGeneralSetting21(generalRow, BoolValue(True))
                SetGeneralSetting22(generalRow, ColumnNameResources.StringLookup.GetString(43674))
                SetGeneralSetting23(generalRow, BoolValue(False))
                SetGeneralSetting24(generalRow, BoolValue(False))
                SetGeneralSetting25(generalRow, BoolValue(False))
                SetGeneralSetting26(generalRow, ColumnNameResources.StringLookup.GetString(43758))
                SetGeneralSetting27(generalRow, ColumnNameResources.StringLookup.GetString(26402))
                SetGeneralSetting28(generalRow, ColumnNameResources.StringLookup.GetString(26402))
                SetGeneralSetting29(generalRow, ColumnNameResources.StringLookup.GetString(14774))
                SetGeneralSetting30(generalRow, BoolValue(False))
                SetGeneralSetting31(generalRow, BoolValue(False))
                SetGeneralSetting32(generalRow, BoolValue(True))
                SetGeneralSetting33(generalRow, BoolValue(False))
                SetGeneralSetting34(generalRow, BoolValue(False))
                SetGeneralSetting35(generalRow, BoolValue(True))
                SetGeneralSetting36(generalRow, BoolValue(False))
                SetGeneralSetting37(generalRow, BoolValue(False))
                AddRow(RowsOf(GeneralSettings), generalRow)

                ClearTable(InfoText)
                ' Creates exactly 16 rows, with indexes 0 to 15, each named with the lookup-7024
                ' prefix plus its index. Only row 1 gets non-empty values, and its first value
                ' also ends in "1".
                For index = 0 To 15
                    udpRow = CType(NewRowOf(InfoText), FenteNix.dsSettings.dtUDPsettingsRow)
                    SetUdpName(udpRow, JoinText(ColumnNameResources.StringLookup.GetString(7024), index.ToString()))
                    If index = 1 Then
                        SetUdpValue1(udpRow, JoinText(ColumnNameResources.StringLookup.GetString(43772), index.ToString()))
                        SetUdpValue2(udpRow, ColumnNameResources.StringLookup.GetString(43792))
                        SetUdpValue3(udpRow, ColumnNameResources.StringLookup.GetString(43792))
                    Else
                        SetUdpValue1(udpRow, "")
                        SetUdpValue2(udpRow, "")
                        SetUdpValue3(udpRow, "")
                    End If
                    AddRow(RowsOf(InfoText), udpRow)
                Next

                ClearTable(ReadyText)
                stateRow = CType(NewRowOf(ReadyText), FenteNix.dsSettings.dtStateSettingsRow)
                SetStateValue(stateRow, "")
                AddRow(RowsOf(ReadyText), stateRow)

                ClearTable(DebugText)
                Dim debugRow As FenteNix.dsSettings.dtGenericCommSettingsRow = CType(NewRowOf(DebugText), FenteNix.dsSettings.dtGenericCommSettingsRow)
                SetGenericCommValue(debugRow, ColumnNameResources.StringLookup.GetString(43804))
                AddRow(RowsOf(DebugText), debugRow)
                ' IsVerbose is forced off here, and Return skips the port loop. On a first run no
                ' ports are registered.
                IsVerbose = False
                Return
            End If

            ' Everything from the XML read through the verbose flag shares one handler. A bad
            ' file, a bad port row or a missing DebugText row all end in RestoreDefaults, and the
            ' remaining port rows are skipped.
            Try
                ' XmlReadMode.ReadSchema makes the read take the table structure from the schema
                ' stored in the file as well as the data.
                ReadXmlFile(AppSettings, JoinText(FolderText(AppDataFolder), ColumnNameResources.StringLookup.GetString(43596)), XmlReadMode.ReadSchema)
                ClearList(OpenPorts)
                ClearCache(CachedLists)
                For Each commRow As FenteNix.dsSettings.dtCommSettingsRow In RowsOf(CommSettingsRows)
                    ' Builds a SerialPort from the row's port name and passes it straight to
                    ' ReleaseResource. The port settings that follow are applied through
                    ' PortSettings(), not this object.
                    ReleaseResource(New System.IO.Ports.SerialPort(CStr(CommNameOf(commRow))))
                    SetBaudRate(PortSettings(), IntegerOf(BaudRateOf(commRow)))
                    SetParity(PortSettings(), CType(ParityValue(ParityOf(commRow)), System.IO.Ports.Parity))
                    SetDataBits(PortSettings(), IntegerOf(DataBitsOf(commRow)))
                    SetStopBits(PortSettings(), CType(StopBitsValue(StopBitsOf(commRow)), System.IO.Ports.StopBits))
                    ' Adding to OpenPorts and loading sub-keys both happen only when ListContains
                    ' reports no match. Repeated rows therefore load their sub-keys once.
                    If Not ListContains(OpenPorts, PortSettings()) Then
                        AddToList(OpenPorts, PortSettings())
                        ' A failed sub-key load is ignored for this port alone, and the loop goes
                        ' on with the next row.
                        Try
                            Dim subKeys As New ArrayList()
                            LoadSubKeys(CachedLists, PortNameOf(PortSettings()), subKeys)
                        Catch ex As Exception
                        End Try
                    End If
                Next
                ' Reads the field named by lookup 14042 from the first DebugText row. If that
                ' table is empty, RowAt fails and the outer handler calls RestoreDefaults.
                IsVerbose = ToBoolean(FieldOf(RowAt(RowsOf(DebugText), 0), ColumnNameResources.StringLookup.GetString(14042)))
            Catch ex As Exception
                RestoreDefaults()
            End Try

            Try
                ' When exactly one row was loaded, it is renamed with lookup 7750 and 15 blank
                ' rows named 1 to 15 are added, making 16 rows.
                If RowCount(RowsOf(InfoText)) = 1 Then
                    SetField(RowAt(RowsOf(InfoText), 0), ColumnNameResources.StringLookup.GetString(15238), ColumnNameResources.StringLookup.GetString(7750))
                    For udpIndex = 1 To 15
                        newUdpRow = CType(NewRowOf(InfoText), FenteNix.dsSettings.dtUDPsettingsRow)
                        SetUdpName(newUdpRow, JoinText(ColumnNameResources.StringLookup.GetString(7024), udpIndex.ToString()))
                        SetUdpValue1(newUdpRow, "")
                        SetUdpValue2(newUdpRow, "")
                        SetUdpValue3(newUdpRow, "")
                        AddRow(RowsOf(InfoText), newUdpRow)
                    Next
                Else
                    ' For any other count, every row is renamed to the 7024 prefix plus its
                    ' position. With zero rows, lastRow is -1 and the loop does nothing.
                    lastRow = RowCount(RowsOf(InfoText)) - 1
                    For rowIndex = 0 To lastRow
                        SetField(RowAt(RowsOf(InfoText), rowIndex), ColumnNameResources.StringLookup.GetString(15238), JoinText(ColumnNameResources.StringLookup.GetString(7024), NumberText(rowIndex)))
                    Next
                End If
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Produces two pieces per character of e, taken from the code's high and low four bits.
        ''' The high part goes through HexOfNumber and the low part through NumberText, and all
        ''' pieces are joined in order. An empty e gives "".
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Function ToHexString(ByVal e As Object) As Object
            Dim result As String
            Dim upper As String
            Dim lower As String
            Dim index As Integer
            result = ""
            For index = 1 To TextLength(TextOf(e))
                ' Example: 'A' has code 65. 65 And 240 = 64, and 64 / 16 = 4. 65 And 15 = 1. So 4
                ' goes to HexOfNumber and 1 to NumberText.
                upper = CStr(HexOfNumber((CharCode(MidText(ToText(e), index, 1)) And 240) / 16))
                lower = CStr(NumberText(CharCode(MidText(ToText(e), index, 1)) And 15))
                result = CStr(ToText(ConcatObjects(ConcatObjects(result, AsObject(upper)), AsObject(lower))))
            Next
            Return result
        End Function

        ''' <summary>
        ''' Turns a value into a character code: values under 10 get 48 added, giving '0'–'9'.
        ''' Anything else gets 55 added, so 10 becomes 65 ('A') and 15 becomes 70 ('F').
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Function NibbleToHexChar(ByVal e As Object) As Object
            Dim result As Object
            If IsLessThan(e, 10, False) Then
                result = CharOf(ToInteger(AddValues(e, 48)))
            Else
                result = CharOf(ToInteger(AddValues(e, 55)))
            End If
            Return result
        End Function

        ''' <summary>
        ''' Combines the first eight characters of e and o into eight new characters and hex-encodes
        ''' them. It then keeps every second character of the first 16 encoded characters. The
        ''' result has at most eight characters.
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Function XorStrings(ByVal e As Object, ByVal o As Object) As String
            Dim result As String
            Dim mixed As String
            Dim index As Integer
            mixed = ""
            For index = 1 To 8
                ' Each position's codes are XORed and then raised by 3. Example: 'A' (65) Xor 'C'
                ' (67) = 2, and 2 + 3 = 5, so the character with code 5 is appended.
                mixed = CStr(JoinText(mixed, AsString(CharOf((CharCode(MidText(o, index, 1)) Xor CharCode(MidText(e, index, 1))) + 3))))
            Next
            mixed = CStr(MidText(ToText(HexEncode(mixed)), 1, 16))
            result = ""
            ' Positions 2, 4, …, 16 are taken, so the odd-position characters of the encoded text
            ' are dropped.
            For index = 2 To 16 Step 2
                result = CStr(JoinText(result, MidText(mixed, index, 1)))
            Next
            Return result
        End Function

        ''' <summary>
        ''' Returns True only when o has at least eight characters and starts with the two-character
        ''' text from lookup 43818. In addition, s must equal MixText of the first eight characters
        ''' of o and of e. Every other case returns False.
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Function IsHeaderValid(ByVal e As Object, ByVal o As Object, ByVal s As Object) As Boolean
            Dim valid As Boolean
            Dim combined As String
            ' VB's And evaluates both sides. The prefix lookup and comparison therefore run even
            ' when o is seven characters or shorter.
            If LengthOf(o) > 7 And CompareText(MidText(o, 1, 2), ColumnNameResources.StringLookup.GetString(43818), False) = 0 Then
                combined = CStr(MixText(MidText(o, 1, 8), MidText(e, 1, 8)))
                If CompareText(TextValue(s), combined, False) <> 0 Then
                    valid = False
                Else
                    valid = True
                End If
            Else
                valid = False
            End If
            Return valid
        End Function
    End Module
End Namespace
