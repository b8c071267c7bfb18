' Keeps the main form's edit commands, file commands and the four movement group boxes (rudder,
' altitude, course, velocity) in step with whichever tabbed document the dock manager has just
' activated. The single handler first turns commands on or off depending on whether any document
' is active. It then runs a series of independent tag comparisons. Because none of them use
' ElseIf, a later matching block overwrites group-box states set by an earlier one. Where a tag
' matches, values are read from named child controls of the document, parsed with Val and copied
' into the form's shared movement controls.
Imports FenteNix.GPS
Imports FenteNix.Nema
Imports FenteNix.Car
Imports FenteNix.DS
Imports FenteNix.dsSettings.dtGeneralSettingsRow
Imports TD.SandDock
Imports Microsoft.Win32
Imports Microsoft.Win32.SafeHandles
Imports BitStream
Imports System.Text
Imports System.Data.DataTableExtensions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates the toolbar, the menus and the movement controls to match the active datapane.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RefreshDockedControls(ByVal sender As Object, ByVal e As System.EventArgs) Handles SandDockManager3.DockControlActivated
        Dim dctrActive As DockControl

        ' With no active document only the edit commands are switched off. The movement group
        ' boxes and the save, print and play buttons keep whatever state the previous activation
        ' left them in.
        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)) Is Nothing Then
            GetEditMenuItem(Me).Enabled = False
            GetCutButton(Me).Enabled = False
            GetCopyButton(Me).Enabled = False
            GetPasteButton(Me).Enabled = False
            GetDeleteButton(Me).Enabled = False
        Else
            GetEditMenuItem(Me).Enabled = True
            GetCutButton(Me).Enabled = True
            GetCopyButton(Me).Enabled = True
            GetPasteButton(Me).Enabled = True
            GetDeleteButton(Me).Enabled = True
            ' Every movement group box starts enabled here, and save, print and play start
            ' disabled. The tag checks below only narrow these defaults, and the last block to
            ' match decides a box's final state.
            SetGroupBoxEnabled(GetRudderGroupBox(Me), True)
            SetGroupBoxEnabled(GetAltitudeGroupBox(Me), True)
            SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
            SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
            GetSaveButton(Me).Enabled = False
            GetPrintButton(Me).Enabled = False
            GetPlayButton(Me).Enabled = False

            ' The active document is fetched again and cast to DockControl. Its Tag selects which
            ' of the following blocks run, and its child controls, looked up by name, supply the
            ' values.
            dctrActive = CType(GetActiveTabbedDocument(InvokeFrmMainOperation(Me)), DockControl)

            ' An exception anywhere in this block, such as a named child control that is not found
            ' being dereferenced, skips the remaining tag checks and is reported in one message
            ' box. The nested Try blocks instead swallow their own failures without any message.
            Try
                If dctrActive.Tag = StringTable.Strings2.GetString(8330) Then
                    ' For this tag, all four boxes are disabled when BaseGPS.IsSlave is set and
                    ' the tab text differs from the one listed name. The values below are still
                    ' copied in either way.
                    If dctrActive.TabText <> StringTable.Strings2.GetString(33576) AndAlso BaseGPS.IsSlave Then
                        SetGroupBoxEnabled(GetVelocityGroupBox(Me), False)
                        SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                        SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                        SetGroupBoxEnabled(GetCourseGroupBox(Me), False)
                    End If
                    ' Values come from controls nested inside one container. Replace swaps one
                    ' string-table text for another before Val parses the leading number. Val
                    ' yields 0 when the text does not start with a number, so an empty field sets
                    ' the control to 0.
                    GetAltitudeControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(20978)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8382)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    ' Course and rudder text go to Val without the Replace step used for altitude
                    ' and velocity.
                    GetCourseControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8362)).Text))
                    GetRudderControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(6392)).Text))
                    ' The waypoint-path label shows a prefix plus the field's text. When the field
                    ' is empty the label is cleared, so a previous document's path does not
                    ' linger.
                    If dctrActive.Controls(StringTable.Strings2.GetString(33024)).Text <> "" Then
                        GetWpPathStatusLabel(Me).Text = StringTable.Strings2.GetString(56788) & dctrActive.Controls(StringTable.Strings2.GetString(33024)).Text
                    Else
                        GetWpPathStatusLabel(Me).Text = ""
                    End If
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(20886) Then
                    Try
                        ' Each track bar gets the rounded integer of the same value its matching
                        ' control receives. CInt uses banker's rounding, so 12.5 becomes 12 and
                        ' 13.5 becomes 14. If any assignment throws, the Catch skips the remaining
                        ' lines, and the boxes not yet reached keep their earlier state.
                        GetRudderTrackBar(Me).Value = CInt(CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(6392)).Text)))
                        GetRudderControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(6392)).Text))
                        SetGroupBoxEnabled(GetRudderGroupBox(Me), True)
                        GetCourseTrackBar(Me).Value = CInt(CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(8362)).Text)))
                        GetCourseControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(8362)).Text))
                        SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                        GetVelocityTrackBar(Me).Value = CInt(CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(8382)).Text)))
                        GetVelocityControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(8382)).Text))
                        SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
                        GetAltitudeTrackBar(Me).Value = CInt(CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(20820)).Text)))
                        GetAltitudeControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(20820)).Text))
                        SetGroupBoxEnabled(GetAltitudeGroupBox(Me), True)
                    Catch ex As Exception
                    End Try
                End If

                ' The rudder group box caption is reset on every activation. It uses one of two
                ' texts depending on whether the tag matches the value that is tested again
                ' further down.
                If dctrActive.Tag = StringTable.Strings2.GetString(13288) Then
                    GetRudderGroupBox(Me).Text = StringTable.Strings2.GetString(56822)
                Else
                    GetRudderGroupBox(Me).Text = StringTable.Strings2.GetString(56866)
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(20578) Then
                    Try
                        ' Velocity is read from three levels of nested controls here, and only
                        ' velocity and course stay enabled.
                        GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(24898)).Controls(StringTable.Strings2.GetString(41832)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                        SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
                        SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                        SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                        SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                    Catch ex As Exception
                    End Try
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(36856) Then
                    Try
                        ' Course and velocity both come from the same two-level container. Rudder
                        ' and altitude are disabled for this tag.
                        GetCourseControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(38286)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                        GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(38182)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                        SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                        SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                        SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                        SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
                    Catch ex As Exception
                    End Try
                End If

                ' This tag keeps rudder, course and velocity enabled and disables altitude,
                ' overriding the defaults set before the Try.
                If dctrActive.Tag = StringTable.Strings2.GetString(13288) Then
                    GetRudderControl(Me).Value = CDec(Val(dctrActive.Controls(StringTable.Strings2.GetString(6392)).Text))
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), True)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
                End If

                ' Only course is read and only the course box stays enabled for this tag.
                If dctrActive.Tag = StringTable.Strings2.GetString(12898) Then
                    GetCourseControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(10910)).Controls(StringTable.Strings2.GetString(10952)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), False)
                End If

                ' This tag disables all four boxes without reading any values. The same holds for
                ' the two tags tested after the next one.
                If dctrActive.Tag = StringTable.Strings2.GetString(40220) Then
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), False)
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), False)
                End If

                ' Only course and velocity stay enabled for this tag, and no values are copied.
                If dctrActive.Tag = StringTable.Strings2.GetString(43548) Then
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), True)
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), True)
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(53682) Then
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), False)
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), False)
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(15662) Then
                    SetGroupBoxEnabled(GetVelocityGroupBox(Me), False)
                    SetGroupBoxEnabled(GetRudderGroupBox(Me), False)
                    SetGroupBoxEnabled(GetAltitudeGroupBox(Me), False)
                    SetGroupBoxEnabled(GetCourseGroupBox(Me), False)
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(6632) Then
                    ' Values for this tag come from a different container than the earlier blocks,
                    ' and no group-box states are changed.
                    GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1848)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    GetCourseControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1900)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    ' The rudder value read here is on a different scale from the rudder control
                    ' and is divided down to it below.
                    Dim intRudder As Integer = CInt(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(562)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    ' The maximum rudder comes from the first row of the general-settings table,
                    ' so that table needs at least one row.
                    Dim intMaxRudder As Integer = CInt(GetMaxRudder(CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)))
                    ' The scale is 708 divided by the maximum, rounded to an integer. With a
                    ' maximum of 35, 708 / 35 = 20.23 rounds to 20, so a raw reading of 400 shows
                    ' as 400 / 20 = 20. A maximum of 0, or one above 1416 that makes the scale
                    ' round to 0, gives an infinite or undefined quotient. That quotient fails
                    ' conversion and lands in the outer Catch.
                    Dim intRudderScale As Integer = CInt(708 / intMaxRudder)
                    GetRudderControl(Me).Value = CDec(intRudder / intRudderScale)
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(9696) Then
                    ' This tag and the next read velocity and course from the same nested path.
                    ' The next one also reads altitude, and neither changes group-box states.
                    GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1848)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    GetCourseControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1900)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                End If

                If dctrActive.Tag = StringTable.Strings2.GetString(48226) Then
                    GetVelocityControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1848)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    GetCourseControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1900)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                    GetAltitudeControl(Me).Value = CDec(Val(Replace(dctrActive.Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(20978)).Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))))
                End If
            Catch ex As Exception
                ' The message shows the failing document's tab text and tag between string-table
                ' fragments.
                MessageBox.Show(StringTable.Strings2.GetString(56946) & dctrActive.TabText & dctrActive.Tag & StringTable.Strings2.GetString(57020) & StringTable.Strings2.GetString(15740) & StringTable.Strings2.GetString(57168), StringTable.Strings2.GetString(57314), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

            ' Save and Save As are enabled only for one tag, which is also the tag that turns
            ' Delete off here. This section runs outside the Try, so it applies even after a
            ' reported failure.
            If Not (dctrActive.Tag = StringTable.Strings2.GetString(40936)) Then
                GetSaveMenuItem(Me).Enabled = False
                GetSaveAsMenuItem(Me).Enabled = False
                GetDeleteButton(Me).Enabled = True
            Else
                GetSaveMenuItem(Me).Enabled = True
                GetSaveAsMenuItem(Me).Enabled = True
                GetDeleteButton(Me).Enabled = False
            End If

            ' A second tag also has Delete turned off. This check must follow the block above,
            ' which would otherwise switch Delete back on.
            If dctrActive.Tag = StringTable.Strings2.GetString(10390) Then
                GetDeleteButton(Me).Enabled = False
            End If

            ' Save, print and play, disabled before the Try, are turned back on only for the same
            ' tag that enables Save and Save As.
            If dctrActive.Tag = StringTable.Strings2.GetString(40936) Then
                GetSaveButton(Me).Enabled = True
                GetPrintButton(Me).Enabled = True
                GetPlayButton(Me).Enabled = True
            End If

            dctrActive = Nothing
        End If
    End Sub

End Class
