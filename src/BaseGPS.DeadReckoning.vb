' Loads the stored settings of the GPS instrument this document shows into its controls, marks
' matching nodes in the main form's instrument tree, and moves a position given in minutes of arc
' by dead reckoning. UpdateGpsInstruments finds the row whose id equals the tab text, copies its
' fields into the controls, refreshes the view and passes each tree root to WalkTreeNodes.
' ComputeSolarPosition splits latitude and longitude into degrees and works out the distance run
' since the previous step. It then applies course and distance and returns the new position in
' minutes. _lastUpdateTime carries the time of the previous step between calls, and crossing a
' pole turns the heading text by 180 degrees.
Imports System.Math

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ' SETTING DETAIL
    '------------------------------------------------------------------------------------------------ 
    '------------------------------------------------------------------------------------------------

    ' VARIABLES
    '------------------------------------------------------------------------------------------------ 
    ' Buffers
    Private _lastUpdateTime As DateTime
    '------------------------------------------------------------------------------------------------

    ' Instruments list update
    '------------------------------------------------------------------------------------------------ 
    Private Sub UpdateGpsInstruments()
        ' The loop does not stop at the first match. Every row whose id equals the tab text is
        ' copied in turn, so with duplicate ids the last one's values remain and the tree walk
        ' runs once per match.
        Try
            ' Search for the GPS instrument shown by this document
            For Each row As dsInstruments.dtGPSRow In GetTableRows(Astronomy.AngleConverter.GpsTable)
                If GetGpsRowId(row) = GetDockControlTabText(Me) Then
                    ' Copy the stored settings into the controls
                    SetCheckBoxChecked(GetCheckBox01(Me), ConvertStringToBoolean(GetRowField01(row)))
                    SetCheckBoxChecked(GetCheckBox02(Me), ConvertStringToBoolean(GetRowField02(row)))
                    SetControlText(GetTextBox01(Me), GetRowField03(row))
                    SetControlText(GetDescriptionTextBox(Me), GetRowField04(row))
                    SetMaskedTextBoxText(GetDegreesInputBox1(Me), GetRowField05(row))
                    SetMaskedTextBoxText(GetDegreesInputBox2(Me), GetRowField06(row))
                    SetControlText(GetHeadingTextBox(Me), GetRowField07(row))
                    SetControlText(GetTextBox02(Me), GetRowField08(row))
                    SetControlText(GetTextBox03(Me), GetRowField09(row))
                    SetDateTimePickerValue(GetDateTimePicker2(Me), ConvertToDate(GetRowField10(row)))
                    SetDateTimePickerValue(GetDateTimePicker1(Me), ConvertToDate(GetRowField11(row)))
                    ' Numeric up-down values are parsed from row text through ParseDecimalText,
                    ' while GetUdMagVar and check boxes 03, 04 and 06 to 09 take the row values as
                    ' stored.
                    SetNumericUpDownValue(GetUdUtcOffset(Me), ParseDecimalText(GetRowField12(row)))
                    SetUpDownValue(GetUdMagVar(Me), GetRowField13(row))
                    SetLabelText(GetLblEw(Me), GetRowField14(row))
                    SetNumericUpDownValue(GetTbPdop(Me), ParseDecimalText(GetRowField15(row)))
                    SetNumericUpDownValue(GetTbHdop(Me), ParseDecimalText(GetRowField16(row)))
                    SetNumericUpDownValue(GetTbVdop(Me), ParseDecimalText(GetRowField17(row)))
                    SetNumericUpDownValue(GetTbHeight(Me), ParseDecimalText(GetRowField18(row)))
                    SetControlText(GetTbSats(Me), GetRowField19(row))
                    SetCheckBoxChecked(GetCheckBox03(Me), GetRowField20(row))
                    SetCheckBoxChecked(GetCheckBox04(Me), GetRowField21(row))
                    SetCheckBoxChecked(GetCheckBox05(Me), ConvertStringToBoolean(GetRowField22(row)))
                    AssignRowValue(GetRowField23(row), GetTargetControl01(Me))
                    AssignRowValue(GetRowField24(row), GetTargetControl02(Me))
                    SetControlText(GetTextBox04(Me), GetRowField25(row))
                    SetControlText(GetTextBox05(Me), GetRowField26(row))
                    SetControlText(GetTextBox06(Me), GetRowField27(row))
                    SetControlText(GetTextBox07(Me), GetRowField28(row))
                    SetSelectedItem(GetCmbSelectedPort(Me), GetRowField29(row))
                    ' This interval decides, in ComputeSolarPosition, whether elapsed time comes
                    ' from the timer period (nonzero) or from the wall clock (zero).
                    SetNumericUpDownValue(GetTbInterval(Me), ParseDecimalText(GetRowField30(row)))
                    SetCheckedState(GetOption01(Me), GetRowField31(row))
                    SetCheckedState(GetOption02(Me), GetRowField32(row))
                    SetCheckedState(GetOption03(Me), GetRowField33(row))
                    SetCheckedState(GetOption04(Me), GetRowField34(row))
                    SetCheckedState(GetOption05(Me), GetRowField35(row))
                    SetCheckedState(GetOption06(Me), GetRowField36(row))
                    ' Field 37 may be Nothing, and then the option is cleared instead of passing
                    ' Nothing to the string-to-boolean conversion.
                    If GetRowField37(row) IsNot Nothing Then
                        SetCheckedState(GetOption07(Me), ConvertStringToBoolean(GetRowField37(row)))
                    Else
                        SetCheckedState(GetOption07(Me), False)
                    End If
                    SetCheckedState(GetOption08(Me), GetRowField38(row))
                    SetCheckedState(GetOption09(Me), GetRowField39(row))
                    SetCheckedState(GetOption10(Me), GetRowField40(row))
                    SetCheckedState(GetOption11(Me), GetRowField41(row))
                    SetSelectedItem(GetComboBox01(Me), GetRowField42(row))
                    SetSelectedItem(GetComboBox02(Me), GetRowField43(row))
                    SetSelectedItem(GetComboBox03(Me), ConvertRowValue(GetRowField44(row)))
                    SetSelectedItem(GetComboBox04(Me), GetRowField45(row))
                    SetSelectedItem(GetComboBox05(Me), GetRowField46(row))
                    SetSelectedItem(GetComboBox06(Me), GetRowField47(row))
                    SetSelectedItem(GetComboBox07(Me), GetRowField48(row))
                    SetSelectedItem(GetComboBox08(Me), GetRowField49(row))
                    SetLabelText(GetHiddenFilePathLabel(Me), GetRowField50(row))
                    SetCheckBoxChecked(GetCheckBox06(Me), GetRowField51(row))
                    SetCheckBoxChecked(GetCheckBox07(Me), GetRowField52(row))
                    SetCheckBoxChecked(GetCheckBox08(Me), GetRowField53(row))
                    SetCheckBoxChecked(GetCheckBox09(Me), GetRowField54(row))
                    SetNumericUpDownValue(GetUdPosUpdate(Me), ParseDecimalText(GetRowField55(row)))
                    ' The view is refreshed only after every control has been filled, so it sees
                    ' the complete stored set.
                    RefreshInstrumentView()
                    ' Update the instruments tree of the main form
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedContext())))
                        WalkTreeNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------

    ' Recursive treeview node walk
    '------------------------------------------------------------------------------------------------
    Private Sub WalkTreeNodes(ByVal parentNode As TreeNode)

        ' Children are copied into a new ArrayList first, so ApplyToNode can change the node
        ' collection without breaking the enumeration. Every child is recursed into, matched or
        ' not, so matches at any depth are reached.
        For Each node As TreeNode In New ArrayList(DirectCast(GetTreeNodeChildren(parentNode), ICollection))
            ' A node matches when the text before its first space equals the tab text. For node
            ' text "GPS1 (COM3)" only "GPS1" is compared.
            If SplitText(GetNodeText(node), New Char() {" "c})(0) = GetDockControlTabText(Me) Then
                ApplyToNode(node)
            End If
            WalkTreeNodes(node)
        Next

    End Sub
    '------------------------------------------------------------------------------------------------

    ' New GPS position (dead reckoning, values in minutes of arc)
    '------------------------------------------------------------------------------------------------
    Private Function ComputeSolarPosition(ByVal latitudeMinutes As Decimal, ByVal longitudeMinutes As Decimal, ByVal course As Decimal, ByVal speed As Decimal) As Astronomy.AngleConverter.ConversionResult
        ' Latitude and longitude arrive in minutes of arc and course in degrees. Speed is in
        ' minutes of arc per hour, since distance divided by 60 is added to degrees. The result
        ' holds the new latitude in Minimum and the new longitude in Maximum, both in minutes.
        Dim result As Astronomy.AngleConverter.ConversionResult
        Dim wrapOffset As Long
        Dim latDegrees As Double
        Dim latMinutes As Double
        Dim totalMinutes As Double
        Dim latFraction As Double
        Dim latitude As Double
        Dim lonDegrees As Double
        Dim lonMinutes As Double
        Dim lonFraction As Double
        Dim longitude As Double
        Dim courseDegrees As Double
        Dim courseAngle As Double
        Dim newLongitude As Double
        Dim distance As Double
        Dim elapsedSeconds As Double
        Dim radToDeg As Double
        Dim newLatitude As Double
        Dim newLatTerm As Double
        Dim latTerm As Double
        Dim wholeDegrees As Double
        Dim minutesPart As Double
        Dim southCourseText As String
        Dim northCourseText As String

        ' An ArithmeticException, such as CDec meeting an infinite or NaN result, skips the rest
        ' of this block. The parameters then keep their input or partly updated values, and the
        ' pole and range checks below still run on them.
        Try
            ' Latitude in degrees
            '----------------------------------------------------------------------------------------
            latDegrees = CDbl(Math.Truncate(latitudeMinutes / 60 / 1))
            ' Truncate and Mod keep the input's sign, so -3030 splits into -50 degrees and -30
            ' minutes, giving latitude -50.5. The correction that follows adds whatever remains
            ' between the rebuilt total and the input.
            latMinutes = CDbl((latitudeMinutes / 1) Mod 60)
            totalMinutes = (latDegrees * 60 + latMinutes) * 1
            latMinutes += (CDbl(latitudeMinutes) - totalMinutes) / 1
            latFraction = latMinutes / 60
            latitude = latDegrees + latFraction
            '----------------------------------------------------------------------------------------

            ' Longitude in degrees
            '----------------------------------------------------------------------------------------
            lonDegrees = CDbl(Math.Truncate(longitudeMinutes / 60 / 1))
            ' The longitude is split the same way: 7215 minutes gives 120 degrees and 15 minutes,
            ' so longitude 120.25.
            lonMinutes = CDbl((longitudeMinutes / 1) Mod 60)
            totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
            lonMinutes += (CDbl(longitudeMinutes) - totalMinutes) / 1
            lonFraction = lonMinutes / 60
            longitude = lonDegrees + lonFraction
            '----------------------------------------------------------------------------------------

            ' Elapsed time and distance run
            '----------------------------------------------------------------------------------------
            If GetNumericUpDownValue(GetTbInterval(Me)) <> 0 Then
                ' With a nonzero interval every step counts as one timer period,
                ' PositionUpdateTimerInterval converted from milliseconds to seconds. Otherwise
                ' the real time since the previous call is used.
                elapsedSeconds = PositionUpdateTimerInterval / 1000
            Else
                elapsedSeconds = (Now - _lastUpdateTime).TotalSeconds
            End If
            ' The time stamp is reset on every call, whichever source was used, so later
            ' wall-clock timing measures from this step.
            _lastUpdateTime = Now
            ' Speed per hour is scaled to per second: speed 12 over 10 seconds gives 12 / 3600 *
            ' 10 = 0.0333 minutes of arc.
            distance = CDbl(speed / 3600) * elapsedSeconds
            courseAngle = CDbl(course)
            courseDegrees = courseAngle
            '----------------------------------------------------------------------------------------

            If courseDegrees = 90 OrElse courseDegrees = 270 Then
                ' East or west: the latitude does not change
                latitudeMinutes = CDec((latDegrees * 60 + latMinutes) * 1)
                ' Due east or west the rhumb-line formula below would pair a huge tangent with a
                ' logarithm near zero, so departure divided by the cosine of latitude is used
                ' instead. With course 90 the sine is 1 and the longitude value falls; at latitude
                ' 0 a distance of 6 lowers it by 0.1 degree.
                radToDeg = 57.29577951
                latitude /= radToDeg
                courseAngle /= radToDeg
                newLongitude = longitude - distance * Math.Sin(courseAngle) / (60 * Math.Cos(latitude))
                ' Rebuilding minutes from whole degrees and fraction keeps both parts' sign: -0.1
                ' degree gives 0 and -6, so -6 minutes.
                wholeDegrees = Math.Truncate(newLongitude)
                minutesPart = (newLongitude - wholeDegrees) * 60
                longitudeMinutes = CDec((wholeDegrees * 60 + minutesPart) * 1)
            Else
                ' Rhumb line
                radToDeg = 57.29577951
                courseAngle /= radToDeg
                ' The latitude moves by the northward part of the distance, turned into degrees:
                ' course 0 and distance 30 add 0.5 degree.
                newLatitude = distance * Math.Cos(courseAngle) / 60 + latitude
                ' tan(45 degrees + latitude/2) is the Mercator term. The longitude change is the
                ' log of the ratio of the new and old terms, times the course tangent, scaled to
                ' degrees by radToDeg.
                newLatTerm = 45 + newLatitude / 2
                newLatTerm /= radToDeg
                wholeDegrees = Math.Truncate(newLatitude)
                minutesPart = (newLatitude - wholeDegrees) * 60
                latitudeMinutes = CDec((wholeDegrees * 60 + minutesPart) * 1)
                latTerm = 45 + latitude / 2
                latTerm /= radToDeg
                newLongitude = longitude - radToDeg * Math.Tan(courseAngle) * Math.Log(Math.Tan(newLatTerm) / Math.Tan(latTerm))
                courseAngle *= radToDeg
                ' The tangent of 180 or 360 degrees in radians is only near zero in floating
                ' point, so the original longitude is kept rather than a tiny drift. Course 0 has
                ' a tangent of exactly zero and needs no such case.
                If courseDegrees = 180 OrElse courseDegrees = 360 Then
                    ' North or south: the longitude does not change
                    longitudeMinutes = CDec((lonDegrees * 60 + lonMinutes) * 1)
                Else
                    wholeDegrees = Math.Truncate(newLongitude)
                    minutesPart = (newLongitude - wholeDegrees) * 60
                    longitudeMinutes = CDec((wholeDegrees * 60 + minutesPart) * 1)
                End If
            End If
        Catch ex As ArithmeticException
        End Try

        ' Crossing the south pole: turn the course around
        '----------------------------------------------------------------------------------------
        If latitudeMinutes < -5400 Then
            ' Past -5400 minutes (-90 degrees) the heading is reversed: 0 and 180 swap, values of
            ' 180 and up lose 180 and the rest gain 180, so 30 becomes 210 and 200 becomes 20. The
            ' heading is compared as text, so only the exact strings "0" and "180" hit the first
            ' two cases.
            southCourseText = GetTextBoxText(GetHeadingTextBox(Me))
            If southCourseText = CStr(0) Then
                SetControlText(GetHeadingTextBox(Me), CStr(180))
            ElseIf southCourseText = CStr(180) Then
                SetControlText(GetHeadingTextBox(Me), CStr(0))
            ElseIf CDbl(southCourseText) >= 180 Then
                SetControlText(GetHeadingTextBox(Me), CStr(CDbl(GetTextBoxText(GetHeadingTextBox(Me))) - 180))
            Else
                SetControlText(GetHeadingTextBox(Me), CStr(CDbl(GetTextBoxText(GetHeadingTextBox(Me))) + 180))
            End If
            SetMaskedTextBoxText(GetDegreesInputBox1(Me), StringTable.Strings2.GetString(7864))
            ' Holding the latitude one minute short of the pole keeps the next step starting on
            ' the near side.
            latitudeMinutes = -5399
        End If
        '----------------------------------------------------------------------------------------

        ' Crossing the north pole: turn the course around
        '----------------------------------------------------------------------------------------
        If latitudeMinutes > 5400 Then
            ' The north check mirrors the south one, with the limit at +5400 minutes and the clamp
            ' at 5399.
            northCourseText = GetTextBoxText(GetHeadingTextBox(Me))
            If northCourseText = CStr(0) Then
                SetControlText(GetHeadingTextBox(Me), CStr(180))
            ElseIf northCourseText = CStr(180) Then
                SetControlText(GetHeadingTextBox(Me), CStr(0))
            ElseIf CDbl(northCourseText) >= 180 Then
                SetControlText(GetHeadingTextBox(Me), CStr(CDbl(GetTextBoxText(GetHeadingTextBox(Me))) - 180))
            Else
                SetControlText(GetHeadingTextBox(Me), CStr(CDbl(GetTextBoxText(GetHeadingTextBox(Me))) + 180))
            End If
            SetMaskedTextBoxText(GetDegreesInputBox1(Me), StringTable.Strings2.GetString(7896))
            latitudeMinutes = 5399
        End If
        '----------------------------------------------------------------------------------------

        ' Keep the longitude within -180 / +180 degrees
        '----------------------------------------------------------------------------------------
        If longitudeMinutes < -10800 Then
            ' Past -180 degrees one full turn of 21600 minutes (offset plus 10800) is added, so
            ' -10830 becomes 10770. Only one turn is applied per call.
            wrapOffset = 10800
            longitudeMinutes = longitudeMinutes + wrapOffset + 10800
        End If
        ' Above +180 degrees the same turn is subtracted, so 10830 becomes -10770. Exactly ±10800
        ' is left unchanged.
        If longitudeMinutes > 10800 Then
            wrapOffset = 10800
            longitudeMinutes = longitudeMinutes - wrapOffset - 10800
        End If
        '----------------------------------------------------------------------------------------

        result.Minimum = latitudeMinutes
        ' Callers read the position from these two fields: latitude in Minimum and longitude in
        ' Maximum.
        result.Maximum = longitudeMinutes
        Return result
    End Function
    '------------------------------------------------------------------------------------------------

End Class
