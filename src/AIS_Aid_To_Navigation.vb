' Docked tab document for configuring an AIS aid-to-navigation message, with a port selector, flag
' check boxes, a tag box and a message timer. When the tab closes, the settings decide whether it
' saves silently, asks first, or does neither. Saving stops the timer on the state read from this
' form and passes the selected index and tab text to the host. Closing then adds a node for this
' tab to the main form's instruments tree.
Partial Public Class AIS_Aid_To_Navigation
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssignedModeFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkVirtualAtonFlag As System.Windows.Forms.CheckBox
    Friend WithEvents chkOffPositionInd As System.Windows.Forms.CheckBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbTag As System.Windows.Forms.TextBox
    Friend WithEvents timerMessage21 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Index passed to ForwardToHost on every save path of the closing handler.
    ''' </summary>
    Dim _selectedIndex As Integer
    Dim _hasPendingChanges As Boolean

    ''' <summary>
    ''' When save-always and save-ask are both set, only the prompt runs.
    ''' </summary>
    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        ' Silent save applies only when prompting is off. It runs the same steps as the Yes
        ' answer, including SyncTargets.
        If CBool(GetSaveAlwaysFlag(_settings)) AndAlso Not CBool(GetSaveAskFlag(_settings)) Then
            _hasPendingChanges = True
            StopTimer(ReadNavigationAidState(Me))
            ForwardToHost(_selectedIndex, GetTabText(Me))
            SyncTargets()
        End If

        If CBool(GetSaveAskFlag(_settings)) Then
            Dim result As DialogResult = MessageBox.Show(StringTable.Strings2.GetString(50362) & GetTabText(Me) & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(9730), MessageBoxButtons.YesNoCancel)
            ' Cancel aborts the close before any state, tree or flag is touched.
            If result = DialogResult.Cancel Then
                e.Cancel = True
                Return
            ElseIf result = DialogResult.Yes Then
                _hasPendingChanges = True
                StopTimer(ReadNavigationAidState(Me))
                ForwardToHost(_selectedIndex, GetTabText(Me))
                SyncTargets()
            ElseIf result = DialogResult.No Then
                _hasPendingChanges = True
                StopTimer(ReadNavigationAidState(Me))
                ForwardToHost(_selectedIndex, GetTabText(Me))
            End If
        End If

        ' Only a target row whose id equals the tab text gets a tree node. If no row matches, the
        ' tree is left unchanged.
        For Each t As dsInstruments.dtTargetRow In GetRows(Astronomy.AngleConverter.TargetTable)
            If GetTargetId(t) <> GetTabText(Me) Then
                Continue For
            End If

            Dim nodes() As TreeNode = GetInstrumentsTree(GetMainForm(GetSharedInstance())).Nodes.Find(StringTable.Strings2.GetString(6740), True)
            GetInstrumentsTree(GetMainForm(GetSharedInstance())).SelectedNode = nodes(0)

            Dim node As TreeNode = New TreeNode
            ' InStr gives a 1-based position, or 0 when absent, so the name is a number as text.
            ' For example, a match at the fourth character gives "4".
            node.Name = CStr(InStr(GetTabText(Me), StringTable.Strings2.GetString(6750), CompareMethod.Binary))
            ' A non-empty tag is shown in the label in place of the name box text.
            If Len(GetTagTextBox(Me).Text) > 0 Then
                node.Text = GetTabText(Me) & StringTable.Strings2.GetString(6756) & GetTagTextBox(Me).Text & StringTable.Strings2.GetString(6764)
            Else
                node.Text = GetTabText(Me) & StringTable.Strings2.GetString(6756) & GetNameTextBox(Me).Text & StringTable.Strings2.GetString(6764)
            End If
            node.ToolTipText = StringTable.Strings2.GetString(50390)

            GetInstrumentsTree(GetMainForm(GetSharedInstance())).SelectedNode.Nodes.Add(node)
            GetInstrumentsTree(GetMainForm(GetSharedInstance())).Sort()

            ' Stops after the first matching row, so at most one node is added.
            Exit For
        Next

    End Sub


End Class
