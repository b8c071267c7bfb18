' Three timer handlers swing the roll, pitch and heave up-down values back and forth between the
' negative and positive limits set in the matching sim up-downs, each only while its checkbox is
' checked. Each tick adds a signed step, and crossing a limit flips that step's sign. Each step
' field keeps its sign between ticks, and this sets the direction.
Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Signed heave increment, negated at each limit crossing.
    ''' </summary>
    Private _heaveStep As Double

    Private Sub OnIncrementTick(ByVal e As Object, ByVal o As EventArgs) Handles timerUpdateRoll.Tick
        Dim upperLimit, lowerLimit As Double
        upperLimit = ud_sim_roll.Value
        lowerLimit = ud_sim_roll.Value * -1

        If chk_roll.Checked Then
            ' Crossing a limit undoes the step, so with limit 10, value 9 and step 2, 11 returns
            ' to 9 and the step becomes -2.
            ud_roll.Value = ud_roll.Value + _heaveValue
            If ud_roll.Value > upperLimit Then
                ud_roll.Value = ud_roll.Value - _heaveValue
                _heaveValue *= -1
            End If
            If ud_roll.Value < lowerLimit Then
                ud_roll.Value = ud_roll.Value - _heaveValue
                _heaveValue *= -1
            End If
        End If

    End Sub


    Private Sub OnRepeatTick(ByVal e As Object, ByVal o As EventArgs) Handles timerUpdatePitch.Tick
        Dim upperLimit, lowerLimit As Double
        upperLimit = ud_sim_pitch.Value
        lowerLimit = ud_sim_pitch.Value * -1

        If chk_pitch.Checked Then
            ud_pitch.Value = ud_pitch.Value + _pitchValue
            If ud_pitch.Value > upperLimit Then
                ud_pitch.Value = ud_pitch.Value - _pitchValue
                _pitchValue *= -1
            End If
            If ud_pitch.Value < lowerLimit Then
                ud_pitch.Value = ud_pitch.Value - _pitchValue
                _pitchValue *= -1
            End If
        End If

    End Sub


    Private Sub OnWheelTick(ByVal e As Object, ByVal o As EventArgs) Handles timerUpdateHeave.Tick
        Dim upperLimit, lowerLimit As Double
        upperLimit = ud_sim_heave.Value
        lowerLimit = ud_sim_heave.Value * -1

        If chk_heave.Checked Then
            ud_heave.Value = ud_heave.Value + _heaveStep
            If ud_heave.Value > upperLimit Then
                ' Heave clamps relative to the limit instead, so with limit 10 and step 2 the
                ' value becomes 8 and the step -2.
                ud_heave.Value = upperLimit - _heaveStep
                _heaveStep *= -1
            End If
            If ud_heave.Value < lowerLimit Then
                ' With limit -10 and step -2, this gives -8 and a step of 2.
                ud_heave.Value = lowerLimit - _heaveStep
                _heaveStep *= -1
            End If
        End If

    End Sub


End Class
