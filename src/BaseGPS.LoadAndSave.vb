' When the GPS document loads, the first general-settings row and the pending serial ports are
' used to set up its controls: the altitude-simulation group and form height, the port list, the
' two position boxes, magnetic variation, UTC offset, and which controls are enabled according to
' the radio buttons. LoadGpsInstrumentRows works in the other direction. It finds or creates the
' dtGPS row whose id equals this document's tab text, copies the control state into it, and then
' calls SaveInstruments. Both routines rely on generalSettingsRow and the tab text, which together
' tie the form to its settings and instrument rows.
Imports System.IO.Ports
Imports Astronomy

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set to 1000 on every load, before any settings are read.
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' The settings row is fetched first because every later step reads from generalSettingsRow.
    ''' </summary>
    Private Sub PollGpsSerialPort(sender As Object, e As System.EventArgs) Handles Me.Load
        Dim result As AngleConverter.ConversionResult

        PositionUpdateTimerInterval = 1000

        ' Only the first row of the general-settings table is used. If the table is empty,
        ' generalSettingsRow keeps whatever it held before and the later reads go through that
        ' value.
        If GetDataRowCount(GetTableRows(AngleConverter.GeneralSettingsTable)) > 0 Then
            generalSettingsRow = CType(GetDataRowAt(GetTableRows(AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)
        End If

        ' A missing altitude-simulation flag is written back as the False text so that the boolean
        ' conversion below always has a value to read.
        If GetAltitudeSimFlag(generalSettingsRow) Is Nothing Then
            SetAltitudeSimFlag(generalSettingsRow, BoolToText(False))
        End If

        ' The form is 500 high when the simulation group is shown and 400 when it is hidden, so
        ' the group's space is added or removed along with it.
        If ConvertStringToBoolean(GetAltitudeSimFlag(generalSettingsRow)) Then
            SetControlHeight(Me, 500)
            SetControlVisible(GetGrpAltitudeSimulation(Me), True)
        Else
            SetControlVisible(GetGrpAltitudeSimulation(Me), False)
            SetControlHeight(Me, 400)
        End If

        ' This label's text is stored as the row's file path by LoadGpsInstrumentRows, so it
        ' starts out empty.
        SetControlText(GetHiddenFilePathLabel(Me), "")

        ' Port names are added in the order PendingPorts yields them. The selection is then set
        ' from the value InvokeExternalGetter reads off the same combo box.
        For Each port As SerialPort In AngleConverter.PendingPorts
            AddComboBoxItem(GetComboBoxItems(GetCmbSelectedPort(Me)), GetSerialPortName(port))
        Next
        SetPortSelection(Me, InvokeExternalGetter(GetCmbSelectedPort(Me)))

        ' The masks are applied before the texts. These starting texts are replaced further down
        ' by the values CreateExternalResult returns.
        SetMaskedTextBoxMask(GetDegreesInputBox1(Me), StringTable.Strings2.GetString(6802))
        SetMaskedTextBoxMask(GetDegreesInputBox2(Me), StringTable.Strings2.GetString(6838))
        SetMaskedTextBoxText(GetDegreesInputBox1(Me), StringTable.Strings2.GetString(6876))
        SetMaskedTextBoxText(GetDegreesInputBox2(Me), StringTable.Strings2.GetString(6910))

        Dim latitude As Decimal = ParseExternalDecimal(GetInitLatPosition(generalSettingsRow))
        Dim longitude As Decimal = ReadExternalDecimal(GetInitLonPosition(generalSettingsRow))
        ' The range is parsed as a Double and then converted to Decimal. Any value below 1 becomes
        ' 10: for example, 0.5 gives 10, while 1 stays 1.
        Dim range As Decimal = CDec(ParseDoubleValue(GetInitRange(generalSettingsRow)))
        If range < 1 Then range = 10
        ' The result's Minimum fills the first degrees box and its Maximum fills the second, each
        ' passed through its own formatting call.
        result = CreateExternalResult(latitude, longitude, range)

        SetMaskedTextBoxText(GetDegreesInputBox1(Me), FormatExternalDecimal(result.Minimum))
        SetMaskedTextBoxText(GetDegreesInputBox2(Me), WrapExternalDecimal(result.Maximum))

        ' Course and altitude receive the same string-table text, while velocity receives a
        ' different one.
        SetTextBoxText(GetTxtCourse(Me), StringTable.Strings2.GetString(7006))
        SetTextBoxText(GetTxtAltitude(Me), StringTable.Strings2.GetString(7006))
        SetTextBoxText(GetTxtVelocity(Me), StringTable.Strings2.GetString(33566))

        SetUpDownValue(GetUdMagVar(Me), GetMagVar(generalSettingsRow))
        ' The east/west label takes one of two string-table texts, chosen by the stored east flag.
        If ConvertStringToBoolean(GetMagVarEastFlag(generalSettingsRow)) Then
            SetControlText(GetLblEw(Me), StringTable.Strings2.GetString(26252))
        Else
            SetControlText(GetLblEw(Me), StringTable.Strings2.GetString(26258))
        End If

        ' The UTC offset is set before UpdateGpsInstruments runs, and picker 1 is then set to the
        ' current UTC time.
        SetNumericUpDownValue(GetUdUtcOffset(Me), ParseDecimalText(GetUtcOffset(generalSettingsRow)))
        UpdateGpsInstruments()
        SetDateTimePickerValue(GetDateTimePicker1(Me), GetUtcNow())

        ' Frame4 is enabled only when neither Normal nor Sync is checked. For example, with
        ' Navigate or Auto checked it is enabled.
        If Not IsRadioButtonChecked(GetOptNormal(Me)) And Not IsRadioButtonChecked(GetOptSync(Me)) Then
            SetControlEnabled(GetFrame4(Me), True)
        Else
            SetControlEnabled(GetFrame4(Me), False)
        End If

        ' The XTE and RMB checks and both navigation combo boxes are enabled together, only in
        ' Navigate mode.
        If IsRadioButtonChecked(GetOptNavigate(Me)) Then
            SetControlEnabled(GetChkXte(Me), True)
            SetControlEnabled(GetChkRmb(Me), True)
            SetControlEnabled(GetNavComboBox1(Me), True)
            SetControlEnabled(GetNavComboBox2(Me), True)
        Else
            SetControlEnabled(GetChkXte(Me), False)
            SetControlEnabled(GetChkRmb(Me), False)
            SetControlEnabled(GetNavComboBox1(Me), False)
            SetControlEnabled(GetNavComboBox2(Me), False)
        End If

        ' In Auto mode the course box cannot be edited; in every other mode it can.
        If IsRadioButtonChecked(GetOptAuto(Me)) Then
            SetControlEnabled(GetTxtCourse(Me), False)
        Else
            SetControlEnabled(GetTxtCourse(Me), True)
        End If

        ' Sync is disabled when the text GetSubstring takes from the tab text with arguments 1 and
        ' 4 compares equal to the string-table entry. Otherwise Sync keeps its current enabled
        ' state.
        If CompareStringsWithOption(GetSubstring(GetDockControlTabText(Me), 1, 4), StringTable.Strings2.GetString(33576), False) = 0 Then
            SetControlEnabled(GetOptSync(Me), False)
        End If

        ' The rudder track bar and up-down on the main form are both reset to zero each time this
        ' document loads.
        SetTrackBarValue(GetRudderTrackBar(GetMainForm(GetSharedContext())), 0)
        SetNumericUpDownValue(GetRudderUpDown(GetMainForm(GetSharedContext())), Decimal.Zero)
    End Sub

    ''' <summary>
    ''' The row is keyed by the tab text, so two documents with the same tab text write into the
    ''' same row.
    ''' </summary>
    Private Sub LoadGpsInstrumentRows()
        Dim found As Boolean
        Dim row As dsInstruments.dtGPSRow

        ' The first pass only checks whether a matching row exists. An empty table leaves found
        ' False, so a row is created.
        found = False
        For Each row In GetTableRows(AngleConverter.GpsTable)
            If CompareStringsWithOption(GetGpsRowId(row), GetDockControlTabText(Me), False) = 0 Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            ' The new row gets the tab text as its id, which guarantees the second pass finds it.
            row = CType(CreateDataRow(AngleConverter.GpsTable), dsInstruments.dtGPSRow)
            SetGpsId(row, GetDockControlTabText(Me))
            AddDataRow(GetTableRows(AngleConverter.GpsTable), row)
        End If

        ' The second pass updates only the first row whose id matches, then exits. If any setter
        ' throws, the fields after it are left as they were, and SaveInstruments still runs.
        Try
            For Each row In GetTableRows(AngleConverter.GpsTable)
                If CompareStringsWithOption(GetGpsRowId(row), GetDockControlTabText(Me), False) = 0 Then
                    ' Some values are stored as text through BoolToText or DecimalToText, while
                    ' others are passed as booleans or indices; each setter receives the form its
                    ' column takes.
                    SetOptNative(row, BoolToText(IsRadioButtonChecked(GetOptNative(Me))))
                    SetOptP(row, BoolToText(IsRadioButtonChecked(GetOptP(Me))))
                    SetStrP(row, GetTextBoxText(GetTxtStrP(Me)))
                    ' The id is written again with the same tab text it was matched on.
                    SetGpsId(row, GetDockControlTabText(Me))
                    SetDescription(row, GetTextBoxText(GetDescriptionTextBox(Me)))
                    SetDegreesInputBox1(row, GetMaskedTextBoxText(GetDegreesInputBox1(Me)))
                    SetDegreesInputBox2(row, GetMaskedTextBoxText(GetDegreesInputBox2(Me)))
                    SetCourseText(row, GetTextBoxText(GetTxtCourse(Me)))
                    SetVelocityText(row, GetTextBoxText(GetTxtVelocity(Me)))
                    SetAltitudeText(row, GetTextBoxText(GetTxtAltitude(Me)))
                    SetDateTimePicker2Text(row, DateTimeToText(GetDateTimePickerValue(GetDateTimePicker2(Me))))
                    SetDateTimePicker1Text(row, DateTimeToText(GetDateTimePickerValue(GetDateTimePicker1(Me))))
                    SetUtcOffsetText(row, DecimalToText(GetNumericUpDownValue(GetUdUtcOffset(Me))))
                    SetMagVarText(row, GetNumericUpDownText(GetUdMagVar(Me)))
                    SetEastWestLabel(row, GetLabelText(GetLblEw(Me)))
                    SetPdopText(row, DecimalToText(GetNumericUpDownValue(GetTbPdop(Me))))
                    SetHdopText(row, DecimalToText(GetNumericUpDownValue(GetTbHdop(Me))))
                    SetVdopText(row, DecimalToText(GetNumericUpDownValue(GetTbVdop(Me))))
                    SetHeightText(row, DecimalToText(GetNumericUpDownValue(GetTbHeight(Me))))
                    SetSatsText(row, GetTextBoxText(GetTbSats(Me)))
                    SetFix0Option(row, IsRadioButtonChecked(GetOptFix0(Me)))
                    SetFix1Option(row, IsRadioButtonChecked(GetOptFix1(Me)))
                    SetFix2Option(row, BoolToText(IsRadioButtonChecked(GetOptFix2(Me))))
                    SetNormalRadio(row, IsRadioButtonChecked(GetOptNormal(Me)))
                    SetAutoRadio(row, IsRadioButtonChecked(GetOptAuto(Me)))
                    SetNavigateRadio(row, IsRadioButtonChecked(GetOptNavigate(Me)))
                    SetSyncRadio(row, IsRadioButtonChecked(GetOptSync(Me)))
                    SetGpsCheck(row, ReadExternalEntry(GetChkGps(Me)))
                    SetWaasCheck(row, ReadExternalEntry(GetChkWaas(Me)))
                    SetBearingText(row, GetTextBoxText(GetTxtBearing(Me)))
                    SetDistText(row, GetTextBoxText(GetTxtDist(Me)))
                    SetXteText(row, GetTextBoxText(GetTxtXte(Me)))
                    SetSteerText(row, GetTextBoxText(GetTxtSteer(Me)))
                    SetSelectedPortIndex(row, GetComboBoxSelectedIndex(GetCmbSelectedPort(Me)))
                    SetIntervalText(row, DecimalToText(GetNumericUpDownValue(GetTbInterval(Me))))
                    SetPosUpdateText(row, DecimalToText(GetNumericUpDownValue(GetUdPosUpdate(Me))))
                    SetGllCheck(row, IsCheckBoxChecked(GetChkGll(Me)))
                    SetRmcCheck(row, IsCheckBoxChecked(GetChkRmc(Me)))
                    SetVtgCheck(row, IsCheckBoxChecked(GetChkVtg(Me)))
                    SetZdaCheck(row, IsCheckBoxChecked(GetChkZda(Me)))
                    SetGgaCheck(row, IsCheckBoxChecked(GetChkGga(Me)))
                    SetGsaCheck(row, IsCheckBoxChecked(GetChkGsa(Me)))
                    SetGsvCheck(row, BoolToText(IsCheckBoxChecked(GetChkGsv(Me))))
                    SetXteCheck(row, IsCheckBoxChecked(GetChkXte(Me)))
                    SetRmbCheck(row, IsCheckBoxChecked(GetChkRmb(Me)))
                    SetDtmCheck(row, IsCheckBoxChecked(GetChkDtm(Me)))
                    SetChecksumCheck(row, IsCheckBoxChecked(GetChkChecksum(Me)))
                    SetGllMode(row, GetComboBoxSelectedIndex(GetCmbGllMode(Me)))
                    SetRmcMode(row, GetComboBoxSelectedIndex(GetCmbRmcMode(Me)))
                    ' Only this combo's index is converted to text; the other combo indices are
                    ' stored as they are.
                    SetComboMode3Text(row, IntToText(GetComboBoxSelectedIndex(GetComboMode3(Me))))
                    SetComboMode4(row, GetComboBoxSelectedIndex(GetComboMode4(Me)))
                    SetComboMode5(row, GetComboBoxSelectedIndex(GetComboMode5(Me)))
                    SetNavComboIndex1(row, GetComboBoxSelectedIndex(GetNavComboBox1(Me)))
                    SetNavComboIndex2(row, GetComboBoxSelectedIndex(GetNavComboBox2(Me)))
                    SetComboMode6(row, GetComboBoxSelectedIndex(GetComboMode6(Me)))
                    SetFilePathText(row, GetLabelText(GetHiddenFilePathLabel(Me)))
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Runs whether or not a field copy failed, and also after a new row was only just added.
        SaveInstruments()
    End Sub
End Class
