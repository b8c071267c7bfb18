' On each timerVelocity tick, the single handler advances the trip and total distance from the
' current speed and the time since the previous tick. It then builds up to three sentences (VHW,
' VLW and VBW), each only when its checkbox is ticked. The field _lastUpdate carries the previous
' tick's time between calls. VHW takes its heading either from a matching open document tab or
' from the main form course corrected by the stored magnetic variation. Each finished sentence
' goes to InvokeDynamicAction along with the tab text, the description, _selectedIndex and the
' checksum checkbox state.
#Region "Imports"

Imports System.Text

#End Region

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument
#Region "Events"

    ''' <summary>
    ''' Runs on the UI timer thread, so it reads and writes the form's controls directly; all three
    ''' sentences in one tick share the speed and distances computed at the top.
    ''' </summary>
    Private Sub BuildVelocityReport(ByVal sender As Object, ByVal e As EventArgs) Handles timerVelocity.Tick
        Dim sentence As String
        Dim tripDistance As Double
        Dim totalDistance As Double
        Dim elapsedSeconds As Double
        Dim speed As Double
        Dim distanceDelta As Double
        Dim magneticHeading As Double
        Dim convertedSpeed As Double
        Dim found As Boolean
        Dim dockHeadingTrue As Double
        Dim dockHeadingMagnetic As Double
        Dim dockControls As TD.SandDock.DockControl()
        Dim vhwText As StringBuilder
        Dim vlwText As StringBuilder
        Dim vbwText As StringBuilder

        '/// Current Distance
        tripDistance = CDbl(GetTripUpDown(Me).Value)
        totalDistance = CDbl(GetTotalUpDown(Me).Value)

        '/// Current Velocity
        speed = CDbl(GetGroundSpeedLongUpDown(Me).Value + GetOffsetUpDown(Me).Value)
        ' Speed is the longitudinal ground speed plus the offset, and it is written into the
        ' water-speed control before any sentence is built, so the VBW block later in this same
        ' tick reports this derived value as its water speed.
        GetWaterSpeedLongUpDown(Me).Value = CDec(speed)

        '/// Current Time
        elapsedSeconds = (Now - _lastUpdate).TotalSeconds
        ' The elapsed time is taken before _lastUpdate is reset, so each tick measures only the
        ' gap since the previous tick.
        _lastUpdate = Now

        '/// Re-Calculate Distance
        If elapsedSeconds > 0 Then
            ' This equals speed × seconds / 3600, which turns a per-hour speed into distance
            ' travelled: 10 per hour over a 1-second tick gives 10 / 3600 ≈ 0.00278.
            distanceDelta = speed / (3600 / elapsedSeconds)
            ' A negative speed, caused by a negative offset or reverse ground speed, still adds
            ' its magnitude, so the trip and total readings never decrease here.
            If distanceDelta < 0 Then
                distanceDelta *= -1
            End If
            totalDistance += distanceDelta
            tripDistance += distanceDelta
            GetTripUpDown(Me).Value = CDec(tripDistance)
            GetTotalUpDown(Me).Value = CDec(totalDistance)
        End If

        '/// Heading from open document
        found = False
        If GetDynamicCheckBox(Me).Checked Then
            ' The dynamic lookup is tried only when the first seven characters of the combo text
            ' match a fixed table string; any other selection leaves found False.
            If Mid(GetAvailableHeadingComboBox(Me).Text, 1, 7) = StringTable.Strings2.GetString(13288) Then
                ' The main form's dock control list is scanned for a document-situated tab whose
                ' tab text equals the full combo text.
                dockControls = CType(GetDockControlList(GetMainFormInfo(GetMainForm(GetSharedInstance()))), TD.SandDock.DockControl())
                For Each dc As TD.SandDock.DockControl In dockControls
                    If dc.DockSituation = TD.SandDock.DockSituation.Document Then
                        ' found is cleared for each document tab checked, and is set only on an
                        ' exact tab-text match, after which the loop exits at once.
                        found = False
                        If dc.TabText = GetAvailableHeadingComboBox(Me).Text Then
                            With dc
                                ' Both headings are read from a NumericUpDown reached through
                                ' three levels of named child controls inside the matching tab.
                                dockHeadingMagnetic = CDbl(CType(.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(13328)), NumericUpDown).Value)
                                dockHeadingTrue = CDbl(CType(.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(10952)), NumericUpDown).Value)
                            End With
                            found = True
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        ' When no matching document is found, the dynamic checkbox is unticked here, so the lookup
        ' stops on later ticks until the user ticks it again.
        GetDynamicCheckBox(Me).Checked = found

        '/// VHW
        If GetVHWCheckBox(Me).Checked Then
            ' The magnetic value is the main form course less an easterly magnetic variation (plus
            ' a westerly one), brought back within 0 to 360.
            magneticHeading = CDbl(GetCourseControl(GetMainForm(GetSharedInstance())).Value) + CDbl(GetMagneticVariation(_settings)) * If(CBool(GetMagneticVariationEast(_settings)), -1, 1)
            ' A single wrap step per side is applied: with course 355 and a 10 westerly variation
            ' the sum is 365, which becomes 5.
            If magneticHeading >= 360 Then
                magneticHeading -= 360
            End If
            If magneticHeading < 0 Then
                magneticHeading += 360
            End If
            vhwText = New StringBuilder
            ' The leading text is the user's own string when that option is chosen, otherwise one
            ' of two fixed table prefixes; the same choice is repeated for VLW and VBW.
            If GetOptPControl(Me).Checked Then
                vhwText.Append(GetStrPControl(Me).Text)
            ElseIf GetOptNativeControl(Me).Checked Then
                vhwText.Append(StringTable.Strings2.GetString(42336))
            Else
                vhwText.Append(StringTable.Strings2.GetString(34798))
            End If
            vhwText.Append(StringTable.Strings2.GetString(42346))
            ' A heading taken from the document tab replaces both the main form course and the
            ' variation-corrected value.
            If found Then
                ' Each number is formatted and then has any occurrence of the string that VBW
                ' appends between fields replaced. This keeps the formatted value from containing
                ' that separator.
                vhwText.Append(Replace(Format(dockHeadingTrue, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(13446))
                vhwText.Append(Replace(Format(dockHeadingMagnetic, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34410))
            Else
                vhwText.Append(Replace(Format(GetCourseControl(GetMainForm(GetSharedInstance())).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(13446))
                vhwText.Append(Replace(Format(magneticHeading, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34410))
            End If
            ' When the nautical setting is on, speed is treated as the first unit and multiplied
            ' by 1.852 for the second, so 10 gives 18.52. Otherwise it is treated as the second
            ' unit and divided by 1.852, so 18.52 gives 10. Either way, the field order in the
            ' sentence is the same.
            If CBool(GetNauticalMiles(_settings)) Then
                vhwText.Append(Replace(Format(speed, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34420))
                convertedSpeed = speed * 1.852
                vhwText.Append(Replace(Format(convertedSpeed, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34430))
            Else
                convertedSpeed = speed / 1.852
                vhwText.Append(Replace(Format(convertedSpeed, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34420))
                vhwText.Append(Replace(Format(speed, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vhwText.Append(StringTable.Strings2.GetString(34430))
            End If
            sentence = vhwText.ToString
            InvokeDynamicAction(Me.TabText, GetDescTextBox(Me).Text, _selectedIndex, sentence, GetChecksumCheckBox(Me).Checked)
        End If

        '/// VLW
        If GetVLWCheckBox(Me).Checked Then
            vlwText = New StringBuilder
            If GetOptPControl(Me).Checked Then
                vlwText.Append(GetStrPControl(Me).Text)
            ElseIf GetOptNativeControl(Me).Checked Then
                vlwText.Append(StringTable.Strings2.GetString(42336))
            Else
                vlwText.Append(StringTable.Strings2.GetString(34798))
            End If
            vlwText.Append(StringTable.Strings2.GetString(42358))
            ' VLW reads the total and trip controls after this tick's distance was added above,
            ' using a different number format from the speed fields.
            vlwText.Append(Replace(Format(GetTotalUpDown(Me).Value, StringTable.Strings2.GetString(42370)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vlwText.Append(StringTable.Strings2.GetString(34420))
            vlwText.Append(Replace(Format(GetTripUpDown(Me).Value, StringTable.Strings2.GetString(42370)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vlwText.Append(StringTable.Strings2.GetString(42394))
            sentence = vlwText.ToString
            InvokeDynamicAction(Me.TabText, GetDescTextBox(Me).Text, _selectedIndex, sentence, GetChecksumCheckBox(Me).Checked)
        End If

        '/// VBW
        If GetVBWCheckBox(Me).Checked Then
            vbwText = New StringBuilder
            If GetOptPControl(Me).Checked Then
                vbwText.Append(GetStrPControl(Me).Text)
            ElseIf GetOptNativeControl(Me).Checked Then
                ' For VBW the native prefix comes from a different table entry than the one used
                ' by VHW and VLW.
                vbwText.Append(StringTable.Strings2.GetString(42402))
            Else
                vbwText.Append(StringTable.Strings2.GetString(34798))
            End If
            vbwText.Append(StringTable.Strings2.GetString(42412))
            ' The longitudinal water speed here is the value written earlier in this tick; the
            ' transverse and validity fields come straight from their controls.
            vbwText.Append(Replace(Format(GetWaterSpeedLongUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vbwText.Append(StringTable.Strings2.GetString(7012))
            vbwText.Append(Replace(Format(GetWaterSpeedTransUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vbwText.Append(StringTable.Strings2.GetString(7012))
            vbwText.Append(GetWaterSpeedValidComboBox(Me).Text)
            vbwText.Append(StringTable.Strings2.GetString(7012))
            vbwText.Append(Replace(Format(GetGroundSpeedLongUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vbwText.Append(StringTable.Strings2.GetString(7012))
            vbwText.Append(Replace(Format(GetGroundSpeedTransUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            vbwText.Append(StringTable.Strings2.GetString(7012))
            vbwText.Append(GetGroundSpeedValidComboBox(Me).Text)
            ' When the version setting is on, four more fields are appended: stern water speed and
            ' its validity, then stern ground speed and its validity. Without it, the sentence
            ' ends after the ground-speed validity.
            If CBool(GetVersion230(_settings)) Then
                vbwText.Append(StringTable.Strings2.GetString(7012))
                vbwText.Append(Replace(Format(GetSternSpeedWaterUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vbwText.Append(StringTable.Strings2.GetString(7012))
                vbwText.Append(GetSternSpeedWaterValidComboBox(Me).Text)
                vbwText.Append(StringTable.Strings2.GetString(7012))
                vbwText.Append(Replace(Format(GetSternSpeedGroundUpDown(Me).Value, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                vbwText.Append(StringTable.Strings2.GetString(7012))
                vbwText.Append(GetSternSpeedGroundValidComboBox(Me).Text)
            End If
            sentence = vbwText.ToString
            ' The checksum checkbox state is passed along with the sentence rather than applied
            ' here, so no checksum is added in this method.
            InvokeDynamicAction(Me.TabText, GetDescTextBox(Me).Text, _selectedIndex, sentence, GetChecksumCheckBox(Me).Checked)
        End If
    End Sub

#End Region

End Class
