' Each PositionUpdateTimer tick moves the target position shown in the form, and sometimes own
' ship's as well, using ComputeHorizontalPosition. It then refreshes the range, bearing and
' closest-approach controls and builds up to four text sentences from the form controls, passing
' each one to UpdateSentence. The steps run in a fixed order: timestamp, positions,
' closest-approach figures, then sentences. The order matters because each later step reads values
' that an earlier step wrote back into the controls, and those controls are the only state carried
' from one tick to the next.
#Region " Imports "

Imports System.Text

#End Region

Partial Public Class BaseRadar

    Inherits TD.SandDock.UserTabbedDocument

#Region " Private "

    ''' <summary>
    ''' Fires on every timer tick and works only through the form's controls and settings. The flags
    ''' chkManualTarget, chkOwnManual, chkTtm, chkTll, chkTlb and chkOsd select which parts run on
    ''' this tick.
    ''' </summary>
    Private Sub BuildPositionReport(ByVal e As Object, ByVal o As EventArgs) Handles PositionUpdateTimer.Tick

        Dim sentence As String
        Dim targetLatField As String
        Dim targetLonField As String
        Dim targetLat As Decimal
        Dim targetLon As Decimal
        Dim targetPosition As Astronomy.AngleConverter.ConversionResult
        Dim targetIsOwnShip As Boolean
        Dim ownLat As Decimal
        Dim ownLon As Decimal
        Dim ownCourse As Single
        Dim ownSpeed As Single
        Dim ownPosition As Astronomy.AngleConverter.ConversionResult
        Dim ownIsOwnShip As Boolean
        Dim ownPos As CourseAndDistance.DecPos
        Dim targetPos As CourseAndDistance.DecPos
        Dim cpaBearing As Decimal
        Dim ownSpeedValue As Double
        Dim ownCourseValue As Double
        Dim targetSpeedValue As Double
        Dim targetCourseValue As Double
        Dim distanceValue As Double
        Dim bearingValue As Double
        Dim cpaResult As clsCPA.CPA_Dist_and_Time
        Dim tllBuilder As StringBuilder
        Dim ttmBuilder As StringBuilder
        Dim tlbBuilder As StringBuilder
        Dim osdBuilder As StringBuilder

        ' Stamping the time first means the chkTll and chkTtm sentences built on the same tick
        ' carry the same dtpTime value.
        Me.dtpTime.Value = DateTime.UtcNow

        ' When chkManualTarget is checked, the target's position text is left as typed and
        ' LayoutDockControls runs instead of the position update.
        If Me.chkManualTarget.Checked Then
            LayoutDockControls()
        Else
            Course = CSng(Me.udCourse.Value)
            If CBool(GetNauticalMilesSetting(_appSettings)) Then
                Speed = CSng(Me.udSpeed.Value)
            Else
                ' With the nautical-miles setting off, the entered speed is divided by 1.852
                ' (kilometres per nautical mile), so an entry of 18.52 is used as 10.
                Speed = CSng(CDbl(Me.udSpeed.Value) / 1.852)
            End If
            targetLat = ToDecimalLatitude(Me.mtbTargetLatitude.Text)
            targetLon = ToDecimalLongitude(Me.mtbTargetLongitude.Text)
            targetIsOwnShip = False
            ' Longitude goes into the helper negated, and the result's Maximum is negated back on
            ' the way out. The result's Minimum becomes the new latitude text and its Maximum the
            ' new longitude text, so each tick overwrites the text that the next tick starts from.
            targetPosition = ComputeHorizontalPosition(targetLat, targetLon * -1D, CDec(Course), CDec(Speed), targetIsOwnShip)
            Me.mtbTargetLatitude.Text = CStr(ConvertDecimalToObject(targetPosition.Minimum))
            Me.mtbTargetLongitude.Text = CStr(ConvertDecimalToBoxed(targetPosition.Maximum * -1D))
        End If

        ' The closest-approach figures are computed only when chkTtm is checked and the
        ' acquisition combo shows the 38004 string. Because the operator is And rather than
        ' AndAlso, both sides are evaluated every time.
        If Me.chkTtm.Checked And Me.cmbAcquisition.Text = StringTable.Strings2.GetString(38004) Then

            If Me.chkOwnManual.Checked Then
                RestoreDockState()
            Else
                ownCourse = CSng(Me.udOwnCourse.Value)
                If CBool(GetNauticalMilesSetting(_appSettings)) Then
                    ownSpeed = CSng(Me.udOwnSpeed.Value)
                Else
                    ownSpeed = CSng(CDbl(Me.udOwnSpeed.Value) / 1.852)
                End If
                ownLat = ToDecimalLatitude(Me.mtbOwnLatitude.Text)
                ownLon = ToDecimalLongitude(Me.mtbOwnLongitude.Text)
                ownIsOwnShip = True
                ' Own ship follows the same negate-in, negate-out longitude path as the target,
                ' but with the own-ship flag set to True.
                ownPosition = ComputeHorizontalPosition(ownLat, ownLon * -1D, CDec(ownCourse), CDec(ownSpeed), ownIsOwnShip)
                Me.mtbOwnLatitude.Text = CStr(ConvertDecimalToObject(ownPosition.Minimum))
                Me.mtbOwnLongitude.Text = CStr(ConvertDecimalToBoxed(ownPosition.Maximum * -1D))
            End If

            ' The positions are re-parsed from the text boxes after the updates above, so the
            ' computed range and bearing use this tick's positions. Any exception ends the block
            ' silently, and every control assigned after the failing step keeps its earlier value,
            ' which the chkTtm sentence below then reads.
            Try
                ownPos.DecLat = ToDecimalLatitude(Me.mtbOwnLatitude.Text)
                ownPos.DecLon = ToDecimalLongitude(Me.mtbOwnLongitude.Text)
                targetPos.DecLat = ToDecimalLatitude(Me.mtbTargetLatitude.Text)
                targetPos.DecLon = ToDecimalLongitude(Me.mtbTargetLongitude.Text)
                Dim courseDistance As New CourseAndDistance(ownPos, targetPos)
                cpaBearing = GetCourseValue(courseDistance)
                Dim distance As Decimal = GetDistanceValue(courseDistance)
                ownSpeedValue = CDbl(Me.udOwnSpeed.Value)
                ownCourseValue = CDbl(Me.udOwnCourse.Value)
                targetSpeedValue = CDbl(Me.udSpeed.Value)
                targetCourseValue = CDbl(Me.udCourse.Value)
                distanceValue = CDbl(distance)
                bearingValue = CDbl(cpaBearing)
                ' Speeds and courses are read straight from the up-down controls, not from the
                ' converted Speed and ownSpeed values, and are passed with the freshly computed
                ' distance and bearing. The result's Distance and Minutes fill the
                ' closest-approach controls.
                cpaResult = CType(CalculateCpa(New clsCPA(), ownSpeedValue, ownCourseValue, targetSpeedValue, targetCourseValue, distanceValue, bearingValue), clsCPA.CPA_Dist_and_Time)
                Me.udCpaDistance.Value = CDec(cpaResult.Distance)
                Me.udCpaTime.Value = CDec(cpaResult.Minutes)
                Me.udDistance.Value = CDec(distanceValue)
                Me.udBearing.Value = CDec(bearingValue)
            Catch ex As Exception
            End Try

        End If

        ' The fields are cut from fixed character positions in the masked text. For latitude these
        ' are characters 1–2, then 8 characters from position 5, the 7012 string, and character
        ' 15; longitude uses 1–3, 6–13 and 16. Mid returns a shorter or empty piece rather than
        ' throwing on short text, and these offsets must change if the mask layout changes.
        targetLatField = StringTable.Strings2.GetString(7012) & Mid(Me.mtbTargetLatitude.Text, 1, 2) & Mid(Me.mtbTargetLatitude.Text, 5, 8) & StringTable.Strings2.GetString(7012) & Mid(Me.mtbTargetLatitude.Text, 15, 1)
        targetLonField = StringTable.Strings2.GetString(7012) & Mid(Me.mtbTargetLongitude.Text, 1, 3) & Mid(Me.mtbTargetLongitude.Text, 6, 8) & StringTable.Strings2.GetString(7012) & Mid(Me.mtbTargetLongitude.Text, 16, 1)

        ' Every sentence begins with the same talker choice: the custom text box, or else the
        ' 36846 or 34798 string depending on the radio buttons. The kind string and the fields
        ' follow, with the 7012 string placed between fields.
        If Me.chkTll.Checked Then
            tllBuilder = New StringBuilder
            If Me.rbCustomTalker.Checked Then
                tllBuilder.Append(Me.txtCustomTalker.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                tllBuilder.Append(StringTable.Strings2.GetString(36846))
            Else
                tllBuilder.Append(StringTable.Strings2.GetString(34798))
            End If
            tllBuilder.Append(StringTable.Strings2.GetString(39164))
            ' The target number is formatted with the 34486 pattern and is repeated identically in
            ' the chkTtm and chkTlb sentences.
            tllBuilder.Append(Format(Me.udTargetNumber.Value, StringTable.Strings2.GetString(34486)))
            tllBuilder.Append(targetLatField)
            tllBuilder.Append(targetLonField)
            tllBuilder.Append(StringTable.Strings2.GetString(7012))
            tllBuilder.Append(Me.txtTargetName.Text)
            tllBuilder.Append(StringTable.Strings2.GetString(7012))
            ' Any 7012 string inside the formatted value is swapped for the 7018 string before it
            ' is placed between 7012 strings. The same Replace wrapping is applied to every
            ' formatted number below.
            tllBuilder.Append(Replace(Format(Me.dtpTime.Value, StringTable.Strings2.GetString(21112)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            tllBuilder.Append(StringTable.Strings2.GetString(7012))
            ' Only the first character of the status combo text is sent. Empty text yields an
            ' empty field.
            tllBuilder.Append(Mid(Me.cmbTargetStatus.Text, 1, 1))
            tllBuilder.Append(StringTable.Strings2.GetString(7012))
            ' When chkReferenceTarget is unchecked, this last field stays empty. In this sentence
            ' nothing is appended after it.
            If Me.chkReferenceTarget.Checked Then
                tllBuilder.Append(StringTable.Strings2.GetString(21200))
            End If
            sentence = tllBuilder.ToString
            ' The variable sentence is reused by every block, and each enabled kind is passed to
            ' UpdateSentence separately in the order TLL, TTM, TLB, OSD, with the same tab text,
            ' target name, row index and checksum flag.
            UpdateSentence(Me.TabText, Me.txtTargetName.Text, _vesselRowIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' This block reads udDistance, udBearing, udCpaDistance and udCpaTime, which the block
        ' above may have just refreshed. When chkTtm is checked but that block did not run, the
        ' values already in those controls are used.
        If Me.chkTtm.Checked Then
            ttmBuilder = New StringBuilder
            If Me.rbCustomTalker.Checked Then
                ttmBuilder.Append(Me.txtCustomTalker.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                ttmBuilder.Append(StringTable.Strings2.GetString(36846))
            Else
                ttmBuilder.Append(StringTable.Strings2.GetString(34798))
            End If
            ttmBuilder.Append(StringTable.Strings2.GetString(39176))
            ttmBuilder.Append(Format(Me.udTargetNumber.Value, StringTable.Strings2.GetString(34486)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ' Both distance fields, range here and closest approach below, share the 39188
            ' pattern. Bearing and course share 34376.
            ttmBuilder.Append(Replace(Format(Me.udDistance.Value, StringTable.Strings2.GetString(39188)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.udBearing.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Mid(Me.cmbBearingUnit.Text, 1, 1))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.udSpeed.Value, StringTable.Strings2.GetString(39208)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.udCourse.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Mid(Me.cmbCourseUnit.Text, 1, 1))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.udCpaDistance.Value, StringTable.Strings2.GetString(39188)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.udCpaTime.Value, StringTable.Strings2.GetString(13430)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ' The flag setting switches this field between the 39226 and 21260 strings.
            If CBool(GetFlagSetting(_appSettings)) Then
                ttmBuilder.Append(StringTable.Strings2.GetString(39226))
            Else
                ttmBuilder.Append(StringTable.Strings2.GetString(21260))
            End If
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Me.txtTargetName.Text)
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Mid(Me.cmbTargetStatus.Text, 1, 1))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            If Me.chkReferenceTarget.Checked Then
                ttmBuilder.Append(StringTable.Strings2.GetString(21200))
            End If
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ttmBuilder.Append(Replace(Format(Me.dtpTime.Value, StringTable.Strings2.GetString(21112)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            ttmBuilder.Append(StringTable.Strings2.GetString(7012))
            ' The sentence ends with the first character of the acquisition combo text, the same
            ' combo that gated the closest-approach calculation.
            ttmBuilder.Append(Mid(Me.cmbAcquisition.Text, 1, 1))
            sentence = ttmBuilder.ToString
            UpdateSentence(Me.TabText, Me.txtTargetName.Text, _vesselRowIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' Carries only the target number and the label text, with no position or time fields.
        If Me.chkTlb.Checked Then
            tlbBuilder = New StringBuilder
            If Me.rbCustomTalker.Checked Then
                tlbBuilder.Append(Me.txtCustomTalker.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                tlbBuilder.Append(StringTable.Strings2.GetString(36846))
            Else
                tlbBuilder.Append(StringTable.Strings2.GetString(34798))
            End If
            tlbBuilder.Append(StringTable.Strings2.GetString(39232))
            tlbBuilder.Append(Format(Me.udTargetNumber.Value, StringTable.Strings2.GetString(34486)))
            tlbBuilder.Append(StringTable.Strings2.GetString(7012))
            tlbBuilder.Append(Me.txtTargetLabel.Text)
            sentence = tlbBuilder.ToString
            UpdateSentence(Me.TabText, Me.txtTargetName.Text, _vesselRowIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' Built entirely from own-ship controls. Unlike the status field above, the three
        ' reference combos are appended in full rather than cut to one character.
        If Me.chkOsd.Checked Then
            osdBuilder = New StringBuilder
            If Me.rbCustomTalker.Checked Then
                osdBuilder.Append(Me.txtCustomTalker.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                osdBuilder.Append(StringTable.Strings2.GetString(36846))
            Else
                osdBuilder.Append(StringTable.Strings2.GetString(34798))
            End If
            osdBuilder.Append(StringTable.Strings2.GetString(39244))
            osdBuilder.Append(Replace(Format(Me.udOwnHeading.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Me.cmbHeadingStatus.Text)
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Replace(Format(Me.udOwnCourse.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Me.cmbCourseReference.Text)
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Replace(Format(Me.udOwnSpeed.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Me.cmbSpeedReference.Text)
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Replace(Format(Me.udOwnSet.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            osdBuilder.Append(Replace(Format(Me.udOwnDrift.Value, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            osdBuilder.Append(StringTable.Strings2.GetString(7012))
            ' The final field is always the fixed 21260 string, regardless of the flag setting
            ' used in the chkTtm block.
            osdBuilder.Append(StringTable.Strings2.GetString(21260))
            sentence = osdBuilder.ToString
            UpdateSentence(Me.TabText, Me.txtTargetName.Text, _vesselRowIndex, sentence, Me.chkChecksum.Checked)
        End If

    End Sub

#End Region

End Class
