' Keeps option controls in step with their checkboxes and radio button by enabling or showing the
' dependent control whenever its trigger's checked state changes. The dynamic-heading checkbox
' also rebuilds the heading list from the main form's document tabs and refuses to stay checked
' when that list is empty.
Partial Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub OnStartButtonClick(sender As Object, e As EventArgs) Handles optP.CheckedChanged
        If optP.Checked Then
            strP.Enabled = True
        Else
            strP.Enabled = False
        End If
    End Sub

    Private Sub OnHeadingLinkChanged(sender As Object, e As EventArgs) Handles chkVHW.CheckedChanged
        If chkVHW.Checked Then
            grpLinkToHeading.Visible = True
        Else
            grpLinkToHeading.Visible = False
        End If
    End Sub

    Private Function IsAnyControlFloating() As Boolean
        ' Clearing first keeps the list from gaining duplicates, since every check change rebuilds
        ' it.
        cmbAvailableHeading.Items.Clear()
        For Each dc As TD.SandDock.DockControl In My.Forms.MainForm.SandDockManager1.GetDockControls()
            If dc.DockSituation = TD.SandDock.DockSituation.Document Then
                ' Only the first seven characters of each tab title are compared with the
                ' string-table entry.
                If Mid(dc.TabText, 1, 7) = StringTable.Strings2.GetString(13288) Then
                    cmbAvailableHeading.Items.Add(dc.TabText)
                    ' This is reassigned on each match, but it always selects the first item.
                    cmbAvailableHeading.Text = CStr(cmbAvailableHeading.Items(0))
                End If
            End If
        Next
    End Function

    Private Sub OnRefreshButtonClick(sender As Object, e As EventArgs) Handles chkDynamic.CheckedChanged
        IsAnyControlFloating()
        If chkDynamic.Checked Then
            If cmbAvailableHeading.Items.Count < 1 Then
                MsgBox(StringTable.Strings2.GetString(13876))
                chkDynamic.Checked = False
            End If
        End If
        cmbAvailableHeading.Visible = chkDynamic.Checked
    End Sub

End Class
