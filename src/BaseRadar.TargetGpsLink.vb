' Copies course, speed, latitude and longitude from another open document into this radar's own
' inputs when linking is turned on. The source is found by walking the main form's dock manager,
' taking only document-situated dock controls, and matching each tab caption against the text
' selected in cmbSource. The first three characters of that text pick the search branch, and in
' the second branch the dock control's Tag picks which container holds the values. The values are
' reached through child controls looked up by name. chkLinked ends checked only if a source was
' found and read.
Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Does nothing unless chkLinked is checked; in that case flag stays False and the checkbox is
    ''' just set False again at the end. If reading the source fails, for example a named child
    ''' control is absent or CDec gets non-numeric text, control jumps to the Catch, a message is
    ''' shown and chkLinked keeps its current state.
    ''' </summary>
    Private Sub LayoutDockControls()

        Dim flag As Boolean = False
        Dim baseradarDock As TD.SandDock.DockControl
        Dim gg As TD.SandDock.DockControl

        Try
            If chkLinked.Checked Then

                ' The three-character prefix of the selected source decides which kind of document
                ' is searched, and so which chain of named child controls is read.
                If Mid(cmbSource.Text, 1, 3) = StringTable.Strings2.GetString(8330) Then

                    'checking the dockcontrol of MDI is exist for the radarbase
                    Dim dockcontrols As TD.SandDock.DockControl() = My.Forms.MainForm.SandDockManager1.GetDockControls()

                    For Each dockcontrol1 As TD.SandDock.DockControl In dockcontrols

                        If dockcontrol1.DockSituation = TD.SandDock.DockSituation.Document Then
                            ' flag is reset for each document tab, so it is True at the end only
                            ' if the matching tab was read in full.
                            flag = False

                            ' The whole tab caption must equal the combo text, and the loop stops
                            ' at the first match.
                            If dockcontrol1.TabText = cmbSource.Text Then
                                baseradarDock = dockcontrol1

                                ' Course and speed are converted with CDec for the up-down
                                ' controls, while the position is copied as plain text into the
                                ' masked boxes.
                                udCourse.Value = CDec(baseradarDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8362)).Text)
                                udSpeed.Value = CDec(baseradarDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8382)).Text)
                                mtbLatitude.Text = baseradarDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1674)).Text
                                mtbLongitude.Text = baseradarDock.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1638)).Text

                                flag = True
                                Exit For
                            End If
                        End If

                    Next
                End If

                ' Same search as above, but for this prefix the values sit one container deeper,
                ' and that container depends on the Tag.
                If Mid(cmbSource.Text, 1, 3) = StringTable.Strings2.GetString(6740) Then

                    Dim dockcontrols2 As TD.SandDock.DockControl() = My.Forms.MainForm.SandDockManager1.GetDockControls()

                    For Each dockcontrol2 As TD.SandDock.DockControl In dockcontrols2

                        If dockcontrol2.DockSituation = TD.SandDock.DockSituation.Document Then
                            flag = False

                            If dockcontrol2.TabText = cmbSource.Text Then
                                gg = dockcontrol2

                                ' The two accepted Tag values differ only in the middle container
                                ' that is looked up. The leaf names read under it are the same in
                                ' both cases.
                                If gg.Tag = StringTable.Strings2.GetString(6632) Then
                                    udCourse.Value = CDec(gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1900)).Text)
                                    udSpeed.Value = CDec(gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1848)).Text)
                                    mtbLatitude.Text = gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1674)).Text
                                    mtbLongitude.Text = gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1638)).Text

                                    flag = True
                                    Exit For
                                ElseIf gg.Tag = StringTable.Strings2.GetString(9696) Then
                                    udCourse.Value = CDec(gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1900)).Text)
                                    udSpeed.Value = CDec(gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1848)).Text)
                                    mtbLatitude.Text = gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1674)).Text
                                    mtbLongitude.Text = gg.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1638)).Text

                                    flag = True
                                    Exit For
                                Else
                                    ' A matching tab with any other Tag is skipped and the loop
                                    ' goes on, so flag stays False unless a later tab matches.
                                    gg = Nothing
                                End If
                            End If
                        End If

                    Next
                End If

            End If

            ' Leaves the link checked only when values were actually copied, so the checkbox shows
            ' whether this radar is really tied to a source.
            chkLinked.Checked = flag

        Catch ex As Exception
            MsgBox(StringTable.Strings2.GetString(39256))
        End Try

    End Sub

End Class
