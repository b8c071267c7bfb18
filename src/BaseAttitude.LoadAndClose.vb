' Manages the attitude document's load and close. On load it reads the first general-settings row,
' lists pending serial ports and zeroes heave, pitch and roll. On closing, the AutoCloseAttitude
' and ConfirmAttitude settings decide whether the attitude timer stops, the listener closes and
' LoadAttitudeRows runs. The _closeConfirmed flag tells the shared tail whether that shutdown
' already happened. Finally, an instrument-tree node is added for the matching attitude row.
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Imports TD.SandDock

Partial Public Class BaseAttitude
    Inherits UserTabbedDocument

    Private _rollValue As Double

    Private Sub HandleDockControlClosing(ByVal sender As Object, ByVal e As DockControlClosingEventArgs) Handles MyBase.Closing

        Dim l_objResult As DialogResult
        Dim l_lstNodes() As TreeNode
        Dim l_nodeNew As TreeNode

        ' This branch runs only when ConfirmAttitude is off, so it never overlaps the prompt
        ' below; it acts like a "Yes" answer, including LoadAttitudeRows.
        If _generalSettings.AutoCloseAttitude AndAlso Not _generalSettings.ConfirmAttitude Then
            Me._closeConfirmed = True
            Me.timerAttitude.Stop()
            CloseListener(_listenPort, Me.Text)
            LoadAttitudeRows()
        End If

        If _generalSettings.ConfirmAttitude Then
            l_objResult = MessageBox.Show("Confirm close " & Me.Text, "Confirm Close", MessageBoxButtons.YesNoCancel)

            ' Cancel sets e.Cancel and leaves before any timer is stopped, so the document stays
            ' open and keeps receiving.
            If l_objResult = DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf l_objResult = DialogResult.Yes Then
                Me._closeConfirmed = True
                Me.timerAttitude.Stop()
                CloseListener(_listenPort, Me.Text)
                LoadAttitudeRows()
            ElseIf l_objResult = DialogResult.No Then
                Me._closeConfirmed = True
                Me.timerAttitude.Stop()
                CloseListener(_listenPort, Me.Text)
            End If
        End If

        Me.timerUpdateRoll.Stop()
        Me.timerUpdatePitch.Stop()
        Me.timerUpdateHeave.Stop()
        ' If neither setting chose a path, the flag is still unset, so the listener is closed
        ' here; otherwise this is skipped to avoid closing it twice.
        If Not Me._closeConfirmed Then
            Me.timerAttitude.Stop()
            CloseListener(_listenPort, Me.Text)
        End If

        For Each r As dsInstruments.dtAttitudeRow In Astronomy.AngleConverter.AttitudeTable.Rows
            If r.Alias = Me.Text Then
                l_lstNodes = My.Forms.frmMain.tvwInstruments.Nodes.Find(StringTable.Strings2.GetString(12898), True)
                ' Nodes.Find searches every level; the attitude folder must exist, or indexing the
                ' empty result throws.
                My.Forms.frmMain.tvwInstruments.SelectedNode = l_lstNodes(0)
                l_nodeNew = New TreeNode()
                l_nodeNew.Name = Me.Text
                ' With a title of "Gyro" and port 5000, the node text is "Gyro (5000)" while its
                ' Name stays "Gyro".
                l_nodeNew.Text = Me.Text & " (" & Me.ListenPort.ToString() & ")"
                My.Forms.frmMain.tvwInstruments.SelectedNode.Nodes.Add(l_nodeNew)
                My.Forms.frmMain.tvwInstruments.Sort()
                Exit For
            End If
        Next
    End Sub

    Private Sub HandleLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no settings rows, _generalSettings keeps whatever value it already held.
        If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            _generalSettings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        For Each l_objPort As SerialPort In Astronomy.AngleConverter.PendingPorts
            Me.cboComPort.Items.Add(l_objPort.PortName)
        Next

        Astronomy.AngleConverter.ConvertValue(Me.cboComPort)

        CloseDockedControls()
        Me.lblStatus.Text = "System ready"
        PopulateAttitudeFields()
        My.Forms.frmMain.udCourse.Value = Me.udHeading.Value
        _heaveValue = 0
        _pitchValue = 0
        _rollValue = 0
    End Sub

    ''' <summary>
    ''' Rebuilds the heading-source list from document-docked controls whose title begins with
    ''' "Com", resetting the combo text to the first item on each match; no value is returned, so
    ''' the result is False.
    ''' </summary>
    Private Function TryCloseDockedControls() As Boolean
        Dim l_objControl As DockControl
        Dim l_arrControls() As DockControl
        Dim i As Integer

        Me.cboHeadingSource.Items.Clear()
        l_arrControls = My.Forms.frmMain.sandDockManager.GetDockControls()
        For i = 0 To l_arrControls.Length - 1
            l_objControl = l_arrControls(i)
            If l_objControl.DockSituation = DockSituation.Document Then
                If Mid(l_objControl.Text, 1, 3) = "Com" Then
                    Me.cboHeadingSource.Items.Add(l_objControl.Text)
                    Me.cboHeadingSource.Text = CStr(Me.cboHeadingSource.Items(0))
                End If
            End If
        Next
    End Function
End Class
