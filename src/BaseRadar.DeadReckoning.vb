' Advances a ship's position by dead reckoning and fills one of two dock-selection combo boxes.
' ComputeHorizontalPosition takes latitude and longitude as signed minutes of arc and moves them
' along a course in degrees at a speed over one timer step. It returns the new pair in the Minimum
' and Maximum fields of a ConversionResult. Crossing a pole reverses the matching course control,
' and longitude wraps at ±10800 minutes. ApplyDockVisibility rebuilds a combo box from the main
' form's document docks.
Imports System.Math

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Shared timestamp of the latest position step, overwritten on every ComputeHorizontalPosition
    ''' call.
    ''' </summary>
    Private _lastUpdateTime As Date

    ''' <summary>
    ''' 5400 minutes is 90° and 10800 is 180°; latitude returns in Minimum and longitude in Maximum.
    ''' If the arithmetic throws, the unchanged inputs still go through the pole and wrap checks
    ''' below.
    ''' </summary>
    Private Function ComputeHorizontalPosition(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal course As Decimal, ByVal speed As Decimal, ByVal isOwnShip As Boolean) As Astronomy.AngleConverter.ConversionResult
        Dim result As Astronomy.AngleConverter.ConversionResult
        Dim offset As Long
        Dim latMinutes As Double, totalMinutes As Double, latFraction As Double, startLat As Double, lonFraction As Double, startLon As Double
        Dim courseDegrees As Double, courseRad As Double, newLon As Double
        Dim lonDegrees, lonMinutes, distance, elapsed, degreesPerRadian, newLat, newLatMerc, startLatMerc As Double
        Dim wholeDegrees As Double, minutes As Double
        Dim courseBelow, courseAbove, ownCourseBelow, ownCourseAbove As Decimal
        Try
            ' Fix truncates toward zero, so a negative input keeps its sign in both parts; -3030
            ' splits into -50 degrees and -30 minutes, giving startLat = -50.5.
            Dim latDegrees As Double = CDbl(Fix(latitude / 60 / 1))
            latMinutes = CDbl((latitude / 1) Mod 60)
            totalMinutes = (latDegrees * 60 + latMinutes) * 1
            latMinutes += (CDbl(latitude) - totalMinutes) / 1
            latFraction = latMinutes / 60
            startLat = latDegrees + latFraction

            lonDegrees = CDbl(Fix(longitude / 60 / 1))
            lonMinutes = CDbl((longitude / 1) Mod 60)
            totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
            lonMinutes += (CDbl(longitude) - totalMinutes) / 1
            lonFraction = lonMinutes / 60
            startLon = lonDegrees + lonFraction

            ' With a timer interval set, a step lasts the timer period converted from milliseconds
            ' to seconds; otherwise elapsed ends at 1 second.
            If tbInterval.Value = 0 Then
                elapsed = DateDiff(DateInterval.Second, _lastUpdateTime, Now)
                elapsed = 1
            Else
                elapsed = PositionUpdateTimerInterval / 1000
            End If
            _lastUpdateTime = Now

            ' Distance is in minutes of arc, since later lines divide it by 60 for degrees; speed
            ' 36 over 10 seconds gives 0.1.
            distance = CDbl(speed / 3600) * elapsed
            courseRad = CDbl(course)
            courseDegrees = courseRad

            ' Due east or west the latitude change is zero, so the Mercator form below cannot be
            ' used; longitude instead moves by departure divided by cos(latitude).
            If courseDegrees = 90 OrElse courseDegrees = 270 Then
                latitude = CDec((latDegrees * 60 + latMinutes) * 1)
                degreesPerRadian = 57.29577951
                startLat /= degreesPerRadian
                courseRad /= degreesPerRadian
                ' Subtracting means an eastward course lowers the longitude value; 60 minutes due
                ' east at latitude 60° gives cos 0.5 and a 2° change.
                newLon = startLon - distance * Sin(courseRad) / (60 * Cos(startLat))
                wholeDegrees = Fix(newLon)
                minutes = (newLon - wholeDegrees) * 60
                longitude = CDec((wholeDegrees * 60 + minutes) * 1)
            Else
                degreesPerRadian = 57.29577951
                courseRad /= degreesPerRadian
                ' Latitude change in degrees is distance times cos(course) over 60; course 0 with
                ' distance 60 adds exactly 1°.
                newLat = distance * Cos(courseRad) / 60 + startLat
                ' Tan(45° + lat/2) drives the Mercator meridional part: the log of the new-to-old
                ' ratio, times tan(course) and degreesPerRadian, gives the longitude change in
                ' degrees.
                newLatMerc = 45 + newLat / 2
                newLatMerc /= degreesPerRadian
                wholeDegrees = Fix(newLat)
                minutes = (newLat - wholeDegrees) * 60
                latitude = CDec((wholeDegrees * 60 + minutes) * 1)
                startLatMerc = 45 + startLat / 2
                startLatMerc /= degreesPerRadian
                newLon = startLon - degreesPerRadian * Tan(courseRad) * Log(Tan(newLatMerc) / Tan(startLatMerc))
                courseRad *= degreesPerRadian
                ' Due north or south, longitude keeps its input value instead of the formula's
                ' result.
                If courseDegrees = 180 OrElse courseDegrees = 360 Then
                    longitude = CDec((lonDegrees * 60 + lonMinutes) * 1)
                Else
                    wholeDegrees = Fix(newLon)
                    minutes = (newLon - wholeDegrees) * 60
                    longitude = CDec((wholeDegrees * 60 + minutes) * 1)
                End If
            End If
        Catch ex As ArithmeticException
        End Try

        ' Beyond either pole (±5400 minutes), the course on that ship's control is reversed: 0
        ' becomes 180, 180 becomes 0, and any other value shifts by 180 within 0–360. The
        ' hemisphere text is updated, and latitude is clamped one minute short of the pole.
        If isOwnShip Then
            If latitude < -5400 Then
                ownCourseBelow = udOwnCourse.Value
                If ownCourseBelow = 0 Then
                    udOwnCourse.Value = 180
                ElseIf ownCourseBelow = 180 Then
                    udOwnCourse.Value = 0
                ElseIf ownCourseBelow < 180 Then
                    udOwnCourse.Value = udOwnCourse.Value + 180
                Else
                    udOwnCourse.Value = udOwnCourse.Value - 180
                End If
                txtOwnHemisphere.Text = StringTable.Strings2.GetString(7864)
                latitude = New Decimal(-5399)
            End If
            If latitude > 5400 Then
                ownCourseAbove = udOwnCourse.Value
                If ownCourseAbove = 0 Then
                    udOwnCourse.Value = 180
                ElseIf ownCourseAbove = 180 Then
                    udOwnCourse.Value = 0
                ElseIf ownCourseAbove < 180 Then
                    udOwnCourse.Value = udOwnCourse.Value + 180
                Else
                    udOwnCourse.Value = udOwnCourse.Value - 180
                End If
                txtOwnHemisphere.Text = StringTable.Strings2.GetString(7896)
                latitude = New Decimal(5399)
            End If
        Else
            ' The same pole handling for the other ship, using udCourse and txtHemisphere.
            If latitude < -5400 Then
                courseBelow = udCourse.Value
                If courseBelow = 0 Then
                    udCourse.Value = 180
                ElseIf courseBelow = 180 Then
                    udCourse.Value = 0
                ElseIf courseBelow < 180 Then
                    udCourse.Value = udCourse.Value + 180
                Else
                    udCourse.Value = udCourse.Value - 180
                End If
                txtHemisphere.Text = StringTable.Strings2.GetString(7864)
                latitude = New Decimal(-5399)
            End If
            If latitude > 5400 Then
                courseAbove = udCourse.Value
                If courseAbove = 0 Then
                    udCourse.Value = 180
                ElseIf courseAbove = 180 Then
                    udCourse.Value = 0
                ElseIf courseAbove < 180 Then
                    udCourse.Value = udCourse.Value + 180
                Else
                    udCourse.Value = udCourse.Value - 180
                End If
                txtHemisphere.Text = StringTable.Strings2.GetString(7896)
                latitude = New Decimal(5399)
            End If
        End If

        ' Longitude wraps across the 180° meridian: -10900 becomes 10700, and 10900 becomes
        ' -10700.
        If longitude < -10800 Then
            offset = 10800
            longitude = longitude + offset + 10800
        End If
        If longitude > 10800 Then
            offset = 10800
            longitude = longitude - offset - 10800
        End If

        result.Minimum = latitude
        result.Maximum = longitude
        Return result
    End Function

    ''' <summary>
    ''' Rebuilds the primary or the secondary combo box from docks shown as documents, keeping those
    ''' whose tab text prefix and Tag match string-table entries.
    ''' </summary>
    Private Function ApplyDockVisibility(ByVal primary As Boolean) As Boolean
        Dim dock As TD.SandDock.DockControl
        If primary Then
            cmbPrimary.Items.Clear()
        Else
            cmbSecondary.Items.Clear()
        End If
        For Each dock In My.Forms.MainForm.SandDockManager1.GetDockControls()
            If dock.DockSituation = TD.SandDock.DockSituation.Document Then
                ' Only the first three characters of the tab text are compared.
                If Mid(dock.TabText, 1, 3) = StringTable.Strings2.GetString(8330) Or Mid(dock.TabText, 1, 3) = StringTable.Strings2.GetString(6740) Then
                    If dock.Tag = StringTable.Strings2.GetString(6632) Or dock.Tag = StringTable.Strings2.GetString(9696) Or dock.Tag = StringTable.Strings2.GetString(8330) Then
                        If primary Then
                            cmbPrimary.Items.Add(dock.TabText)
                            ' Selection resets to the first item on every add, so the first
                            ' matching dock ends selected; with no matches the box stays empty.
                            cmbPrimary.SelectedItem = cmbPrimary.Items(0)
                        Else
                            cmbSecondary.Items.Add(dock.TabText)
                            cmbSecondary.SelectedItem = cmbSecondary.Items(0)
                        End If
                    End If
                End If
            End If
        Next
    End Function

End Class
