' Advances a simulated position on each BaseUpdateTimer tick and refreshes this tab's navigation
' fields. A tick may first add a rudder offset to the course, then moves the displayed clock, and
' may copy position, course, speed and altitude from a matching document tab. Start position,
' course and speed then go into ComputeSolarPosition, whose result becomes the next position. In
' route modes the handler walks consecutive records of _gpsLines, moves to the next record once
' the waypoint is nearer than one tick's travel, and shows distance, bearing, cross-track and VMG.
' The static values and _lineIndex carry state from one tick to the next.
Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub ParseNmeaData(ByVal e As Object, ByVal o As System.EventArgs) Handles BaseUpdateTimer.Tick
        ' Static values persist between ticks. posCounter adds up the update interval and moves
        ' the clock by its whole seconds, keeping the remainder. With 0.4 per tick it goes 0.4,
        ' 0.8, 1.2, then adds a second and keeps 0.2; with 5 per tick it adds 5 seconds.
        Static posCounter As Double = 0
        ' Because it is Static, the last rudder value is kept and applied again on ticks where
        ' IsOpen is false.
        Static rudderValue As Decimal = 0

        Dim crossTrack As Double
        Dim startLat, startLon As Decimal
        Dim position As Astronomy.AngleConverter.ConversionResult
        Dim currentPos, waypointPos, projectedPos, previousWaypoint As CourseAndDistance.DecPos
        Dim coordText As String
        Dim distance, bearing As Decimal
        Dim newCourse As Decimal
        Dim secondsToAdd As Integer
        ' Used as the loop variable below, so after Exit For it still refers to the matching
        ' control.
        Dim dockControl As DockControl
        Dim sourceDock As DockControl
        Dim toWaypoint, fromProjected, toNext As CourseAndDistance
        Dim reversedLines As ArrayList
        Dim vmg As Double

        ' The rudder is added to the typed course each tick, wrapped once into range. For example,
        ' 350 plus 15 gives 365, stored as 5, and 5 minus 10 gives -5, stored as 355. Exactly 360
        ' is left as it is.
        If Not rbAutoCourse.Checked Then
            If IsOpen Then
                rudderValue = My.Forms.MainForm.RudderUpDown.Value
                RudderTextBox.Text = CStr(rudderValue)
            End If
            ' An empty course box gets a string-table default first, so CDec has text to convert.
            If txtCourse.Text = "" Then
                txtCourse.Text = StringTable.Strings2.GetString(7006)
            End If
            newCourse = CDec(txtCourse.Text) + rudderValue
            If newCourse > 360 Then
                newCourse -= 360
            End If
            If newCourse < 0 Then
                newCourse += 360
            End If
            ' Main form's course control is written only when the rudder actually changed the
            ' course.
            If IsOpen And rudderValue <> 0 Then
                My.Forms.MainForm.CourseUpDown.Value = newCourse
            End If
            txtCourse.Text = CStr(newCourse)
        End If

        ' With real UTC both pickers show the system time and are locked. Otherwise only
        ' DateTimePicker1 advances, by whole seconds, and both stay editable.
        If CBool(AppSettings.RealUtc) Then
            DateTimePicker1.Value = Date.UtcNow
            DateTimePicker2.Value = DateTimePicker1.Value
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False
        Else
            secondsToAdd = 0
            posCounter += CDbl(udPosUpdate.Value)
            If posCounter >= 1 Then
                secondsToAdd = CInt(Int(posCounter))
                posCounter -= secondsToAdd
            End If
            DateTimePicker1.Value = DateAdd(StringTable.Strings2.GetString(21188), secondsToAdd, DateTimePicker1.Value)
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True
        End If

        ' The flag ends up true only if a document tab's TabText starts with the string-table
        ' prefix. Each non-matching document tab resets it to false. If there are no document
        ' tabs, it keeps the previous tick's value.
        If rbFollowDock.Checked Then
            dockControl = Nothing
            For Each dockControl In My.Forms.MainForm.SandDockManager1.GetDockControls()
                If dockControl.DockSituation = DockSituation.Document Then
                    If Mid(dockControl.TabText, 1, 4) = StringTable.Strings2.GetString(33576) Then
                        Astronomy.AngleConverter.Reconnecting = True
                        Exit For
                    End If
                    Astronomy.AngleConverter.Reconnecting = False
                End If
            Next
            If Astronomy.AngleConverter.Reconnecting Then
                sourceDock = dockControl
                ' The five values are read by control name from a child of the matched tab. They
                ' overwrite the typed position, course, speed and altitude before the move is
                ' computed.
                DegreesInputBox1.Text = sourceDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1674)).Text
                DegreesInputBox2.Text = sourceDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1638)).Text
                txtCourse.Text = sourceDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8362)).Text
                txtSpeed.Text = sourceDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8382)).Text
                txtAltitude.Text = sourceDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(20978)).Text
                sourceDock = Nothing
            End If
        End If

        txtAltitude.Text = Replace(txtAltitude.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
        ' Speed is kept in nautical units. Outside nautical mode the typed value is divided by
        ' 1.852, the kilometres in a nautical mile, so 18.52 becomes 10.
        If CBool(AppSettings.NauticalMiles) Then
            Speed = Val(Replace(txtSpeed.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
        Else
            Speed = Val(Replace(txtSpeed.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))) / 1.852
        End If
        Course = Val(txtCourse.Text)
        startLat = ParseExternalDecimal(DegreesInputBox1.Text)
        startLon = ReadExternalDecimal(DegreesInputBox2.Text)
        ' Longitude is negated going in, and the result's Maximum is negated again wherever it is
        ' used. Minimum and Maximum serve as the next latitude and longitude.
        position = ComputeSolarPosition(startLat, startLon * -1, CDec(Course), CDec(Speed))

        If Not rbManual.Checked And Not rbFollowDock.Checked Then
            currentPos.DecLat = ParseExternalDecimal(DegreesInputBox1.Text)
            currentPos.DecLon = ReadExternalDecimal(DegreesInputBox2.Text)
            ' The previous waypoint is the record before _lineIndex. At index 0 it wraps to the
            ' last record, so a looped route's first leg starts from the end point.
            If _lineIndex = 0 Then
                _currentRoute = ParseRecord(CStr(_gpsLines(_gpsLines.Count - 1)))
            Else
                _currentRoute = ParseRecord(CStr(_gpsLines(_lineIndex - 1)))
            End If
            ' A string-table suffix is appended before fixed-position slicing. The first two
            ' characters (three for longitude) are split off from the next eight, and the
            ' hemisphere field is added last.
            _currentRoute.Text16 = _currentRoute.Text16 & StringTable.Strings2.GetString(33836)
            coordText = Mid(_currentRoute.Text16, 1, 2) & StringTable.Strings2.GetString(33850)
            coordText = coordText & Mid(_currentRoute.Text16, 3, 8) & StringTable.Strings2.GetString(33858)
            coordText = coordText & _currentRoute.Text17
            previousWaypoint.DecLat = ParseExternalDecimal(coordText)
            _currentRoute.Text18 = _currentRoute.Text18 & StringTable.Strings2.GetString(33836)
            coordText = Mid(_currentRoute.Text18, 1, 3) & StringTable.Strings2.GetString(33850)
            coordText = coordText & Mid(_currentRoute.Text18, 4, 8) & StringTable.Strings2.GetString(33858)
            coordText = coordText & _currentRoute.Text19
            previousWaypoint.DecLon = ReadExternalDecimal(coordText)

            _currentRoute = ParseRecord(CStr(_gpsLines(_lineIndex)))
            _currentRoute.Text16 = _currentRoute.Text16 & StringTable.Strings2.GetString(33836)
            coordText = Mid(_currentRoute.Text16, 1, 2) & StringTable.Strings2.GetString(33850)
            coordText = coordText & Mid(_currentRoute.Text16, 3, 8) & StringTable.Strings2.GetString(33858)
            coordText = coordText & _currentRoute.Text17
            waypointPos.DecLat = ParseExternalDecimal(coordText)
            _currentRoute.Text18 = _currentRoute.Text18 & StringTable.Strings2.GetString(33836)
            coordText = Mid(_currentRoute.Text18, 1, 3) & StringTable.Strings2.GetString(33850)
            coordText = coordText & Mid(_currentRoute.Text18, 4, 8) & StringTable.Strings2.GetString(33858)
            coordText = coordText & _currentRoute.Text19
            waypointPos.DecLon = ReadExternalDecimal(coordText)

            ' toWaypoint is the remaining leg. fromProjected is how far this tick will move.
            toWaypoint = New CourseAndDistance(currentPos, waypointPos)
            distance = toWaypoint.Distance
            bearing = toWaypoint.Course
            coordText = FormatExternalDecimal(position.Minimum)
            projectedPos.DecLat = ParseExternalDecimal(coordText)
            coordText = WrapExternalDecimal(position.Maximum * -1)
            projectedPos.DecLon = ReadExternalDecimal(coordText)
            fromProjected = New CourseAndDistance(currentPos, projectedPos)

            ' Arrival test: if the waypoint is closer than one tick's travel, the position snaps
            ' onto it rather than passing it, and _lineIndex moves on.
            If distance < fromProjected.Distance Then
                position.Minimum = waypointPos.DecLat
                position.Maximum = waypointPos.DecLon * -1
                _lineIndex += 1
                ' With more records, the next leg is measured from the snapped position.
                ' txtBearing briefly shows the finished leg and txtNextBearing the new one, but
                ' txtBearing is overwritten below with the new bearing.
                If _gpsLines.Count > _lineIndex Then
                    _currentRoute = ParseRecord(CStr(_gpsLines(_lineIndex)))
                    _currentRoute.Text16 = _currentRoute.Text16 & StringTable.Strings2.GetString(33836)
                    coordText = Mid(_currentRoute.Text16, 1, 2) & StringTable.Strings2.GetString(33850)
                    coordText = coordText & Mid(_currentRoute.Text16, 3, 8) & StringTable.Strings2.GetString(33858)
                    coordText = coordText & _currentRoute.Text17
                    waypointPos.DecLat = ParseExternalDecimal(coordText)
                    _currentRoute.Text18 = _currentRoute.Text18 & StringTable.Strings2.GetString(33836)
                    coordText = Mid(_currentRoute.Text18, 1, 3) & StringTable.Strings2.GetString(33850)
                    coordText = coordText & Mid(_currentRoute.Text18, 4, 8) & StringTable.Strings2.GetString(33858)
                    coordText = coordText & _currentRoute.Text19
                    waypointPos.DecLon = ReadExternalDecimal(coordText)
                    DegreesInputBox1.Text = FormatExternalDecimal(position.Minimum)
                    DegreesInputBox2.Text = WrapExternalDecimal(position.Maximum * -1)
                    currentPos.DecLat = ParseExternalDecimal(DegreesInputBox1.Text)
                    currentPos.DecLon = ReadExternalDecimal(DegreesInputBox2.Text)
                    toNext = New CourseAndDistance(currentPos, waypointPos)
                    distance = toNext.Distance
                    bearing = toNext.Course
                    txtBearing.Text = Format(toWaypoint.Course, StringTable.Strings2.GetString(13478))
                    txtNextBearing.Text = Format(toNext.Course, StringTable.Strings2.GetString(13478))
                Else
                    ' At the end of the route, looping restarts at record 0. Next tick's previous
                    ' waypoint is then the last record.
                    If chkLoop.Checked Then
                        _lineIndex = 0
                    End If
                    ' Reversing takes precedence when both boxes are checked. After the list is
                    ' reversed, index 1 targets the second point and index 0, the point just
                    ' reached, becomes the previous waypoint.
                    If chkReverse.Checked Then
                        reversedLines = New ArrayList()
                        For i As Integer = _gpsLines.Count - 1 To 0 Step -1
                            reversedLines.Add(_gpsLines(i))
                        Next
                        _gpsLines = reversedLines
                        _lineIndex = 1
                    End If
                    ' With neither option, both timers stop, manual mode is selected and the start
                    ' controls are unlocked. Manual mode skips this branch on any later tick.
                    If Not chkLoop.Checked And Not chkReverse.Checked Then
                        BaseGpsTimer.Stop()
                        BaseUpdateTimer.Stop()
                        MessageBox.Show(StringTable.Strings2.GetString(34136), StringTable.Strings2.GetString(34186) & TabText)
                        rbManual.Checked = True
                        btnStart.Enabled = True
                        btnStop.Enabled = False
                        GroupBox2.Enabled = True
                    End If
                End If
            End If

            txtBearing.Text = Format(bearing, StringTable.Strings2.GetString(13478))

            If rbRoute.Checked Then
                ' Cross-track comes from the leg between the previous and current waypoints. For
                ' example, -12.3 is capped to -9.99, shown as 9.99, and given the negative-side
                ' text.
                crossTrack = ComputeAngularDistance(previousWaypoint, waypointPos, currentPos)
                ' The magnitude is capped at 9.99 on either side. The sign chooses the side text,
                ' and the magnitude is shown without it.
                If crossTrack > 9.99 Then
                    crossTrack = 9.99
                End If
                If crossTrack < -9.99 Then
                    crossTrack = -9.99
                End If
                txtXte.Text = Replace(Format(Math.Abs(crossTrack), StringTable.Strings2.GetString(34216)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
                If crossTrack < 0 Then
                    txtXteSide.Text = StringTable.Strings2.GetString(34228)
                ElseIf crossTrack > 0 Then
                    txtXteSide.Text = StringTable.Strings2.GetString(34248)
                Else
                    txtXteSide.Text = StringTable.Strings2.GetString(34268)
                End If
                ' VMG uses the raw speed, course and bearing text. The speed here has not been
                ' through the unit conversion applied to Speed above.
                vmg = ScaleByCosine(CDbl(txtSpeed.Text), CDbl(txtCourse.Text), CDbl(txtBearing.Text))
                txtVmg.Text = Format(vmg, StringTable.Strings2.GetString(13478))
            End If

            ' The distance is stored in nautical miles. Outside nautical mode it is multiplied by
            ' 1.852 for display, so 10 shows as 18.52.
            If CBool(AppSettings.NauticalMiles) Then
                txtDistance.Text = Replace(Format(distance, StringTable.Strings2.GetString(33866)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            Else
                txtDistance.Text = Replace(Format(CDbl(distance) * 1.852, StringTable.Strings2.GetString(33866)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            End If
            Frame4.Text = StringTable.Strings2.GetString(33892) & _currentRoute.Text15
            ' In auto-course mode the course takes the new bearing, so the next tick steers toward
            ' the current waypoint.
            If rbAutoCourse.Checked Then
                txtCourse.Text = txtBearing.Text
            End If
        End If

        ' Every mode ends by writing the computed or snapped position back. The next tick starts
        ' from it and reads it back through the same parsers.
        DegreesInputBox1.Text = FormatExternalDecimal(position.Minimum)
        DegreesInputBox2.Text = WrapExternalDecimal(position.Maximum * -1)
    End Sub

End Class
