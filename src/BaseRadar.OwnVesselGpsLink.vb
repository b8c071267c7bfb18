' Copies own-vessel course, speed, latitude and longitude from another open document tab into this
' radar's own-vessel inputs, and switches groups of inputs on or off. RestoreDockState reads the
' main form's dock manager and looks for a document tab whose tab text equals cmbDocument's text.
' It then walks that tab's child controls by looked-up keys to find the source fields. The first
' three characters of the tab name choose which control layout to read. The two checkbox handlers
' pass their checked state to the enable helpers.
Imports TD.SandDock

Partial Public Class BaseRadar
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Whether a matching tab supplied values decides the final state of chkLinkOwnVessel, so a
    ''' link that finds nothing unchecks itself.
    ''' </summary>
    Private Sub RestoreDockState()
        Dim found As Boolean = False
        Try
            If Me.chkLinkOwnVessel.Checked Then
                ' Mid(text, 1, 3) returns the whole text when it is shorter than three characters,
                ' so "AB" is compared as "AB".
                If Mid(Me.cmbDocument.Text, 1, 3) = StringTable.Strings2.GetString(8330) Then
                    Dim docs As DockControl() = My.Forms.frmMain.SandDockManager1.GetDockControls()
                    For Each doc As DockControl In docs
                        If doc.DockSituation = DockSituation.Document Then
                            ' found is cleared for each candidate tab, and Exit For stops the scan
                            ' at the first tab that succeeds.
                            found = False
                            If doc.TabText = Me.cmbDocument.Text Then
                                Dim source As DockControl = doc
                                Me.udOwnCourse.Value = CDec(source.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8362)).Text)
                                Me.udOwnSpeed.Value = CDec(source.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(8382)).Text)
                                Me.mtxOwnLatitude.Text = source.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1674)).Text
                                Me.mtxOwnLongitude.Text = source.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(1638)).Text
                                found = True
                                Exit For
                            End If
                        End If
                    Next
                End If

                ' This block is a separate If, not an ElseIf, so both prefix checks run against
                ' the same text.
                If Mid(Me.cmbDocument.Text, 1, 3) = StringTable.Strings2.GetString(6740) Then
                    Dim docs As DockControl() = My.Forms.frmMain.SandDockManager1.GetDockControls()
                    Dim target As DockControl = Nothing
                    For Each doc As DockControl In docs
                        If doc.DockSituation = DockSituation.Document Then
                            found = False
                            If doc.TabText = Me.cmbDocument.Text Then
                                target = doc
                                ' The tab's Tag selects which intermediate child container holds
                                ' the four fields. The Tag is compared as a string through late
                                ' binding.
                                If target.Tag = StringTable.Strings2.GetString(6632) Then
                                    Me.udOwnCourse.Value = CDec(target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1900)).Text)
                                    Me.udOwnSpeed.Value = CDec(target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1848)).Text)
                                    Me.mtxOwnLatitude.Text = target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1674)).Text
                                    Me.mtxOwnLongitude.Text = target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(202)).Controls(StringTable.Strings2.GetString(1638)).Text
                                    found = True
                                    Exit For
                                ElseIf target.Tag = StringTable.Strings2.GetString(9696) Then
                                    Me.udOwnCourse.Value = CDec(target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1900)).Text)
                                    Me.udOwnSpeed.Value = CDec(target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1848)).Text)
                                    Me.mtxOwnLatitude.Text = target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1674)).Text
                                    Me.mtxOwnLongitude.Text = target.Controls(StringTable.Strings2.GetString(130)).Controls(StringTable.Strings2.GetString(8446)).Controls(StringTable.Strings2.GetString(1638)).Text
                                    found = True
                                    Exit For
                                Else
                                    ' A tab whose Tag matches neither layout is dropped, and the
                                    ' scan goes on to later tabs with the same text.
                                    target = Nothing
                                End If
                            End If
                        End If
                    Next
                End If
            End If
            ' If the checkbox started unchecked, found is still False here, so the write leaves it
            ' unchecked.
            Me.chkLinkOwnVessel.Checked = found
        Catch ex As Exception
            ' On any failure the user sees a single message, and the link checkbox keeps its
            ' previous state.
            MsgBox(StringTable.Strings2.GetString(39366))
        End Try
    End Sub

    Private Sub UpdateControlStates(ByVal enable As Boolean)
        Me.udBearing.Enabled = enable
        Me.udBearingOffset.Enabled = enable
        Me.udDistance.Enabled = enable
        Me.udCpaDistance.Enabled = enable
        Me.udCpaTime.Enabled = enable
        Me.cmbOwnVesselSource.Enabled = enable
        ' The own-vessel group is enabled only when enable is True and the source selection equals
        ' the looked-up string. Otherwise the group stays disabled even while its selector is
        ' enabled.
        If Me.cmbOwnVesselSource.Text = StringTable.Strings2.GetString(38004) And enable Then
            Me.grpOwnVessel.Enabled = True
        Else
            Me.grpOwnVessel.Enabled = False
        End If
    End Sub

    Private Sub UpdateStatusControls(ByVal enable As Boolean)
        Me.udOwnHeading.Enabled = enable
        Me.udRateOfTurn.Enabled = enable
        Me.udOwnSet.Enabled = enable
        Me.udOwnDrift.Enabled = enable
        Me.lblStatus.Enabled = enable
        Me.cmbHeadingStatus.Enabled = enable
    End Sub

    ''' <summary>
    ''' Enables the heading, turn-rate, set, drift and status inputs only while chkOSD is checked.
    ''' </summary>
    Private Sub OnPanelLayoutChanged(sender As Object, e As EventArgs) Handles chkOsd.CheckedChanged
        If Me.chkOSD.Checked Then
            Me.UpdateStatusControls(True)
        Else
            Me.UpdateStatusControls(False)
        End If
    End Sub

    ''' <summary>
    ''' grpTLB follows chkTLB's checked state.
    ''' </summary>
    Private Sub OnDockControlActivated(sender As Object, e As EventArgs) Handles chkTlb.CheckedChanged
        If Me.chkTLB.Checked Then
            Me.grpTLB.Enabled = True
        Else
            Me.grpTLB.Enabled = False
        End If
    End Sub
End Class
