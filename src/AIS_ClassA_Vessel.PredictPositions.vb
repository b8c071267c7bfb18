' Dead-reckons a vessel's next position from its last fix, heading and speed, and wires several
' checkbox and combo events to checks over the main form's docked document windows.
' ComputeDestinationPoint takes latitude and longitude in minutes of arc and converts them to
' decimal degrees. It advances them by the distance covered in one update interval, turns the
' course round at either pole, wraps longitude past ±180 degrees, and writes the course back to
' the course and heading boxes. The other handlers scan the docking manager's documents, either to
' refuse exclusive mode while another window's nested checkbox is ticked or to refill the list of
' documents this one can link to.
Imports System.Math
Imports TD.SandDock

Partial Public Class AIS_ClassA_Vessel
    Inherits UserTabbedDocument


#Region "Update GPS Fix at Regular Interval"
    ''' <summary>
    ''' Set to Now on every call to ComputeDestinationPoint, so it marks the time of the most recent
    ''' prediction.
    ''' </summary>
    Private _lastUpdateTime As System.DateTime

#End Region

#Region "Predict Future Positions"
    ''' <summary>
    ''' Inputs and outputs are in minutes of arc: the result's Minimum holds the new latitude and
    ''' Maximum the new longitude.
    ''' </summary>
    Private Function ComputeDestinationPoint(ByVal _latitude As Decimal, ByVal _longitude As Decimal, _
                                             ByVal dHeading As Decimal, ByVal dSpeed As Decimal) As Astronomy.AngleConverter.ConversionResult

        Dim x As Long
        Dim LatDegrees As Double
        Dim LatMinutes As Double
        Dim dCheck As Double
        Dim dLatFraction As Double
        Dim dStartLatitude As Double
        Dim LonDegrees As Double
        Dim LonMinutes As Double
        Dim dLonFraction As Double
        Dim dStartLongitude As Double
        Dim dCourseDegrees As Double
        Dim dCourse As Double
        Dim dNewLongitude As Double
        Dim MilesTravelled As Double
        Dim dElapsedSeconds As Double
        Dim dDegreesPerRadian As Double
        Dim dNewLatitude As Double
        Dim dNewLatTan As Double
        Dim dStartLatTan As Double
        Dim dWhole As Double
        Dim dMinutes As Double
        Dim sSouthCourse As String
        Dim sNorthCourse As String

        Try
            'Split the start latitude (in minutes) into degrees and minutes
            LatDegrees = Int(_latitude / 60 / 1)
            ' VB Mod keeps the dividend's sign, so the next two lines correct negative inputs. For
            ' -3030, degrees = Int(-50.5) = -51 and Mod gives -30, so the check is -3090 and the
            ' correction lifts the minutes to 30, giving -51 + 0.5 = -50.5 degrees.
            LatMinutes = (_latitude / 1) Mod 60
            dCheck = (LatDegrees * 60 + LatMinutes) * 1
            LatMinutes += (_latitude - dCheck) / 1
            dLatFraction = LatMinutes / 60
            dStartLatitude = LatDegrees + dLatFraction

            'Split the start longitude (in minutes) into degrees and minutes
            LonDegrees = Int(_longitude / 60 / 1)
            LonMinutes = (_longitude / 1) Mod 60
            dCheck = (LonDegrees * 60 + LonMinutes) * 1
            LonMinutes += (_longitude - dCheck) / 1
            dLonFraction = LonMinutes / 60
            dStartLongitude = LonDegrees + dLonFraction

            'Work out the time since the last position report
            If nudUpdateInterval.Value <> 0 Then
                ' With a fixed interval set, elapsed time comes from the timer interval in
                ' milliseconds, e.g. 5000 gives 5 seconds.
                dElapsedSeconds = PositionUpdateTimerInterval / 1000
            Else
                dElapsedSeconds = DateDiff(DateInterval.Second, _lastUpdateTime, Now)
                dElapsedSeconds = 1
            End If
            _lastUpdateTime = Now

            'Distance travelled in this interval
            MilesTravelled = (dSpeed / 3600) * dElapsedSeconds

            dCourse = dHeading
            dCourseDegrees = dCourse

            If dCourseDegrees = 90 OrElse dCourseDegrees = 270 Then
                'Travelling due east or west: latitude stays the same
                _latitude = CDec((LatDegrees * 60 + LatMinutes) * 1)
                dDegreesPerRadian = 57.29577951
                dStartLatitude /= dDegreesPerRadian
                dCourse /= dDegreesPerRadian
                ' On a course of 90 or 270, sin is ±1, so longitude moves by the distance divided
                ' by 60·cos(latitude). A degree of longitude shrinks by that cosine away from the
                ' equator.
                dNewLongitude = dStartLongitude - MilesTravelled * Sin(dCourse) / (60 * Cos(dStartLatitude))
                dWhole = Int(dNewLongitude)
                dMinutes = (dNewLongitude - dWhole) * 60
                _longitude = CDec((dWhole * 60 + dMinutes) * 1)
            Else
                dDegreesPerRadian = 57.29577951
                dCourse /= dDegreesPerRadian
                ' Northward change is the distance's cosine component; dividing by 60 turns
                ' minutes of latitude into degrees.
                dNewLatitude = MilesTravelled * Cos(dCourse) / 60 + dStartLatitude
                dNewLatTan = 45 + dNewLatitude / 2
                dNewLatTan /= dDegreesPerRadian
                dWhole = Int(dNewLatitude)
                dMinutes = (dNewLatitude - dWhole) * 60
                _latitude = CDec((dWhole * 60 + dMinutes) * 1)
                dStartLatTan = 45 + dStartLatitude / 2
                dStartLatTan /= dDegreesPerRadian
                'Rhumb line change of longitude
                dNewLongitude = dStartLongitude - dDegreesPerRadian * Tan(dCourse) * Log(Tan(dNewLatTan) / Tan(dStartLatTan))
                dCourse *= dDegreesPerRadian
                ' For 180 and 360 the start longitude is put back instead of using the tangent
                ' result.
                If dCourseDegrees = 180 OrElse dCourseDegrees = 360 Then
                    'Travelling due north or south: longitude stays the same
                    _longitude = CDec((LonDegrees * 60 + LonMinutes) * 1)
                Else
                    dWhole = Int(dNewLongitude)
                    dMinutes = (dNewLongitude - dWhole) * 60
                    _longitude = CDec((dWhole * 60 + dMinutes) * 1)
                End If
            End If
        Catch ex As ArithmeticException
        End Try

        'Passed the south pole: turn round
        If _latitude < -5400 Then
            sSouthCourse = txtCourse.Text
            If sSouthCourse = CStr(0) Then
                txtCourse.Text = CStr(180)
            ElseIf sSouthCourse = CStr(180) Then
                txtCourse.Text = CStr(0)
            ElseIf CDbl(sSouthCourse) < 180 Then
                ' Reverses the course by 180 degrees, e.g. 30 becomes 210 and 200 becomes 20. The
                ' latitude is then pinned one minute inside the pole.
                txtCourse.Text = CStr(CDbl(txtCourse.Text) + 180)
            Else
                txtCourse.Text = CStr(CDbl(txtCourse.Text) - 180)
            End If
            lblStatus.Text = ""
            _latitude = -5399
        End If

        'Passed the north pole: turn round
        If _latitude > 5400 Then
            sNorthCourse = txtCourse.Text
            If sNorthCourse = CStr(0) Then
                txtCourse.Text = CStr(180)
            ElseIf sNorthCourse = CStr(180) Then
                txtCourse.Text = CStr(0)
            ElseIf CDbl(sNorthCourse) < 180 Then
                txtCourse.Text = CStr(CDbl(txtCourse.Text) + 180)
            Else
                txtCourse.Text = CStr(CDbl(txtCourse.Text) - 180)
            End If
            lblStatus.Text = ""
            _latitude = 5399
        End If

        ' The heading box always mirrors the course, including any reversal made just above.
        txtHeading.Text = txtCourse.Text

        'Wrap the longitude round the date line
        If _longitude < -10800 Then
            ' x is 10800, so -10900 becomes -10900 + 21600 = 10700, a full 360 degrees added.
            x = 3600 * 3
            _longitude = _longitude + x + 10800
        End If

        If _longitude > 10800 Then
            x = 3600 * 3
            _longitude = _longitude - x - 10800
        End If

        ComputeDestinationPoint.Minimum = _latitude
        ComputeDestinationPoint.Maximum = _longitude

    End Function
