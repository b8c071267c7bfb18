' Wires the radar document's controls to its behaviour: a numeric box sets the position-update
' timer, radio buttons and check boxes enable their dependent controls, a distance box flags large
' values, and toolstrip items float, dock or close the document. The timer is reached through
' ReadRadarState, and the interval it ends up with is copied into PositionUpdateTimerInterval.
' Each pair of GPS-link handlers runs the same steps: in compact mode it sets dock visibility,
' un-ticks the check box if its combo is empty, and then makes the combo's enabled state follow
' the check box.
Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub RecalculatePositionUpdateInterval(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInterval.ValueChanged
        ' The value is multiplied by 1000 before it goes to the timer, so 2.5 becomes 2500. Zero
        ' or less stops the timer instead, and PositionUpdateTimerInterval then keeps its previous
        ' value.
        If DecimalToDouble(GetNumericUpDownValue(GetTbInterval(Me))) > 0 Then
            SetTimerInterval(ReadRadarState(Me), DecimalToInt(MultiplyDecimal(GetNumericUpDownValue(GetTbInterval(Me)), New Decimal(1000L))))
            ' The field is read back from the timer rather than computed here, so it always
            ' matches what the timer holds.
            PositionUpdateTimerInterval = GetTimerInterval(ReadRadarState(Me))
        Else
            StopTimer(ReadRadarState(Me))
        End If
    End Sub

    Private Sub SyncEnabledState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optP.CheckedChanged
        ' The sync target's enabled state simply mirrors whether the radio button is checked.
        If IsRadioButtonChecked(GetSyncRadioButton(Me)) Then
            SetControlEnabled(GetSyncTarget(Me), True)
        Else
            SetControlEnabled(GetSyncTarget(Me), False)
        End If
    End Sub

    Private Sub RefreshRadarDisplay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLinkGps.CheckedChanged
        If Astronomy.AngleConverter.IsCompactMode Then
            ApplyDockVisibility(False)
            ' Ticking the box while the combo has no items shows a message that ends with the dock
            ' tab text, then un-ticks the box.
            If IsCheckBoxChecked(GetSourceCheckBox(Me)) Then
                If GetComboItemCount(GetComboItems(GetSourceCombo(Me))) < 1 Then
                    ShowMessage(ConcatText(StringTable.Strings2.GetString(38704), GetDockTabText(Me)))
                    SetCheckBoxChecked(GetSourceCheckBox(Me), False)
                End If
            End If
        End If
        ' This runs in every mode, so the combo ends up enabled exactly when the box is still
        ' ticked, including after the revert above.
        SetComboEnabled(GetSourceCombo(Me), IsCheckBoxChecked(GetSourceCheckBox(Me)))
    End Sub

    Private Sub OnRefreshTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGps.SelectedIndexChanged
        LayoutDockControls()
    End Sub

    Private Sub OnLayoutChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOwnVesselGps.SelectedIndexChanged
        RestoreDockState()
    End Sub

    ''' <summary>
    ''' Repeats RefreshRadarDisplay step for step, so a change to one should be copied to the other
    ''' to keep them matching.
    ''' </summary>
    Private Sub UpdateRadarState(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Astronomy.AngleConverter.IsCompactMode Then
            ApplyDockVisibility(False)
            If IsCheckBoxChecked(GetSourceCheckBox(Me)) Then
                If GetComboItemCount(GetComboItems(GetSourceCombo(Me))) < 1 Then
                    ShowMessage(ConcatText(StringTable.Strings2.GetString(38704), GetDockTabText(Me)))
                    SetCheckBoxChecked(GetSourceCheckBox(Me), False)
                End If
            End If
        End If
        SetComboEnabled(GetSourceCombo(Me), IsCheckBoxChecked(GetSourceCheckBox(Me)))
    End Sub

    Private Sub ApplyRadarLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOwnVesselLinkGps.CheckedChanged
        If Astronomy.AngleConverter.IsCompactMode Then
            ' The secondary variant passes True to ApplyDockVisibility, and its message has no tab
            ' text appended.
            ApplyDockVisibility(True)
            If IsCheckBoxChecked(GetSecondaryCheckBox(Me)) Then
                If GetComboItemCount(GetComboItems(GetSecondaryCombo(Me))) < 1 Then
                    ShowMessage(StringTable.Strings2.GetString(38826))
                    SetCheckBoxChecked(GetSecondaryCheckBox(Me), False)
                End If
            End If
        End If
        SetComboEnabled(GetSecondaryCombo(Me), IsCheckBoxChecked(GetSecondaryCheckBox(Me)))
    End Sub

    ''' <summary>
    ''' Repeats ApplyRadarLayout step for step, so a change to one should be copied to the other to
    ''' keep them matching.
    ''' </summary>
    Private Sub RefreshSweepState(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Astronomy.AngleConverter.IsCompactMode Then
            ApplyDockVisibility(True)
            If IsCheckBoxChecked(GetSecondaryCheckBox(Me)) Then
                If GetComboItemCount(GetComboItems(GetSecondaryCombo(Me))) < 1 Then
                    ShowMessage(StringTable.Strings2.GetString(38826))
                    SetCheckBoxChecked(GetSecondaryCheckBox(Me), False)
                End If
            End If
        End If
        SetComboEnabled(GetSecondaryCombo(Me), IsCheckBoxChecked(GetSecondaryCheckBox(Me)))
    End Sub

    Private Sub ToggleVisibilityState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        ' The own-vessel group is enabled only when the combo text equals the table string; any
        ' other text, including empty, disables it.
        If CompareStringValues(GetComboText(GetModeCombo(Me)), StringTable.Strings2.GetString(38004), False) <> 0 Then
            SetControlEnabled(GetGrpOwnVessel(Me), False)
        Else
            SetControlEnabled(GetGrpOwnVessel(Me), True)
        End If
    End Sub

    Private Sub UpdateStatusBar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTtm.CheckedChanged
        If IsCheckBoxChecked(GetChkTtm(Me)) Then
            UpdateControlStates(True)
        Else
            ' Unticking also turns the distance box back to white, clearing any red set by
            ' ShowTemporaryMessage; ticking leaves its colour as it is.
            UpdateControlStates(False)
            SetUpDownBackColor(GetUdDistance(Me), GetWhiteColor())
        End If
    End Sub

    Private Sub ShowTemporaryMessage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udDistance.ValueChanged
        ' Only values strictly above 999 are flagged, so 999 stays white while 999.5 turns red and
        ' shows the tooltip for 5000 ms.
        If CompareDecimals(GetNumericUpDownValue(GetUdDistance(Me)), New Decimal(999L)) > 0 Then
            SetUpDownBackColor(GetUdDistance(Me), GetRedColor())
            SetToolTipTitle(GetToolTip(Me), StringTable.Strings2.GetString(38970))
            ShowToolTip(GetToolTip(Me), StringTable.Strings2.GetString(39012), GetUdDistance(Me), 5000)
            ' The title is cleared after showing so that later tooltips from the same ToolTip do
            ' not carry it.
            SetToolTipTitle(GetToolTip(Me), "")
        Else
            SetUpDownBackColor(GetUdDistance(Me), GetWhiteColor())
        End If
    End Sub

    Private Sub ResetRadar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        OpenDockFloating(Me)
    End Sub

    Private Sub OpenAsActiveDocument(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDock.Click
        ' Docks the document back as a tab and activates it on screen.
        OpenDockDocument(Me, TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub HandleRadarClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsClose.Click
        CloseDockControl(Me)
    End Sub

End Class
