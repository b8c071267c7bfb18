' Partial class BaseAttitude turns per-axis simulation settings for roll, pitch and heave into
' step sizes, and starts or stops three update timers that run at a 10 ms interval. UpdateRates is
' the central routine. It reads the numeric inputs, shows the computed rates, and locks the
' controls while a simulation runs; it unlocks them again when stopped. Three CheckedChanged
' handlers enable each axis's simulation inputs from its axis checkbox. CloseDockedControls and
' RefreshDockState fill a document selector from the main form's docked documents. If no document
' is found, the selection is cancelled.
Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    Private _heaveSimValue As Double

    ''' <summary>
    ''' Chooses between two branches from sCommand: a match with string table entry 6092 starts the
    ''' simulation, and any other value stops it and restores the inputs.
    ''' </summary>
    Private Sub UpdateRates(ByVal sCommand As String)

        Dim dFactor As Decimal

        ' The intervals are set before the branch, so they are 10 ms whether the timers are being
        ' started or stopped.
        RollUpdateTimer.Interval = 10
        PitchUpdateTimer.Interval = 10
        HeaveUpdateTimer.Interval = 10

        ' The rate formula is input * 2 / (time / 4) * 0.01, computed in Decimal before conversion
        ' to Double.
        dFactor = 0.01D

        If sCommand = StringTable.Strings2.GetString(6092) Then

            If chkRoll.Checked Then
                ' Raises a zero time to 1 because it is the divisor, and Decimal division by zero
                ' throws.
                If udSimRollTime.Value = 0 Then
                    udSimRollTime.Value = 1
                End If
                ' With udSimRoll = 90 and udSimRollTime = 4, this gives 90 * 2 / (4 / 4) * 0.01 =
                ' 1.8.
                _heaveValue = CDbl(udSimRoll.Value * 2 / (udSimRollTime.Value / 4) * dFactor)
                udRoll.Value = 0
                chkRoll.Enabled = False
                udRoll.Enabled = False
                udSimRoll.Enabled = False
                udSimRollTime.Enabled = False
                lblRollUpdate.Text = StringTable.Strings2.GetString(13722) & _heaveValue.ToString(StringTable.Strings2.GetString(13758)) & StringTable.Strings2.GetString(13776)
                grpUpdateRate.Visible = True
            End If

            If chkPitch.Checked Then
                If udSimPitchTime.Value = 0 Then
                    udSimPitchTime.Value = 1
                End If
                _pitchValue = CDbl(udSimPitch.Value * 2 / (udSimPitchTime.Value / 4) * dFactor)
                udPitch.Value = 0
                chkPitch.Enabled = False
                udPitch.Enabled = False
                udSimPitch.Enabled = False
                udSimPitchTime.Enabled = False
                lblPitchUpdate.Text = StringTable.Strings2.GetString(13790) & _pitchValue.ToString(StringTable.Strings2.GetString(13758)) & StringTable.Strings2.GetString(13776)
                grpUpdateRate.Visible = True
            End If

            If chkHeave.Checked Then
                If udSimHeaveMeters.Value = 0 Then
                    udSimHeaveMeters.Value = 1
                End If
                ' Uses the same formula as roll and pitch, but the meters control is the divisor
                ' here; 2 and 8 give 2 * 2 / 2 * 0.01 = 0.02.
                _heaveStep = CDbl(udSimHeave.Value * 2 / (udSimHeaveMeters.Value / 4) * dFactor)
                udHeave.Value = 0
                chkHeave.Enabled = False
                udHeave.Enabled = False
                udSimHeave.Enabled = False
                udSimHeaveMeters.Enabled = False
                lblHeaveUpdate.Text = StringTable.Strings2.GetString(13828) & _heaveStep.ToString(StringTable.Strings2.GetString(13758)) & StringTable.Strings2.GetString(13866)
                grpUpdateRate.Visible = True
            End If

            ' All three timers start even when an axis checkbox is clear, so any per-axis gating
            ' must happen in the tick handlers.
            RollUpdateTimer.Start()
            PitchUpdateTimer.Start()
            HeaveUpdateTimer.Start()

        Else

            ' Stops the timers first, so that no tick runs while the controls are being reset.
            RollUpdateTimer.Stop()
            PitchUpdateTimer.Stop()
            HeaveUpdateTimer.Stop()

            grpUpdateRate.Visible = False

            lblRollUpdate.Text = ""
            lblPitchUpdate.Text = ""
            lblHeaveUpdate.Text = ""

            chkRoll.Enabled = True
            ' Only a checked axis has its inputs re-enabled; an unchecked axis keeps its value
            ' fields disabled and gets just its checkbox back.
            If chkRoll.Checked Then
                udRoll.Enabled = True
                udSimRoll.Enabled = True
                udSimRollTime.Enabled = True
            End If

            chkPitch.Enabled = True
            If chkPitch.Checked Then
                udPitch.Enabled = True
                udSimPitch.Enabled = True
                udSimPitchTime.Enabled = True
            End If

            chkHeave.Enabled = True
            If chkHeave.Checked Then
                udHeave.Enabled = True
                udSimHeave.Enabled = True
                udSimHeaveMeters.Enabled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Ties the enabled state of the roll simulation inputs to chkRoll's current checked state.
    ''' </summary>
    Private Sub OnRateToggled(ByVal sender As Object, ByVal e As EventArgs) Handles chkSimRoll.CheckedChanged

        If chkRoll.Checked Then
            udSimRoll.Enabled = True
            udSimRollTime.Enabled = True
        Else
            udSimRoll.Enabled = False
            udSimRollTime.Enabled = False
        End If

    End Sub

    Private Sub OnRateModeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSimPitch.CheckedChanged

        If chkPitch.Checked Then
            udSimPitch.Enabled = True
            udSimPitchTime.Enabled = True
        Else
            udSimPitch.Enabled = False
            udSimPitchTime.Enabled = False
        End If

    End Sub

    Private Sub OnAxisChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSimHeave.CheckedChanged

        If chkHeave.Checked Then
            udSimHeave.Enabled = True
            udSimHeaveMeters.Enabled = True
        Else
            udSimHeave.Enabled = False
            udSimHeaveMeters.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds tlsComboDocument from the main form's dock controls that sit as documents and whose
    ''' text begins with string table entry 13288.
    ''' </summary>
    Private Function CloseDockedControls() As Boolean

        Dim bResult As Boolean
        Dim oControls() As TD.SandDock.DockControl

        ' Clearing first keeps repeated calls from adding duplicates.
        tlsComboDocument.Items.Clear()

        oControls = My.Forms.MainForm.DockManager.GetDockControls()

        For Each oControl As TD.SandDock.DockControl In oControls
            If oControl.DockSituation = TD.SandDock.DockSituation.Document Then
                ' Mid with start 1 and length 7 compares only the first seven characters of the
                ' caption.
                If Mid(oControl.Text, 1, 7) = StringTable.Strings2.GetString(13288) Then
                    tlsComboDocument.Items.Add(oControl.Text)
                    ' The combo text is reset to the first item after each add, so it ends up
                    ' showing the earliest match.
                    tlsComboDocument.Text = CStr(tlsComboDocument.Items(0))
                End If
            End If
        Next

        Return bResult

    End Function

    Private Sub RefreshDockState(ByVal sender As Object, ByVal e As EventArgs) Handles chkDynamic.CheckedChanged

        ' The list is refreshed before the count check, so the check sees the current docked
        ' documents.
        CloseDockedControls()

        If chkSelectDocument.Checked Then
            ' With no matching document, the user is told and the selection is cancelled, which
            ' also hides the combo below.
            If tlsComboDocument.Items.Count < 1 Then
                MessageBox.Show(StringTable.Strings2.GetString(13876))
                chkSelectDocument.Checked = False
            End If
        End If

        tlsComboDocument.Visible = chkSelectDocument.Checked

    End Sub

End Class
