' Moves a vessel's position by dead reckoning and keeps its own-ship and linked-document options
' consistent with the other open documents in the dock manager. ComputeDeadReckoning takes
' latitude and longitude in minutes, advances them along the course for one elapsed interval,
' flips the course text at a pole and wraps longitude. The remaining handlers scan the dock
' manager's documents, match them by the first three characters of their titles, and either clear
' the primary checkbox or fill the linked-document list.
Imports Astronomy
Imports TD.SandDock

Partial Public Class AIS_ClassB_Vessel
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Time of the previous dead-reckoning step; each call to ComputeDeadReckoning overwrites it
    ''' with Now.
    ''' </summary>
    Private _lastPositionUpdate As DateTime

    ''' <summary>
    ''' Advances a position given in minutes of latitude and longitude along the course at the given speed.
    ''' Flips the course when a pole is crossed and wraps the longitude at the date line.
    ''' </summary>
    ''' <param name="latitudeMinutes"></param>
    ''' <param name="longitudeMinutes"></param>
    ''' <param name="course"></param>
    ''' <param name="speedKnots"></param>
    ''' <param name="intervalMode"></param>
    ''' <returns></returns>
    Private Function ComputeDeadReckoning(latitudeMinutes As Decimal, longitudeMinutes As Decimal, course As Decimal, speedKnots As Decimal, intervalMode As Decimal) As AngleConverter.ConversionResult
        Dim result As AngleConverter.ConversionResult
        Dim halfCircle As Long
        Dim latDegrees As Double
        Dim latMinutes As Double
        Dim totalMinutes As Double
        Dim latMinutesAsDegrees As Double
        Dim latitude As Double
        Dim lonDegrees As Double
        Dim lonMinutes As Double
        Dim lonMinutesAsDegrees As Double
        Dim longitude As Double
        Dim elapsedSeconds As Double
        Dim distance As Double
        Dim heading As Double
        Dim headingRadians As Double
        Dim radToDeg As Double
        Dim newLatitude As Double
        Dim newLatMercator As Double
        Dim oldLatMercator As Double
        Dim newLongitude As Double
        Dim wholeDegrees As Double
        Dim remainingMinutes As Double
        Dim courseText As String

        Try
            ' Splits signed minutes into whole degrees and leftover minutes, then recombines them
            ' as decimal degrees. For example, 3030 gives 50 and 30, so 50.5. VB Mod keeps the
            ' dividend's sign, so -3030 gives -50 and -30, so -50.5.
            latDegrees = Math.Truncate(latitudeMinutes / 60 / 1)
            latMinutes = latitudeMinutes / 1 Mod 60
            totalMinutes = (latDegrees * 60 + latMinutes) * 1
            latMinutes = latMinutes + (latitudeMinutes - totalMinutes) / 1
            latMinutesAsDegrees = latMinutes / 60
            latitude = latDegrees + latMinutesAsDegrees

            lonDegrees = Math.Truncate(longitudeMinutes / 60 / 1)
            lonMinutes = longitudeMinutes / 1 Mod 60
            totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
            lonMinutes = lonMinutes + (longitudeMinutes - totalMinutes) / 1
            lonMinutesAsDegrees = lonMinutes / 60
            longitude = lonDegrees + lonMinutesAsDegrees

            ' A nonzero intervalMode uses the timer period, converted from milliseconds to
            ' seconds, as the elapsed time.
            If intervalMode <> 0 Then
                elapsedSeconds = PositionUpdateTimerInterval / 1000
            Else
                elapsedSeconds = DateDiff(DateInterval.Second, _lastPositionUpdate, Now)
                elapsedSeconds = 1
            End If
            _lastPositionUpdate = Now

            ' Distance is in nautical miles. For example, 12 knots over 1 second gives 12 / 3600 =
            ' 0.00333 nm, which is 0.00333 / 60 of a degree of latitude.
            distance = speedKnots / 3600 * elapsedSeconds
            headingRadians = course
            heading = headingRadians

            ' Due east or west makes the tangent in the Mercator formula unbounded, so longitude
            ' is moved by departure instead: distance times sin(course), divided by 60 times
            ' cos(latitude). Latitude is left unchanged.
            If heading = 90 OrElse heading = 270 Then
                latitudeMinutes = CDec((latDegrees * 60 + latMinutes) * 1)
                radToDeg = 57.29577951
                ' Latitude must be in radians before Math.Cos, so it is converted here. The
                ' variable is not read as degrees again in this branch.
                latitude = latitude / radToDeg
                headingRadians = headingRadians / radToDeg
                newLongitude = longitude - distance * Math.Sin(headingRadians) / (60 * Math.Cos(latitude))
                wholeDegrees = Math.Truncate(newLongitude)
                remainingMinutes = (newLongitude - wholeDegrees) * 60
                longitudeMinutes = CDec((wholeDegrees * 60 + remainingMinutes) * 1)
            Else
                radToDeg = 57.29577951
                headingRadians = headingRadians / radToDeg
                newLatitude = distance * Math.Cos(headingRadians) / 60 + latitude
                ' Mercator latitude term tan(45° + lat/2), built for both the new and old
                ' latitudes. Their log ratio times tan(course) gives the change in longitude.
                newLatMercator = 45 + newLatitude / 2
                newLatMercator = newLatMercator / radToDeg
                wholeDegrees = Math.Truncate(newLatitude)
                remainingMinutes = (newLatitude - wholeDegrees) * 60
                latitudeMinutes = CDec((wholeDegrees * 60 + remainingMinutes) * 1)
                oldLatMercator = 45 + latitude / 2
                oldLatMercator = oldLatMercator / radToDeg
                ' The change is subtracted from the longitude and scaled by radToDeg to get
                ' degrees.
                newLongitude = longitude - radToDeg * Math.Tan(headingRadians) * Math.Log(Math.Tan(newLatMercator) / Math.Tan(oldLatMercator))
                headingRadians = headingRadians * radToDeg
                ' For courses of 180 and 360 the original longitude minutes are copied back rather
                ' than recomputed.
                If heading = 180 OrElse heading = 360 Then
                    longitudeMinutes = CDec((lonDegrees * 60 + lonMinutes) * 1)
                Else
                    wholeDegrees = Math.Truncate(newLongitude)
                    remainingMinutes = (newLongitude - wholeDegrees) * 60
                    longitudeMinutes = CDec((wholeDegrees * 60 + remainingMinutes) * 1)
                End If
            End If
        Catch ex As ArithmeticException

        End Try

        ' Below -5400 minutes (90° S), the course is reversed by 180°, the latitude box gets fixed
        ' text, and latitude is clamped just inside the pole. A course of 90 becomes 270, and 270
        ' becomes 90.
        If latitudeMinutes < -5400 Then
            courseText = Me.txtCourse.Text
            ' These comparisons are on the text, so "0" and "180" must match exactly. Any other
            ' value must parse with CDbl.
            If courseText = CStr(0) Then
                Me.txtCourse.Text = CStr(180)
            ElseIf courseText = CStr(180) Then
                Me.txtCourse.Text = CStr(0)
            ElseIf CDbl(courseText) < 180 Then
                Me.txtCourse.Text = CStr(CDbl(Me.txtCourse.Text) + 180)
            Else
                Me.txtCourse.Text = CStr(CDbl(Me.txtCourse.Text) - 180)
            End If
            Me.mskLatitude.Text = StringTable.Strings2.GetString(7864)
            latitudeMinutes = -5399
        End If

        ' Same reversal and clamp at the north pole, 5400 minutes.
        If latitudeMinutes > 5400 Then
            courseText = Me.txtCourse.Text
            If courseText = CStr(0) Then
                Me.txtCourse.Text = CStr(180)
            ElseIf courseText = CStr(180) Then
                Me.txtCourse.Text = CStr(0)
            ElseIf CDbl(courseText) < 180 Then
                Me.txtCourse.Text = CStr(CDbl(Me.txtCourse.Text) + 180)
            Else
                Me.txtCourse.Text = CStr(CDbl(Me.txtCourse.Text) - 180)
            End If
            Me.mskLatitude.Text = StringTable.Strings2.GetString(7896)
            latitudeMinutes = 5399
        End If

        ' Heading follows the course, including any reversal at a pole just made.
        Me.txtHeading.Text = Me.txtCourse.Text

        ' Wraps longitude across the date line by one full circle of 21600 minutes. For example,
        ' -10830 becomes 10770.
        If longitudeMinutes < -10800 Then
            halfCircle = 10800
            longitudeMinutes = longitudeMinutes + halfCircle + 10800
        End If
        If longitudeMinutes > 10800 Then
            halfCircle = 10800
            longitudeMinutes = longitudeMinutes - halfCircle - 10800
        End If

        ' The result's Minimum carries latitude minutes and its Maximum carries longitude minutes.
        result.Minimum = latitudeMinutes
        result.Maximum = longitudeMinutes
        Return result
    End Function


    ''' <summary>
    ''' Re-checks the primary option against the other open documents.
    ''' </summary>
    Private Sub HandleLayoutChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOwnShip.CheckedChanged
        RefreshDockControls()
    End Sub

    ''' <summary>
    ''' Clears the primary option when another open document of the same kind already has it checked.
    ''' </summary>
    Private Sub RefreshDockControls()
        Dim CurWindowList As DockControl()

        ' Only runs when this document's primary option is checked. It stops at the first other
        ' matching document whose nested checkbox is also checked.
        If Me.chkPrimary.Checked Then
            CurWindowList = My.Forms.MainForm.SandDockManager1.GetDockControls(DockSituation.Document)
            ' Each element of the array is cast to TabbedDocument by the loop. Documents whose
            ' title equals this one's are skipped.
            For Each OwnShipWnd As TabbedDocument In CurWindowList
                If OwnShipWnd.Text <> Me.Text Then
                    If Mid(OwnShipWnd.Text, 1, 3) = StringTable.Strings2.GetString(6740) Then
                        Try
                            ' Walks a fixed chain of named child controls down to a checkbox. A
                            ' missing name or a failed cast throws, and the empty Catch below
                            ' ignores that document.
                            If DirectCast(OwnShipWnd.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(2028)).Controls(StringTable.Strings2.GetString(2610)).Controls(StringTable.Strings2.GetString(2658)), CheckBox).Checked Then
                                MessageBox.Show(StringTable.Strings2.GetString(7928) & OwnShipWnd.Text & StringTable.Strings2.GetString(9862), StringTable.Strings2.GetString(8196))
                                Me.chkPrimary.Checked = False
                                Exit Sub
                            End If
                        Catch ex As Exception

                        End Try
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the list of linked documents and enables the selection when linking is checked.
    ''' </summary>
    Private Sub HandleDocumentSelected(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLinkGPS.CheckedChanged
        ' The list is rebuilt and checked only while AngleConverter reports active. If no matching
        ' document exists, linking is unchecked after a message.
        If AngleConverter.IsActive Then
            CleanUpDockControls()
            If Me.chkLinkDocument.Checked Then
                If Me.cboLinkedDocument.Items.Count < 1 Then
                    MessageBox.Show(StringTable.Strings2.GetString(8222) & Me.Text)
                    Me.chkLinkDocument.Checked = False
                End If
            End If
        End If
        ' The combo box's enabled state tracks the link checkbox whether or not AngleConverter is
        ' active.
        Me.cboLinkedDocument.Enabled = Me.chkLinkDocument.Checked
    End Sub

    ''' <summary>
    ''' Fills the linked document list with the matching open documents.
    ''' </summary>
    Private Function CleanUpDockControls() As Boolean
        Dim CurWindowList As DockControl()

        ' Clears and refills the list on every call, so closed documents drop out.
        Me.cboLinkedDocument.Items.Clear()
        CurWindowList = My.Forms.MainForm.SandDockManager1.GetDockControls()
        For Each AddOnWindow As DockControl In CurWindowList
            If AddOnWindow.DockSituation = DockSituation.Document Then
                If Mid(AddOnWindow.Text, 1, 3) = StringTable.Strings2.GetString(8330) Then
                    Me.cboLinkedDocument.Items.Add(AddOnWindow.Text)
                    ' Re-selects the first item after each add, so the box ends up showing the
                    ' first matching document.
                    Me.cboLinkedDocument.Text = CStr(Me.cboLinkedDocument.Items(0))
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' SelectionChangeCommitted fires when the user commits a choice, not when code sets the
    ''' selection.
    ''' </summary>
    Private Sub OnRefreshRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGPS.SelectionChangeCommitted
        LinkGpsDevice()
    End Sub

End Class
