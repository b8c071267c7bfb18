' Moves a simulated search-and-rescue aircraft along its course on each timer tick and broadcasts
' the new position as an AIS message 9 sentence. The tick reads course, speed and position from
' the form, and TargetPosition dead-reckons the next position over the elapsed time, handling pole
' and date-line crossings. The tick writes that position back to the form before re-reading it, so
' the message carries the advanced position. It then picks a destination channel, which is kept in
' the Destination field between ticks, fills and range-limits the report fields, encodes the
' payload, wraps it in a sentence and hands it to SendSentence.
Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument


    ''' <summary>
    ''' Speed and Course are refreshed from their text boxes at the start of every tick, so an edit,
    ''' or a course reversal made by TargetPosition, takes effect on the next tick.
    ''' </summary>
    Public Speed As Single
    Public Course As Single
    ''' <summary>
    ''' Kept between ticks so the alternating-channel branch can flip it. It starts as Nothing, so
    ''' the first alternating tick takes the Else branch.
    ''' </summary>
    Private Destination As String
    ''' <summary>
    ''' Set on every TargetPosition call and read only in its zero-interval branch.
    ''' </summary>
    Private LastUpdateTime As DateTime

    Private Sub PositionUpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PositionUpdateTimer.Tick

        Dim lon As Decimal
        Dim lat As Decimal
        Dim theMessage As clsBinaryAISMessage.SarPositionReport
        Dim position As Astronomy.AngleConverter.ConversionResult
        Dim msgStr As String
        Dim sentencePrefix As String
        Dim sentence As String

        ' Val returns 0 for empty text and stops at the first character it cannot read, so a bad
        ' course or speed becomes 0 rather than raising an error.
        Course = CSng(Val(Replace(CourseTextBox.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
        Speed = CSng(Val(Replace(SpeedTextBox.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
        lat = Astronomy.AngleConverter.ParseLatitude(LatitudeMaskedTextBox.Text)
        lon = Astronomy.AngleConverter.ParseLongitude(LongitudeMaskedTextBox.Text)

        ' Only whether nudInterval is zero matters to TargetPosition. The result holds latitude in
        ' Minimum and longitude in Maximum, both in minutes of arc.
        position = TargetPosition(lat, lon, CDec(Course), CDec(Speed), nudInterval.Value)
        LatitudeMaskedTextBox.Text = Astronomy.AngleConverter.FormatLatitude(position.Minimum)
        LongitudeMaskedTextBox.Text = Astronomy.AngleConverter.FormatLongitude(position.Maximum)

        Try
            ' While the general settings choose alternating channels, the destination alternates
            ' between the two on each tick.
            If CBool(GeneralSettingsRow.ChannelAlternate) Then
                If Destination = StringTable.Strings2.GetString(124) Then
                    Destination = StringTable.Strings2.GetString(7402)
                Else
                    Destination = StringTable.Strings2.GetString(124)
                End If
            ElseIf CBool(GeneralSettingsRow.ChannelB) Then
                Destination = StringTable.Strings2.GetString(7402)
            Else
                Destination = StringTable.Strings2.GetString(124)
            End If
        Catch ex As Exception
            ' A channel setting that cannot be converted to Boolean resets the destination instead
            ' of stopping the tick.
            Destination = StringTable.Strings2.GetString(124)
        End Try

        theMessage = New clsBinaryAISMessage.SarPositionReport

        With theMessage
            .msgid = 9                                          'Message ID: UInt 6
            .repeat = 0                                         'Repeat Indicator - How many times a message has been repeated 
            .userid = CUInt(Val(MmsiTextBox.Text))              'MMSI: UInt 30

            'altitude 12 ( 4095 m if not available )
            If CInt(AltitudeTextBox.Text) = 4095 OrElse CInt(AltitudeTextBox.Text) < 0 Then
                ' Negative values and exactly 4095 report "not available". Anything above 4095 is
                ' clamped to 4094, so 5000 becomes 4094. CInt throws on non-numeric text, and this
                ' method does not catch it.
                .altitude = 4095
            ElseIf CInt(AltitudeTextBox.Text) <= 4095 Then
                .altitude = CUShort(AltitudeTextBox.Text)
            Else
                .altitude = 4094
            End If

            'Speed over ground (0-1022), 1023 if unavailable
            If Val(SpeedTextBox.Text) < 0 Then
                ' Speed follows the same scheme as altitude: a negative value gives 1023, 1023
                ' stays 1023, and a value over 1023, such as 1500, becomes 1022.
                .sog = 1023
            ElseIf CInt(SpeedTextBox.Text) = 1023 Then
                .sog = 1023
            ElseIf CInt(SpeedTextBox.Text) <= 1023 Then
                .sog = CUShort(SpeedTextBox.Text)
            Else
                .sog = 1022
            End If

            .pos_acc = CByte(Val(PositionAccuracyComboBox.Text))        '1 = DGPS, 0 = GNSS fix.

            lat = Astronomy.AngleConverter.ParseLatitude(LatitudeMaskedTextBox.Text)
            lon = Astronomy.AngleConverter.ParseLongitude(LongitudeMaskedTextBox.Text)
            ' The parser yields minutes, so multiplying by 10000 gives units of 1/10000 minute.
            ' For example, 3030.5 minutes encodes as 30305000.
            .longitude = CInt(lon * 10000)
            .latitude = CInt(lat * 10000)
            ' Tenths of a degree, so a course of 123.4 encodes as 1234.
            .cog = CShort(CDbl(CourseTextBox.Text) * 10)           'Course over ground in tenths of degree
            .utc_sec = CType(System.DateTime.UtcNow.Second, Byte)     'UTC Second 
            .altitudesensor = CByte(Val(AltitudeSensorComboBox.Text))
            .spare1 = 0
            .dte = CByte(IIf(DteCheckBox.Checked, 1, 0))
            .spare2 = 0
            .assignedmode = CByte(IIf(AssignedModeFlagCheckBox.Checked, 1, 0))
            .raim = CByte(IIf(RaimCheckBox.Checked, 1, 0))
            .commstateflag = 1
            .commstate = 393222              'Communication State

        End With

        ' Encoding happens only after every field is set, because the encoder reads the finished
        ' report.
        msgStr = New clsBinaryAISMessage().Encode_Binary_Message(theMessage)

        ' The prefix depends on whether the target is sent as own ship or as another station.
        If OwnShipCheckBox.Checked Then
            sentencePrefix = StringTable.Strings2.GetString(7762)
        Else
            sentencePrefix = StringTable.Strings2.GetString(7778)
        End If

        ' The sentence is the prefix, a fixed tag, a separator, the destination channel, a
        ' separator, the encoded payload and a trailer, in that order.
        Dim sb As New System.Text.StringBuilder()
        sb.Append(sentencePrefix)
        sb.Append(StringTable.Strings2.GetString(7794))
        sb.Append(StringTable.Strings2.GetString(7012))
        sb.Append(Destination)
        sb.Append(StringTable.Strings2.GetString(7012))
        sb.Append(msgStr)
        sb.Append(StringTable.Strings2.GetString(7808))
        sentence = sb.ToString()

        SendSentence(Me.TabText, NameTextBox.Text, Channel, sentence, LogCheckBox.Checked)

    End Sub

    ''' <summary>
    ''' Takes latitude and longitude in minutes of arc, course in degrees and speed in knots. It
    ''' returns the position reached after one tick of travel along a rhumb line.
    ''' </summary>
    Private Function TargetPosition(ByVal latitudeMinutes As Decimal, ByVal longitudeMinutes As Decimal, ByVal courseDegrees As Decimal, ByVal speedKnots As Decimal, ByVal interval As Decimal) As Astronomy.AngleConverter.ConversionResult

        Dim result As Astronomy.AngleConverter.ConversionResult
        Dim wrapOffset As Long
        Dim latDegrees As Double
        Dim latMinutes As Double
        Dim totalMinutes As Double
        Dim latFraction As Double
        Dim latitude As Double
        Dim lonFraction As Double
        Dim longitude As Double
        Dim heading As Double
        Dim courseRadians As Double
        Dim newLongitude As Double
        Dim lonDegrees As Double
        Dim lonMinutes As Double
        Dim distance As Double
        Dim elapsedSeconds As Double
        Dim radToDeg As Double
        Dim newLatitude As Double
        Dim newLatTangent As Double
        Dim oldLatTangent As Double
        Dim wholeDegrees As Double
        Dim minutes As Double
        Dim southCourseText As String
        Dim northCourseText As String

        ' An ArithmeticException is swallowed, leaving the minutes at whatever was last assigned,
        ' which can be the unchanged input.
        Try
            ' The input is split into whole degrees and remaining minutes, and the Double rounding
            ' remainder is added back. For example, 3030 minutes gives 50 degrees plus 30 minutes,
            ' so latitude becomes 50.5 degrees.
            latDegrees = CDbl(Fix(latitudeMinutes / 60 / 1))
            latMinutes = CDbl((latitudeMinutes / 1) Mod 60)
            totalMinutes = (latDegrees * 60 + latMinutes) * 1
            latMinutes += (CDbl(latitudeMinutes) - totalMinutes) / 1
            latFraction = latMinutes / 60
            latitude = latDegrees + latFraction

            lonDegrees = CDbl(Fix(longitudeMinutes / 60 / 1))
            lonMinutes = CDbl((longitudeMinutes / 1) Mod 60)
            totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
            lonMinutes += (CDbl(longitudeMinutes) - totalMinutes) / 1
            lonFraction = lonMinutes / 60
            longitude = lonDegrees + lonFraction

            ' A nonzero interval uses the timer period in seconds. A zero interval ends up using
            ' one second.
            If interval <> 0 Then
                elapsedSeconds = PositionUpdateTimerInterval / 1000
            Else
                elapsedSeconds = DateDiff(DateInterval.Second, LastUpdateTime, Now)
                elapsedSeconds = 1
            End If
            LastUpdateTime = Now

            ' Knots divided by 3600 gives nautical miles per second. For example, 360 knots over
            ' 10 seconds gives 1 nautical mile, which is also one minute of latitude.
            distance = CDbl(speedKnots / 3600) * elapsedSeconds
            courseRadians = CDbl(courseDegrees)
            heading = courseRadians

            ' On a due east or west course, only longitude changes, scaled by 1/cos(latitude). At
            ' 60 degrees latitude, 1 nautical mile on course 90 lowers longitude by 1/(60·0.5) ≈
            ' 0.0333 degrees, or 2 minutes.
            If heading = 90 OrElse heading = 270 Then
                latitudeMinutes = CDec((latDegrees * 60 + latMinutes) * 1)
                radToDeg = 57.29577951
                latitude /= radToDeg
                courseRadians /= radToDeg
                newLongitude = longitude - distance * Math.Sin(courseRadians) / (60 * Math.Cos(latitude))
                wholeDegrees = Fix(newLongitude)
                minutes = (newLongitude - wholeDegrees) * 60
                longitudeMinutes = CDec((wholeDegrees * 60 + minutes) * 1)
            Else
                radToDeg = 57.29577951
                courseRadians /= radToDeg
                ' Latitude changes by distance·cos(course)/60 degrees. Longitude then uses the
                ' Mercator ratio ln(tan(45+φ2/2)/tan(45+φ1/2)) times tan(course), with the
                ' half-angles converted to radians.
                newLatitude = distance * Math.Cos(courseRadians) / 60 + latitude
                newLatTangent = 45 + newLatitude / 2
                newLatTangent /= radToDeg
                wholeDegrees = Fix(newLatitude)
                minutes = (newLatitude - wholeDegrees) * 60
                latitudeMinutes = CDec((wholeDegrees * 60 + minutes) * 1)
                oldLatTangent = 45 + latitude / 2
                oldLatTangent /= radToDeg
                newLongitude = longitude - radToDeg * Math.Tan(courseRadians) * Math.Log(Math.Tan(newLatTangent) / Math.Tan(oldLatTangent))
                courseRadians *= radToDeg
                ' On a due north or south course, tan(course) contributes nothing, so the original
                ' longitude minutes are kept exactly.
                If heading = 180 OrElse heading = 360 Then
                    longitudeMinutes = CDec((lonDegrees * 60 + lonMinutes) * 1)
                Else
                    wholeDegrees = Fix(newLongitude)
                    minutes = (newLongitude - wholeDegrees) * 60
                    longitudeMinutes = CDec((wholeDegrees * 60 + minutes) * 1)
                End If
            End If
        Catch ex As ArithmeticException
        End Try

        ' Below −5400 minutes, which is past the south pole, the course is reversed by 180 degrees
        ' (200 becomes 20, 90 becomes 270) and latitude is held at −5399, just inside the limit.
        If latitudeMinutes < -5400 Then
            southCourseText = CourseTextBox.Text
            If southCourseText = CStr(0) Then
                CourseTextBox.Text = CStr(180)
            ElseIf southCourseText = CStr(180) Then
                CourseTextBox.Text = CStr(0)
            ElseIf CDbl(southCourseText) >= 180 Then
                CourseTextBox.Text = CStr(CDbl(CourseTextBox.Text) - 180)
            Else
                CourseTextBox.Text = CStr(CDbl(CourseTextBox.Text) + 180)
            End If
            LatitudeMaskedTextBox.Text = StringTable.Strings2.GetString(7864)
            latitudeMinutes = -5399
        End If

        ' The same reversal applies past the north pole, with latitude held at 5399.
        If latitudeMinutes > 5400 Then
            northCourseText = CourseTextBox.Text
            If northCourseText = CStr(0) Then
                CourseTextBox.Text = CStr(180)
            ElseIf northCourseText = CStr(180) Then
                CourseTextBox.Text = CStr(0)
            ElseIf CDbl(northCourseText) >= 180 Then
                CourseTextBox.Text = CStr(CDbl(CourseTextBox.Text) - 180)
            Else
                CourseTextBox.Text = CStr(CDbl(CourseTextBox.Text) + 180)
            End If
            LatitudeMaskedTextBox.Text = StringTable.Strings2.GetString(7896)
            latitudeMinutes = 5399
        End If

        ' Longitude wraps across the ±180 degree line by 21600 minutes. For example, −10860
        ' becomes 10740, and 10860 below becomes −10740.
        If longitudeMinutes < -10800 Then
            wrapOffset = 10800
            longitudeMinutes = longitudeMinutes + wrapOffset + 10800
        End If

        If longitudeMinutes > 10800 Then
            wrapOffset = 10800
            longitudeMinutes = longitudeMinutes - wrapOffset - 10800
        End If

        result.Minimum = latitudeMinutes
        result.Maximum = longitudeMinutes
        Return result

    End Function

    ''' <summary>
    ''' Routes the start button's click to UpdatePosition.
    ''' </summary>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        UpdatePosition()
    End Sub

End Class