#End Region

    Private Sub HandleRefreshRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOwnShip.CheckedChanged
        ReloadDocumentControls()
    End Sub

    Private Sub ReloadDocumentControls()
        Dim docs() As DockControl
        Dim doc As TabbedDocument

        If chkExclusive.Checked Then
            ' Only windows docked as documents are checked; the current window is skipped by name.
            docs = CType(My.Forms.MainForm.SandDockManager1.GetDockControls(DockSituation.Document), DockControl())
            For Each doc In docs
                If Me.Name <> doc.Name AndAlso Mid(doc.Name, 1, 3) = "" Then
                    Try
                        ' A failed lookup or cast is swallowed so that one unusual document does
                        ' not stop the scan. The first ticked checkbox found clears chkExclusive
                        ' and ends the scan.
                        If CType(doc.Controls("").Controls("").Controls("").Controls(""), CheckBox).Checked Then
                            MessageBox.Show("" & doc.Name & "", "")
                            chkExclusive.Checked = False
                            Return
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next
        End If
    End Sub

    Private Sub HandleLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLinkGPS.CheckedChanged
        ' Nothing is refilled until the converter reports it is initialised. The combo's enabled
        ' state still follows chkLinked in every case.
        If Astronomy.AngleConverter.IsInitialized Then
            RemoveDockedControls()
            If chkLinked.Checked Then
                ' Linking needs at least one candidate document; with none, the user is told and
                ' chkLinked is cleared.
                If cboLinkedDocument.Items.Count < 1 Then
                    MessageBox.Show("" & Me.Name)
                    chkLinked.Checked = False
                End If
            End If
        End If
        cboLinkedDocument.Enabled = chkLinked.Checked
    End Sub

    Private Function RemoveDockedControls() As Boolean
        Dim ctrl As DockControl
        Dim controls() As DockControl

        ' Cleared first so repeated calls do not duplicate entries. After each add, the text is
        ' reset to the first item, so the first match stays selected.
        cboLinkedDocument.Items.Clear()
        controls = CType(My.Forms.MainForm.SandDockManager1.GetDockControls(), DockControl())
        For Each ctrl In controls
            If ctrl.DockSituation = DockSituation.Document Then
                If Mid(ctrl.Name, 1, 3) = "" Then
                    cboLinkedDocument.Items.Add(ctrl.Name)
                    cboLinkedDocument.Text = CStr(cboLinkedDocument.Items(0))
                End If
            End If
        Next
    End Function

    Private Sub HandleShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGPS.SelectionChangeCommitted
        ' Committing a new GPS selection recomputes the vessel state immediately rather than
        ' waiting for the next timer tick.
        UpdateVesselState()
    End Sub
End Class
