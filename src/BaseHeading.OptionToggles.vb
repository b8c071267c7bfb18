' Keeps the heading form's controls in step with its checkboxes and option button: each handler
' reads the control that raised it and shows, hides or enables the controls that depend on it.
' Neither dynamic-course checkbox stays checked while its GPS list is empty.
Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub HandleStartClick(sender As Object, e As EventArgs) Handles chkDynamic.CheckedChanged
        TryCloseDockControls()
        If chkDynamic.Checked Then
            ' Clearing the box here raises CheckedChanged again; that nested run sees it
            ' unchecked, skips this test and hides the label and list, then this run hides them
            ' again.
            If cmbAvailableGPS.Items.Count < 1 Then
                MessageBox.Show("")
                chkDynamic.Checked = False
            End If
        End If
        lblCopyCourse.Visible = chkDynamic.Checked
        cmbAvailableGPS.Visible = chkDynamic.Checked
    End Sub

    Private Sub HandleStopClick(sender As Object, e As EventArgs) Handles chkDynamicMagnetic.CheckedChanged
        CheckDockControls()
        If chkDynamicMagnetic.Checked Then
            ' Same empty-list guard as the other dynamic box; the reset re-enters this handler
            ' once.
            If cmbAvailableGPSMagnetic.Items.Count < 1 Then
                MessageBox.Show("")
                chkDynamicMagnetic.Checked = False
            End If
        End If
        lblCopyCourseMagnetic.Visible = chkDynamicMagnetic.Checked
        cmbAvailableGPSMagnetic.Visible = chkDynamicMagnetic.Checked
    End Sub

    Private Sub SyncDockState(sender As Object, e As EventArgs) Handles optP.CheckedChanged
        If optP.Checked Then
            strP.Enabled = True
        Else
            strP.Enabled = False
        End If
    End Sub

    Private Sub UpdateRsaVisibility(sender As Object, e As EventArgs) Handles RsaCheckBox.CheckedChanged
        ' Only the Checked state shows the rudder controls; Indeterminate hides them just as
        ' Unchecked does.
        If RsaCheckBox.CheckState = CheckState.Checked Then
            lblRSArudder.Visible = True
            cmbRSArudder.Visible = True
        Else
            lblRSArudder.Visible = False
            cmbRSArudder.Visible = False
        End If
    End Sub

    Private Sub OnBlankEvent(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnBlankEventTwo(sender As Object, e As EventArgs)
    End Sub

End Class
