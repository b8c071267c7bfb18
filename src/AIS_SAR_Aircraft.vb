' Closing a docked aircraft tab can ask whether to save, depending on two settings, and Cancel
' aborts the close. Otherwise the tab stops its timer, writes a log entry and, when saving,
' applies target rows. Then, if a target row's id equals the tab text, a node for it is added to
' the main instruments tree.
Imports FenteNix.dsInstruments
Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents PositionUpdateTimer As System.Windows.Forms.Timer

    Private Channel As Integer
    ''' <summary>
    ''' Set to True on every close path except Cancel.
    ''' </summary>
    Private m_saveandClose As Boolean

    Private Sub ConfirmClosing(e As Object, ex As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
		Dim res As DialogResult

		' Save-always without asking saves silently, including ApplyTargetRows.
		If CBool(GetSaveAlwaysValue(m_Settings)) AndAlso Not CBool(GetSaveAskValue(m_Settings)) Then
			m_saveandClose = True
			StopTimer(GetAircraftSnapshot(Me))
			WriteLogEntry(Channel, GetDockTabText(Me))
			ApplyTargetRows()
		End If

		If CBool(GetSaveAskValue(m_Settings)) Then
			res = MessageBox.Show(StringTable.Strings2.GetString(6666) & GetDockTabText(Me) & StringTable.Strings2.GetString(6694), "Save changes ?", MessageBoxButtons.YesNoCancel)
			If res=Windows.Forms.DialogResult.Cancel Then
				ex.Cancel = True
				Exit Sub
			ElseIf res=Windows.Forms.DialogResult.Yes Then
				m_saveandClose = True
				StopTimer(GetAircraftSnapshot(Me))
				WriteLogEntry(Channel, GetDockTabText(Me))
				ApplyTargetRows()
			ElseIf res=Windows.Forms.DialogResult.No Then
				m_saveandClose = True
				StopTimer(GetAircraftSnapshot(Me))
				WriteLogEntry(Channel, GetDockTabText(Me))
			End If
		End If

		' With neither setting on, the tab closes without applying target rows.
		If Not CBool(GetSaveAlwaysValue(m_Settings)) AndAlso Not CBool(GetSaveAskValue(m_Settings)) Then
			m_saveandClose = True
			StopTimer(GetAircraftSnapshot(Me))
			WriteLogEntry(Channel, GetDockTabText(Me))
		End If

        ' Only the first matching row adds a node, because Exit Sub ends the loop.
        For Each dr As dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows

            If GetTargetId(dr) = GetDockTabText(Me) Then
                Dim myTreeNode() As TreeNode
                myTreeNode = GetInstrumentsTree(GetMainForm(GetAppContext())).Nodes.Find(StringTable.Strings2.GetString(6740), True)
                GetInstrumentsTree(GetMainForm(GetAppContext())).SelectedNode = myTreeNode(0)

                Dim node As New TreeNode
                ' InStr returns a 1-based position, or 0 when absent, so "ab" searched for "b"
                ' gives the name "2".
                node.Name = CStr(InStr(GetDockTabText(Me), StringTable.Strings2.GetString(6750)))
                node.Text = GetDockTabText(Me) & StringTable.Strings2.GetString(6756) & GetNameTextBox(Me).Text & StringTable.Strings2.GetString(6764)
                node.ToolTipText = StringTable.Strings2.GetString(48258)

                GetInstrumentsTree(GetMainForm(GetAppContext())).SelectedNode.Nodes.Add(node)
                GetInstrumentsTree(GetMainForm(GetAppContext())).Sort()
                Exit Sub
            End If

        Next

	End Sub

End Class
