Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents cmbOwnVesselGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkOwnVesselLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents udOwnSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents udOwnCourse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbOwnVesselSpeedRef As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOwnVesselCourseRef As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents udOwnDrift As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents udOwnSet As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkOSD As System.Windows.Forms.CheckBox
    Friend WithEvents cmbHeadingStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbLabel As System.Windows.Forms.TextBox
    Friend WithEvents chkTLB As System.Windows.Forms.CheckBox
    Friend WithEvents PositionUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents timerRadar As System.Windows.Forms.Timer

    ''' <summary>
    ''' Row index sent, together with the tab text, to ForwardIntegerMessage whenever the tab
    ''' closes.
    ''' </summary>
    Private _vesselRowIndex As Integer
    ''' <summary>
    ''' Set by whichever close branch runs first, so the fallback block below sees it and does not
    ''' stop the timer or forward the message a second time.
    ''' </summary>
    Private _closeRequested As Boolean

    ''' <summary>
    ''' Runs as the docked tab closes. It stops the radar timer, forwards the row index and tab
    ''' text, then re-adds the radar's node to the instruments tree. Save settings decide whether
    ''' LoadRadarRows is also called.
    ''' </summary>
    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing

        Dim result As DialogResult

        ' Saves without asking, unless the user is to be asked.
        If CBool(GetSaveAlwaysSetting(_settings)) AndAlso Not CBool(GetSaveAskSetting(_settings)) Then
            ' The flag is set before StopTimer so that the later blocks treat this close as
            ' handled.
            _closeRequested = True
            StopTimer(ReadRadarState(Me))
            ForwardIntegerMessage(_vesselRowIndex, GetDockTabText(Me))
            LoadRadarRows()
        End If

        ' When both the save-always and save-ask settings are on, the block above is skipped and
        ' the user is asked instead.
        If CBool(GetSaveAskSetting(_settings)) Then
            result = MessageBox.Show(StringTable.Strings2.GetString(6666) & GetDockTabText(Me) & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)
            ' Cancel keeps the tab open and exits before the tree step, so the radar is not put
            ' back in the tree.
            If result = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf result = Windows.Forms.DialogResult.Yes Then
                _closeRequested = True
                StopTimer(ReadRadarState(Me))
                ForwardIntegerMessage(_vesselRowIndex, GetDockTabText(Me))
                LoadRadarRows()
            ElseIf result = Windows.Forms.DialogResult.No Then
                _closeRequested = True
                StopTimer(ReadRadarState(Me))
                ForwardIntegerMessage(_vesselRowIndex, GetDockTabText(Me))
            End If
        End If

        ' Reached unset only when neither save setting led to a branch above. The close then
        ' proceeds without LoadRadarRows.
        If Not _closeRequested Then
            _closeRequested = True
            StopTimer(ReadRadarState(Me))
            ForwardIntegerMessage(_vesselRowIndex, GetDockTabText(Me))
        End If

        'Looks up the radar and puts it back in the instruments tree
        For Each radar As dsInstruments.dtRadarRow In GetTableRows(Astronomy.AngleConverter.RadarTable)
            ' The radar is matched by the tab text, and only the first match is added back.
            If GetRadarId(radar) = GetDockTabText(Me) Then
                ' Find with searchAllChildren set to True searches every level of the tree for
                ' nodes whose key matches, not only the root nodes.
                Dim found As TreeNode() = CType(GetInstrumentsTree(GetMainForm(GetSharedProvider())).Nodes.Find(StringTable.Strings2.GetString(36856), True), TreeNode())
                ' found(0) requires the parent node to exist in the tree.
                GetInstrumentsTree(GetMainForm(GetSharedProvider())).SelectedNode = found(0)

                Dim newNode As New TreeNode
                ' The node key is the tab text, the same value the loop matches against
                ' GetRadarId. Key-based lookups can therefore find this radar's node again.
                newNode.Name = GetDockTabText(Me)
                ' The display text joins the tab text and the current label text box contents with
                ' two string-table pieces.
                newNode.Text = GetDockTabText(Me) & StringTable.Strings2.GetString(6756) & GetLabelTextBox(Me).Text & StringTable.Strings2.GetString(6764)

                ' The node is added under the selected node, which the previous step set to the
                ' first found match.
                GetInstrumentsTree(GetMainForm(GetSharedProvider())).SelectedNode.Nodes.Add(newNode)
                ' Sorting places the new node in order among its siblings.
                GetInstrumentsTree(GetMainForm(GetSharedProvider())).Sort()

                Exit Sub
            End If
        Next

    End Sub

End Class
