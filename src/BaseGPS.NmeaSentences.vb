' Builds a set of text sentences from the form's current inputs on each tick of BaseGpsTimer and
' hands each finished string to InvokeBridgeAction with the tab text, description, _sentenceCount
' and the add-data flag. The sentences are built and sent in a fixed order: GLL, RMC, VTG, ZDA,
' GGA, GSA, one or more GSV, DTM, and then RMB and XTE. Several sentences share values computed
' once at the top: the talker prefix, the latitude and longitude fields, the default fix quality
' and the _timeText field. The 7012 string is placed between fields, and every 7012 inside
' formatted numbers and typed text is replaced with the 7018 string, so a value cannot create an
' extra field. RMB also reads route lines from _gpsLines at _lineIndex and leaves the parsed
' record in _currentRoute.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Runs on every timer tick and reads all controls and settings fresh each time, so a change on
    ''' the form shows up on the next tick. A sentence whose checkbox is clear is skipped, and if no
    ''' checkbox is checked nothing is sent.
    ''' </summary>
    Private Sub BuildPositionReport(ByVal sender As Object, ByVal e As EventArgs) Handles BaseGpsTimer.Tick
        Dim sentence As String
        Dim fixQuality As String
        Dim latitude As String
        Dim longitude As String
        Dim workValue As Double
        Dim index As Integer
        Dim decimals As Integer
        Dim talker As String
        Dim gllMode As String
        Dim rmcMode As String
        Dim zoneHours As Integer
        Dim zoneMinutes As Integer
        Dim usedCount As Integer
        Dim satBuilder As System.Text.StringBuilder
        Dim prn As Integer
        Dim prnOffset As Integer
        Dim messageIndex As Integer
        Dim messageCount As Integer
        Dim satIndex As Integer
        Dim gsvBuilder As System.Text.StringBuilder
        Dim perMessage As Integer
        Dim remaining As Integer
        Dim remainingAlt As Integer
        Dim altPrn As Integer
        Dim rmbMode As String
        Dim xteMode As String

        ' The default fix quality is the same string the differential radio selects. So when no
        ' fix-quality radio is checked, GGA carries the differential value.
        fixQuality = StringTable.Strings2.GetString(11220)
        talker = StringTable.Strings2.GetString(31458)
        ' The settings text is parsed as a double and rounded by CInt. An empty setting falls back
        ' to 5. This count decides how many coordinate characters are copied below.
        If GetLatLonDecimals(_settings) <> String.Empty Then
            decimals = CInt(ParseDoubleValue(GetLatLonDecimals(_settings)))
        Else
            decimals = 5
        End If

        ' With the custom radio checked, the text box contents are used as typed. Every sentence
        ' below starts with this prefix.
        If IsRadioButtonChecked(GetCustomTalkerRadio(Me)) Then
            talker = CStr(GetTextBoxText(GetTalkerTextBox(Me)))
        Else
            talker = StringTable.Strings2.GetString(31458)
        End If

        ' _timeText is refreshed from the clock on every tick. It follows the first date-time
        ' picker's formatted value in GLL, RMC, ZDA and GGA.
        _timeText = Format(GetNow(), StringTable.Strings2.GetString(15800))
        ' Latitude is cut from fixed positions of the masked text: characters 1-2, then decimals +
        ' 3 characters from position 5, then the character at position 15. With the default 5
        ' decimals, 8 characters are taken from position 5. These offsets follow the mask layout,
        ' so a change to the mask needs matching changes here.
        latitude = StringTable.Strings2.GetString(7012) & Mid(GetMaskedTextBoxText(GetDegreesInputBox1(Me)), 1, 2) & Mid(GetMaskedTextBoxText(GetDegreesInputBox1(Me)), 5, decimals + 3) & StringTable.Strings2.GetString(7012) & Mid(GetMaskedTextBoxText(GetDegreesInputBox1(Me)), 15, 1)
        ' Longitude uses the same scheme shifted by one: three leading characters, then decimals +
        ' 3 characters from position 6, then the character at position 16.
        longitude = StringTable.Strings2.GetString(7012) & Mid(GetMaskedTextBoxText(GetDegreesInputBox2(Me)), 1, 3) & Mid(GetMaskedTextBoxText(GetDegreesInputBox2(Me)), 6, decimals + 3) & StringTable.Strings2.GetString(7012) & Mid(GetMaskedTextBoxText(GetDegreesInputBox2(Me)), 16, 1)

        ' The three radio tests run in order, so the last checked one wins. GGA may later replace
        ' this value from a combo.
        If IsRadioButtonChecked(GetFixQualityRadio1(Me)) Then
            fixQuality = StringTable.Strings2.GetString(7006)
        End If
        If IsRadioButtonChecked(GetDifferentialRadio(Me)) Then
            fixQuality = StringTable.Strings2.GetString(11220)
        End If
        If IsRadioButtonChecked(GetFixQualityRadio3(Me)) Then
            fixQuality = StringTable.Strings2.GetString(11214)
        End If

        If IsCheckBoxChecked(GetGllCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(31676) & latitude & longitude & StringTable.Strings2.GetString(7012) & Format(GetDateTimePickerValue(GetDateTimePicker1(Me)), StringTable.Strings2.GetString(15822)) & _timeText
            ' With the version setting on, the mode combo picks the separator: 13558 for the 124
            ' and 11082 modes and 34290 for any other, followed by the combo text. With it off,
            ' the status combo text follows a plain separator.
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                gllMode = CStr(GetComboText(GetGllModeCombo(Me)))
                Select Case gllMode
                    Case StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082)
                        sentence = sentence & StringTable.Strings2.GetString(13558) & GetComboText(GetGllModeCombo(Me))
                    Case Else
                        sentence = sentence & StringTable.Strings2.GetString(34290) & GetComboText(GetGllModeCombo(Me))
                End Select
            Else
                sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetStatusCombo(Me))
            End If
            ' Each sentence is passed on as soon as it is complete. Every sentence sent on this
            ' tick uses the same tab text, description, _sentenceCount and add-data flag.
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        If IsCheckBoxChecked(GetRmcCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34300) & Format(GetDateTimePickerValue(GetDateTimePicker1(Me)), StringTable.Strings2.GetString(15822)) & _timeText & StringTable.Strings2.GetString(7012)
            ' This follows the same mode rule as GLL: the 124 and 11082 modes give 124 and any
            ' other mode gives 11064. Without the version setting, the status combo text is used
            ' as it is.
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                rmcMode = CStr(GetComboText(GetRmcModeCombo(Me)))
                Select Case rmcMode
                    Case StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082)
                        sentence = sentence & StringTable.Strings2.GetString(124)
                    Case Else
                        sentence = sentence & StringTable.Strings2.GetString(11064)
                End Select
            Else
                sentence = sentence & GetComboText(GetStatusCombo(Me))
            End If
            sentence = sentence & latitude & longitude & StringTable.Strings2.GetString(7012)
            ' With the kilometers setting on, the typed speed is divided by 1.852 and formatted
            ' with 34312; for example, 18.52 becomes 10. With it off, the speed is formatted
            ' unchanged with 34330.
            workValue = ParseNumber(GetTextBoxText(GetTbSpeed(Me)))
            If ConvertStringToBoolean(GetKilometersSetting(_settings)) Then
                workValue /= 1.852
                sentence = sentence & Replace(Format(workValue, StringTable.Strings2.GetString(34312)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            Else
                sentence = sentence & Replace(Format(workValue, StringTable.Strings2.GetString(34330)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            End If
            sentence = sentence & StringTable.Strings2.GetString(7012) & Replace(Format(ParseDoubleValue(GetTextBoxText(GetTbHeading(Me))), StringTable.Strings2.GetString(34346)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            ' The second picker supplies the date field, followed by the magnetic variation value.
            ' Its direction comes from the lblEw label on the next line.
            sentence = sentence & StringTable.Strings2.GetString(7012) & Format(GetDateTimePickerValue(GetDateTimePicker2(Me)), StringTable.Strings2.GetString(34360)) & StringTable.Strings2.GetString(7012) & Replace(Format(GetNumericUpDownValue(GetUdMagVar(Me)), StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetLabelText(GetLblEw(Me))
            ' Under the version setting, RMC ends with the mode combo text. The navigation status
            ' combo follows only for the 124 and 11082 modes; any other mode gets the fixed 34390
            ' tail.
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetRmcModeCombo(Me))
                If GetComboText(GetRmcModeCombo(Me)) = StringTable.Strings2.GetString(124) Or GetComboText(GetRmcModeCombo(Me)) = StringTable.Strings2.GetString(11082) Then
                    sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetNavStatusCombo(Me))
                Else
                    sentence = sentence & StringTable.Strings2.GetString(34390)
                End If
            End If
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        If IsCheckBoxChecked(GetVtgCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34398) & Replace(Format(ParseDoubleValue(GetTextBoxText(GetTbHeading(Me))), StringTable.Strings2.GetString(34346)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(13446)
            ' The variation is read from the updown's text rather than its value. It is made
            ' negative when the uppercased lblEw text equals the 26258 string.
            workValue = ParseDoubleValue(Replace(GetNumericUpDownText(GetUdMagVar(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            If ToUpperText(GetLabelText(GetLblEw(Me))) = StringTable.Strings2.GetString(26258) Then
                workValue *= -1
            End If
            ' The second course is the heading minus the signed variation, wrapped at most once.
            ' Heading 10 with variation 15 gives -5, which becomes 355. Heading 350 with variation
            ' -15 gives 365, which becomes 5. A result of exactly 360 stays 360.
            workValue = ParseDoubleValue(GetTextBoxText(GetTbHeading(Me))) - workValue
            If workValue > 360 Then
                workValue -= 360
            End If
            If workValue < 0 Then
                workValue += 360
            End If
            sentence = sentence & Replace(Format(workValue, StringTable.Strings2.GetString(34346)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34410)
            ' Two speed fields follow, closed by 34420 and 34430. With the nautical miles setting
            ' on, a typed 10 gives 10 and then 18.52 (10 × 1.852). With it off, a typed 18.52
            ' gives 10 and then 18.52. This setting is separate from the kilometers setting that
            ' RMC reads.
            If ConvertStringToBoolean(GetNauticalMilesSetting(_settings)) Then
                sentence = sentence & Replace(Format(ParseNumber(GetTextBoxText(GetTbSpeed(Me))), StringTable.Strings2.GetString(34330)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34420)
                workValue = ParseNumber(GetTextBoxText(GetTbSpeed(Me))) * 1.852
                sentence = sentence & Replace(Format(workValue, StringTable.Strings2.GetString(34312)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34430)
            Else
                workValue = ParseNumber(GetTextBoxText(GetTbSpeed(Me))) / 1.852
                sentence = sentence & Replace(Format(workValue, StringTable.Strings2.GetString(34346)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34420)
                sentence = sentence & Replace(Format(ParseNumber(GetTextBoxText(GetTbSpeed(Me))), StringTable.Strings2.GetString(34312)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34430)
            End If
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetVtgModeCombo(Me))
            End If
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        ' After the time come the second picker (formatted with 34450), the signed zone hours and
        ' the unsigned zone minutes.
        If IsCheckBoxChecked(GetZdaCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34438) & Format(GetDateTimePickerValue(GetDateTimePicker1(Me)), StringTable.Strings2.GetString(15822)) & _timeText & StringTable.Strings2.GetString(7012)
            sentence = sentence & Format(GetDateTimePickerValue(GetDateTimePicker2(Me)), StringTable.Strings2.GetString(34450)) & StringTable.Strings2.GetString(7012)
            ' The hours keep the offset's sign; for example, -3.5 gives -3.
            zoneHours = ToInt(TruncateDecimal(GetNumericUpDownValue(GetUdUtcOffset(Me))))
            ' The fractional part of the offset gives the minutes, made positive. For example,
            ' 5.5 gives 5 hours and 30 minutes, 5.75 gives 5 hours and 45 minutes, and -3.5
            ' gives -3 hours and 30 minutes.
            zoneMinutes = ToInt((GetNumericUpDownValue(GetUdUtcOffset(Me)) - zoneHours) * 60)
            If zoneMinutes < 0 Then
                zoneMinutes = zoneMinutes * -1
            End If
            sentence = sentence & zoneHours.ToString() & StringTable.Strings2.GetString(7012)
            sentence = sentence & zoneMinutes.ToString()
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        ' Under the version setting, the quality combo replaces fixQuality. GLL and RMC are
        ' already built by this point, and no later sentence reads fixQuality.
        If IsCheckBoxChecked(GetGgaCheckBox(Me)) Then
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                fixQuality = CStr(GetComboText(GetGgaQualityCombo(Me)))
            End If
            sentence = talker & StringTable.Strings2.GetString(34474) & Format(GetDateTimePickerValue(GetDateTimePicker1(Me)), StringTable.Strings2.GetString(15822)) & _timeText
            sentence = sentence & latitude & longitude & StringTable.Strings2.GetString(7012) & fixQuality
            ' The fields are the satellite count (34486), HDOP (34494), the trimmed altitude text
            ' and the height updown value. The altitude and height fields are each closed by
            ' 34410.
            sentence = sentence & StringTable.Strings2.GetString(7012) & Format(ParseDoubleValue(GetTextBoxText(GetTbSats(Me))), StringTable.Strings2.GetString(34486)) & StringTable.Strings2.GetString(7012) & Replace(Format(GetNumericUpDownValue(GetTbHdop(Me)), StringTable.Strings2.GetString(34494)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012) & Replace(TrimText(GetTextBoxText(GetTbAltitude(Me))), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34410) & Replace(Format(GetNumericUpDownValue(GetTbHeight(Me)), StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(34410)
            ' Only a differential fix fills the last two fields from settings. Otherwise a single
            ' separator leaves both fields empty.
            If IsRadioButtonChecked(GetDifferentialRadio(Me)) Then
                sentence = sentence & GetDiffAgeText(_settings) & StringTable.Strings2.GetString(7012) & GetDiffStationText(_settings)
            Else
                sentence = sentence & StringTable.Strings2.GetString(7012)
            End If
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        If IsCheckBoxChecked(GetGsaCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34506)
            usedCount = 0
            satBuilder = New System.Text.StringBuilder
            ' The selected tab's caption picks the list. The 8330 caption reads the main list with
            ' PRNs as stored; any other caption reads the alternate list.
            If GetTabPageText(GetSelectedTab(GetTabSatellites(Me))) = StringTable.Strings2.GetString(8330) Then
                usedCount = 0
                satBuilder.Length = 0
                For index = 0 To GetItemCount(GetItems(GetSatelliteList(Me))) - 1
                    If GetCheckState(GetSatelliteList(Me), index) = CheckState.Checked Then
                        prn = CInt(GetItemAt(GetItems(GetSatelliteList(Me)), index))
                        satBuilder.Append(Format(prn, StringTable.Strings2.GetString(34486)))
                        satBuilder.Append(StringTable.Strings2.GetString(7012))
                        usedCount += 1
                        ' The loop stops once usedCount reaches the satellite count; for example,
                        ' a count of 4 stops after the fourth checked entry. With a count of 0 or
                        ' less, it still stops only after the first checked entry.
                        If usedCount > ParseDoubleValue(GetTextBoxText(GetTbSats(Me))) - 1 Then
                            Exit For
                        End If
                    End If
                Next
            Else
                usedCount = 0
                satBuilder.Length = 0
                For index = 0 To GetItemCount(GetItems(GetAltSatelliteList(Me))) - 1
                    If GetCheckState(GetAltSatelliteList(Me), index) = CheckState.Checked Then
                        ' The PRN is read from the checked alternate entry, then shifted by 32.
                        prnOffset = CInt(GetItemAt(GetItems(GetAltSatelliteList(Me)), index))
                        satBuilder.Append(Format(prnOffset + 32, StringTable.Strings2.GetString(34486)))
                        satBuilder.Append(StringTable.Strings2.GetString(7012))
                        usedCount += 1
                        If usedCount > ParseDoubleValue(GetTextBoxText(GetTbSats(Me))) - 1 Then
                            Exit For
                        End If
                    End If
                Next
            End If
            sentence = sentence & satBuilder.ToString()
            ' This adds one separator per unused slot. With 4 PRNs, indices 4 to 11 add 8
            ' separators, so there are twelve PRN fields in all. With 12 or more PRNs, nothing is
            ' added.
            For index = usedCount To 11
                sentence = sentence & StringTable.Strings2.GetString(7012)
            Next
            ' All three dilution values use the 33566 pattern, not the 34494 pattern that GGA uses
            ' for HDOP.
            sentence = sentence & Replace(Format(GetNumericUpDownValue(GetTbPdop(Me)), StringTable.Strings2.GetString(33566)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012) & Replace(Format(GetNumericUpDownValue(GetTbHdop(Me)), StringTable.Strings2.GetString(33566)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012) & Replace(Format(GetNumericUpDownValue(GetTbVdop(Me)), StringTable.Strings2.GetString(33566)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        If IsCheckBoxChecked(GetGsvCheckBox(Me)) Then
            messageIndex = 0
            ' Adding 0.4 before CInt rounds the message count up: 4 satellites give 1.4, so 1
            ' message; 5 give 1.65, so 2; 8 give 2.4, so 2; 9 give 2.65, so 3. A count of 0 gives
            ' 0.4, which becomes 0, so no GSV is sent.
            messageCount = CInt(ParseDoubleValue(GetTextBoxText(GetTbSats(Me))) / 4 + 0.4)
            If messageCount > 0 Then
                ' satIndex is set once for all messages, so each message resumes scanning where
                ' the previous one stopped.
                satIndex = 0
                For messageIndex = 1 To messageCount
                    gsvBuilder = New System.Text.StringBuilder
                    gsvBuilder.Length = 0
                    sentence = talker & StringTable.Strings2.GetString(34526)
                    ' The header holds the message count, this message's one-based index and the
                    ' total satellite count.
                    gsvBuilder.Append(messageCount.ToString())
                    gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                    gsvBuilder.Append(messageIndex.ToString())
                    gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                    gsvBuilder.Append(ParseDoubleValue(GetTextBoxText(GetTbSats(Me))).ToString())
                    If GetTabPageText(GetSelectedTab(GetTabSatellites(Me))) = StringTable.Strings2.GetString(8330) Then
                        ' remaining is reset to the full count for every message, so it rarely
                        ' ends a scan. Normally the four-per-message limit or the end of the list
                        ' ends each message.
                        remaining = CInt(ParseDoubleValue(GetTextBoxText(GetTbSats(Me))))
                        Do While remaining > 0
                            ' The scan reads list indices 0 to 31, so the list must hold at least
                            ' 32 entries.
                            If GetCheckState(GetSatelliteList(Me), satIndex) = CheckState.Checked Then
                                ' Randomize reseeds before each satellite. Elevation (0-90),
                                ' azimuth (0-359) and signal (0-99) are random values rounded to
                                ' whole numbers.
                                Randomize()
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(GetItemAt(GetItems(GetSatelliteList(Me)), satIndex).ToString())
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 90).ToString())
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 359).ToString(StringTable.Strings2.GetString(34538)))
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 99).ToString(StringTable.Strings2.GetString(34538)))
                                remaining -= 1
                                perMessage += 1
                            End If
                            satIndex += 1
                            ' Passing index 31 wraps satIndex back to 0 and ends this message,
                            ' even if it holds fewer than four satellites.
                            If satIndex > 31 Then
                                satIndex = 0
                                Exit Do
                            End If
                            ' perMessage, a local starting at 0 on each tick, is reset only on
                            ' this exit. A count left by a wrap exit carries into the next
                            ' message.
                            If perMessage > 3 Then
                                perMessage = 0
                                Exit Do
                            End If
                        Loop
                    Else
                        remainingAlt = CInt(ParseDoubleValue(GetTextBoxText(GetTbSats(Me))))
                        Do While remainingAlt > 0
                            If GetCheckState(GetAltSatelliteList(Me), satIndex) = CheckState.Checked Then
                                Randomize()
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                altPrn = CInt(GetItemAt(GetItems(GetAltSatelliteList(Me)), satIndex))
                                ' As in GSA, alternate-list PRNs are written 32 higher than
                                ' stored.
                                gsvBuilder.Append(Format(altPrn + 32, StringTable.Strings2.GetString(34486)))
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 90).ToString())
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 359).ToString(StringTable.Strings2.GetString(34538)))
                                gsvBuilder.Append(StringTable.Strings2.GetString(7012))
                                gsvBuilder.Append(Math.Round(Rnd() * 99).ToString(StringTable.Strings2.GetString(34538)))
                                remainingAlt -= 1
                                perMessage += 1
                            End If
                            satIndex += 1
                            If satIndex > 31 Then
                                satIndex = 0
                                Exit Do
                            End If
                            If perMessage > 3 Then
                                perMessage = 0
                                Exit Do
                            End If
                        Loop
                    End If
                    sentence = sentence & gsvBuilder.ToString()
                    InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
                Next
            End If
        End If

        ' Every DTM field comes from settings, in order: local datum, subdivision, latitude
        ' offset, the Ns setting, longitude offset, the Ew setting, altitude offset and reference
        ' datum.
        If IsCheckBoxChecked(GetDtmCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34548)
            sentence = sentence & GetLocalDatumCode(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetSubdivisionText(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetLatOffsetText(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetNsSetting(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetLonOffsetText(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetEwSetting(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetAltOffsetText(_settings) & StringTable.Strings2.GetString(7012)
            sentence = sentence & GetReferenceDatumText(_settings)
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        ' RMB and XTE also require the navigation radio to be checked.
        If IsRadioButtonChecked(GetNavigationRadio(Me)) AndAlso IsCheckBoxChecked(GetRmbCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34560)
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                rmbMode = CStr(GetComboText(GetRmbModeCombo(Me)))
                Select Case rmbMode
                    Case StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082)
                        sentence = sentence & StringTable.Strings2.GetString(34572)
                    Case Else
                        sentence = sentence & StringTable.Strings2.GetString(34580)
                End Select
            Else
                sentence = sentence & GetComboText(GetStatusCombo(Me)) & StringTable.Strings2.GetString(7012)
            End If
            sentence = sentence & Replace(GetTextBoxText(GetTbCrossTrackError(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            ' The steer field is 21158 when the first character of the steer box equals 21008.
            ' Anything else, including an empty box, gives 21200.
            sentence = CStr(sentence & IIf(Mid(GetTextBoxText(GetTbSteerDirection(Me)), 1, 1) = StringTable.Strings2.GetString(21008), StringTable.Strings2.GetString(21158), StringTable.Strings2.GetString(21200)) & StringTable.Strings2.GetString(7012))
            ' The origin waypoint comes from the route line before _lineIndex and the
            ' destination from the line at _lineIndex. At index 0 the origin wraps to the last
            ' line of the route, as in the position update.
            _currentRoute = ParseRecord(CStr(GetListItem(_gpsLines, If(_lineIndex = 0, _gpsLines.Count, _lineIndex) - 1)))
            sentence = sentence & _currentRoute.Text15 & StringTable.Strings2.GetString(7012)
            ' _currentRoute now holds the destination record, which supplies this field and the
            ' following four. It stays set after the handler returns.
            _currentRoute = ParseRecord(CStr(GetListItem(_gpsLines, _lineIndex)))
            sentence = sentence & _currentRoute.Text15 & StringTable.Strings2.GetString(7012)
            ' Text16 is cut to 8 characters and Text18 to 9, each followed by Text17 or Text19.
            sentence = sentence & Mid(_currentRoute.Text16, 1, 8) & StringTable.Strings2.GetString(7012) & _currentRoute.Text17 & StringTable.Strings2.GetString(7012)
            sentence = sentence & Mid(_currentRoute.Text18, 1, 9) & StringTable.Strings2.GetString(7012) & _currentRoute.Text19 & StringTable.Strings2.GetString(7012)
            sentence = sentence & Replace(GetTextBoxText(GetTbRange(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            sentence = sentence & Replace(GetTextBoxText(GetTbBearing(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            sentence = sentence & Replace(GetTextBoxText(GetTbClosingVelocity(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            ' The arrival field is 124 when the range parses below 0.5 and 11064 otherwise; for
            ' example, 0.4 gives 124 and 0.5 gives 11064.
            sentence = CStr(sentence & IIf(ParseDoubleValue(Replace(GetTextBoxText(GetTbRange(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))) < 0.5, StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)))
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetRmbModeCombo(Me))
            End If
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If

        If IsRadioButtonChecked(GetNavigationRadio(Me)) AndAlso IsCheckBoxChecked(GetXteCheckBox(Me)) Then
            sentence = talker & StringTable.Strings2.GetString(34588)
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                xteMode = CStr(GetComboText(GetXteModeCombo(Me)))
                Select Case xteMode
                    Case StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082)
                        sentence = sentence & StringTable.Strings2.GetString(34572)
                    Case Else
                        sentence = sentence & StringTable.Strings2.GetString(34580)
                End Select
            Else
                sentence = sentence & GetComboText(GetStatusCombo(Me)) & StringTable.Strings2.GetString(7012)
            End If
            ' XTE adds the 34572 string here whatever the status branch wrote.
            sentence = sentence & StringTable.Strings2.GetString(34572)
            sentence = sentence & Replace(GetTextBoxText(GetTbCrossTrackError(Me)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)) & StringTable.Strings2.GetString(7012)
            sentence = CStr(sentence & IIf(Mid(GetTextBoxText(GetTbSteerDirection(Me)), 1, 1) = StringTable.Strings2.GetString(21008), StringTable.Strings2.GetString(21158), StringTable.Strings2.GetString(21200)) & StringTable.Strings2.GetString(7012))
            ' The 21260 tail is fixed. Unlike RMB, XTE reads no range or route data.
            sentence = sentence & StringTable.Strings2.GetString(21260)
            If ConvertStringToBoolean(GetVersion230Setting(_settings)) Then
                sentence = sentence & StringTable.Strings2.GetString(7012) & GetComboText(GetXteModeCombo(Me))
            End If
            InvokeBridgeAction(GetDockControlTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _sentenceCount, sentence, IsCheckBoxChecked(GetAddDataCheckBox(Me)))
        End If
    End Sub

End Class
