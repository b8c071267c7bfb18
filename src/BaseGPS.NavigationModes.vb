' Keeps a GPS document tab's controls in step with its mode radio buttons, check boxes, combo box
' and satellite lists. It enables or disables inputs on this tab and on the main form, and fills
' text boxes with zero, copied values or a shared table string. Several handlers share the same
' CheckedChanged events, so one radio change runs more than one of them. Each handler reads the
' current radio states and ignores sender. The sync option scans the main form's documents and
' writes both AngleConverter.Reconnecting and the shared IsSlave flag. Two helpers do trigonometry
' on course and distance values.
Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Shared by every instance of the class; in this code only ArrangeDockControls sets it, true
    ''' when the slave radio is checked.
    ''' </summary>
    Public Shared IsSlave As Boolean
    ''' <summary>
    ''' Together with the next two fields, filled from the UdAlt up/down controls by
    ''' LoadAltitudeState.
    ''' </summary>
    Private GroundSpeed As Decimal
    Private TargetCourse As Decimal
    Private TargetDistance As Decimal
    Private CurrentAltState As BaseGPS.altState

    ''' <summary>
    ''' Frame4 is disabled whenever RadioButton1 is checked. With RadioButton2 checked, the four
    ''' input controls and TextBox3/TextBox5 are enabled and seeded; otherwise they are disabled and
    ''' show table string 30800.
    ''' </summary>
    Private Sub UpdateDockState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNavigate.CheckedChanged, rbNormal.CheckedChanged
        If IsRadioButtonChecked(GetRadioButton1(Me)) Then
            SetEnabled(GetFrame4(Me), False)
        Else
            SetEnabled(GetFrame4(Me), True)
        End If
        If IsRadioButtonChecked(GetRadioButton2(Me)) Then
            SetEnabled(GetInputControl1(Me), True)
            SetEnabled(GetInputControl2(Me), True)
            SetEnabled(GetInputControl3(Me), True)
            SetEnabled(GetInputControl4(Me), True)
            SetText(GetTextBox4(Me), IntToText(0))
            ' Both TextBox2 and TextBox3 start from TextBox1's current text, while TextBox4 and
            ' TextBox5 start at 0.
            SetText(GetTextBox2(Me), GetTextBoxText(GetTextBox1(Me)))
            SetEnabled(GetTextBox5(Me), True)
            SetText(GetTextBox5(Me), IntToText(0))
            SetEnabled(GetTextBox3(Me), True)
            SetText(GetTextBox3(Me), GetTextBoxText(GetTextBox1(Me)))
        Else
            SetEnabled(GetInputControl1(Me), False)
            SetEnabled(GetInputControl2(Me), False)
            SetEnabled(GetInputControl3(Me), False)
            SetEnabled(GetInputControl4(Me), False)
            SetText(GetTextBox4(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox2(Me), StringTable.Strings2.GetString(30800))
            SetEnabled(GetTextBox5(Me), False)
            SetText(GetTextBox5(Me), StringTable.Strings2.GetString(30800))
            SetEnabled(GetTextBox3(Me), False)
            SetText(GetTextBox3(Me), StringTable.Strings2.GetString(30800))
        End If
    End Sub

    ''' <summary>
    ''' When RadioButton3 is checked, its own inputs are disabled together with the main form's
    ''' course and rudder groups; unchecking re-enables all four.
    ''' </summary>
    Private Sub RefreshPanelVisibility(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAuto.CheckedChanged
        If IsRadioButtonChecked(GetRadioButton1(Me)) Then
            SetEnabled(GetFrame4(Me), False)
        Else
            SetEnabled(GetFrame4(Me), True)
        End If
        If IsRadioButtonChecked(GetRadioButton3(Me)) Then
            SetEnabled(GetInputControl5(Me), False)
            SetEnabled(GetCourseGroup(GetMainForm(GetSharedContext())), False)
            SetEnabled(GetRudderGroup(GetMainForm(GetSharedContext())), False)
            SetEnabled(GetRudderTextBox(Me), False)
        Else
            SetEnabled(GetInputControl5(Me), True)
            SetEnabled(GetRudderTextBox(Me), True)
            SetEnabled(GetCourseGroup(GetMainForm(GetSharedContext())), True)
            SetEnabled(GetRudderGroup(GetMainForm(GetSharedContext())), True)
        End If
    End Sub

    Private Sub ResetDisplayText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAuto.CheckedChanged, rbNavigate.CheckedChanged
        ' Or evaluates both checks. Either mode being checked reloads the file; any other state
        ' clears the displays and both path labels.
        If IsRadioButtonChecked(GetRadioButton3(Me)) Or IsRadioButtonChecked(GetRadioButton2(Me)) Then
            ImportGpsFile()
        Else
            SetText(GetTextBox1(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox6(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox4(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox2(Me), StringTable.Strings2.GetString(30800))
            SetLabelText(GetHiddenFilePathLabel(Me), "")
            SetToolStripItemText(GetWplPathLabel(GetMainForm(GetSharedContext())), "")
        End If
    End Sub

    ''' <summary>
    ''' Handles only the slave radio's changes; the checks below run when it is checked, and the
    ''' enable block further down runs either way.
    ''' </summary>
    Private Sub ArrangeDockControls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSync.CheckedChanged
        If IsRadioButtonChecked(GetSlaveRadioButton(Me)) Then
            ' Compares the first four characters of this tab's text with table string 33576. If
            ' they match, slave mode is refused and RadioButton1 is selected; Return skips the
            ' enable block below.
            If CompareStringsWithOption(GetSubstring(GetDockControlTabText(Me), 1, 4), StringTable.Strings2.GetString(33576), False) = 0 Then
                ShowMessageBox(StringTable.Strings2.GetString(34600), StringTable.Strings2.GetString(34662), MessageBoxButtons.OK)
                SetRadioButtonChecked(GetRadioButton1(Me), True)
                Return
            End If
            ' Reset before the scan, so the flag ends true only if some document-docked control's
            ' tab text starts with the same four characters. Exit For stops at the first such
            ' match.
            Astronomy.AngleConverter.Reconnecting = False
            Dim dockControls As DockControl() = ListDockControls(InvokeMainUpdate(GetMainForm(GetSharedContext())))
            For Each document As DockControl In dockControls
                If ReadDockSituation(document) = DockSituation.Document Then
                    If CompareStringsWithOption(GetSubstring(GetDockControlTabText(document), 1, 4), StringTable.Strings2.GetString(33576), False) = 0 Then
                        Astronomy.AngleConverter.Reconnecting = True
                        Exit For
                    End If
                End If
            Next
            ' If no match was found, the warning appears and RadioButton1 is selected. Execution
            ' then falls through to the next If.
            If Not Astronomy.AngleConverter.Reconnecting Then
                ShowMessageBox(StringTable.Strings2.GetString(33994), StringTable.Strings2.GetString(34086), MessageBoxButtons.OK)
                If Not IsRadioButtonChecked(GetRadioButton1(Me)) Then
                    SetRadioButtonChecked(GetRadioButton1(Me), True)
                End If
            End If
        End If
        ' Reads the slave radio again. If the revert above has unchecked it, the else branch
        ' re-enables the main form groups. If it is still checked, the four groups are locked,
        ' IsSlave is set, and the displays are cleared.
        If IsRadioButtonChecked(GetSlaveRadioButton(Me)) Then
            SetEnabled(GetVelocityGroup(GetMainForm(GetSharedContext())), False)
            SetEnabled(GetRudderGroup(GetMainForm(GetSharedContext())), False)
            SetEnabled(GetAltitudeGroup(GetMainForm(GetSharedContext())), False)
            SetEnabled(GetCourseGroup(GetMainForm(GetSharedContext())), False)
            IsSlave = True
            SetText(GetTextBox1(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox6(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox4(Me), StringTable.Strings2.GetString(30800))
            SetText(GetTextBox2(Me), StringTable.Strings2.GetString(30800))
            SetLabelText(GetHiddenFilePathLabel(Me), "")
            SetToolStripItemText(GetWplPathLabel(GetMainForm(GetSharedContext())), "")
            SetEnabled(GetFrame4(Me), False)
        Else
            SetEnabled(GetVelocityGroup(GetMainForm(GetSharedContext())), True)
            SetEnabled(GetRudderGroup(GetMainForm(GetSharedContext())), True)
            SetEnabled(GetAltitudeGroup(GetMainForm(GetSharedContext())), True)
            SetEnabled(GetCourseGroup(GetMainForm(GetSharedContext())), True)
            IsSlave = False
        End If
    End Sub

    ''' <summary>
    ''' Returns sin(target course minus first course, in degrees) times the target leg's distance.
    ''' Example: courses 90 and 60 with distance 10 give sin 30° × 10 = 5. Swapping the courses
    ''' gives -5.
    ''' </summary>
    Private Function ComputeAngularDistance(ByVal first As CourseAndDistance.DecPos, ByVal origin As CourseAndDistance.DecPos, ByVal target As CourseAndDistance.DecPos) As Double
        Dim firstLeg As New CourseAndDistance(first, origin)
        Dim targetLeg As New CourseAndDistance(target, origin)
        Return ComputeSine(ToDoubleValue(SubtractValues(ReadCourse(targetLeg), ReadCourse(firstLeg))) * Math.PI / 180.0) * ToDoubleValue(ReadDistance(targetLeg))
    End Function

    ''' <summary>
    ''' Multiplies value by the cosine of the absolute angle difference; the constant is π/180.
    ''' Example: value 10 with angles 30 and 90 gives cos 60° × 10 = 5.
    ''' </summary>
    Private Function ScaleByCosine(ByVal value As Double, ByVal angle1 As Double, ByVal angle2 As Double) As Double
        Dim difference As Double = AbsoluteValue(angle1 - angle2)
        ' Subtracts 360 only once. Cosine is even and periodic, so 370 becoming 10 does not change
        ' the result.
        If difference >= 360.0 Then
            difference -= 360.0
        End If
        Return value * ComputeCosine(0.017453292519943295 * difference)
    End Function

    ''' <summary>
    ''' Every change to DateTimePicker2 is copied into DateTimePicker1.
    ''' </summary>
    Private Sub SyncLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        SetDateTimePickerValue(GetDateTimePicker1(Me), GetDateTimePickerValue(GetDateTimePicker2(Me)))
    End Sub

    ''' <summary>
    ''' Acts only when the box becomes checked: it captures the three second counts and restarts the
    ''' cycle at Climb. Unchecking leaves the fields as they were.
    ''' </summary>
    Private Sub LoadAltitudeState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAltLoop.CheckedChanged
        If IsCheckBoxChecked(GetAltLoopCheckBox(Me)) Then
            Me.GroundSpeed = GetNumericUpDownValue(GetUdAltIncreaseSeconds(Me))
            Me.TargetCourse = GetNumericUpDownValue(GetUdAltDecreaseSeconds(Me))
            Me.TargetDistance = GetNumericUpDownValue(GetUdAltLevelSeconds(Me))
            Me.CurrentAltState = BaseGPS.altState.Climb
        End If
    End Sub

    Private Sub UpdateEnableState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRMCmode.SelectedIndexChanged
        ' InputControl6 is enabled only when the combo text equals table string 124 or 11082.
        If CompareStringsWithOption(GetControlText(GetComboBox1(Me)), StringTable.Strings2.GetString(124), False) = 0 Or CompareStringsWithOption(GetControlText(GetComboBox1(Me)), StringTable.Strings2.GetString(11082), False) = 0 Then
            SetEnabled(GetInputControl6(Me), True)
        Else
            SetEnabled(GetInputControl6(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' When the satellite count in TbSats parses above 11, the item just selected is unchecked. The
    ''' refresh then runs in every case.
    ''' </summary>
    Private Sub UpdateCheckState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGPS.SelectedIndexChanged
        If ParseDoubleValue(GetTextBoxText(GetTbSats(Me))) > 11 Then
            SetCheckState(GetCheckedListBox1(Me), GetSelectedIndex(GetCheckedListBox1(Me)), CheckState.Unchecked)
        End If
        Me.RefreshSelection()
    End Sub

    ''' <summary>
    ''' Same rule as UpdateCheckState, applied to the second checked list.
    ''' </summary>
    Private Sub UpdateCheckStates(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWAAS.SelectedIndexChanged
        If ParseDoubleValue(GetTextBoxText(GetTbSats(Me))) > 11 Then
            SetCheckState(GetCheckedListBox2(Me), GetSelectedIndex(GetCheckedListBox2(Me)), CheckState.Unchecked)
        End If
        Me.RefreshSelection()
    End Sub

    ''' <summary>
    ''' Switching satellite tabs re-runs the same refresh as the two list handlers.
    ''' </summary>
    Private Sub ResetSelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSatellites.SelectedIndexChanged
        Me.RefreshSelection()
    End Sub

End Class
