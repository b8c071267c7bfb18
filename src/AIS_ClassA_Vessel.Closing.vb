' Handles the closing of a vessel document. Depending on the save settings, it closes silently,
' asks the user, or lets the user cancel the close. Every path that goes ahead stops both message
' timers and exports the record first. Afterwards, if the instrument target table has a row for
' this unit, a node for the vessel is added to the main form's vessel tree.
Imports TD.SandDock

Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkMsg1Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsg5Xmit As System.Windows.Forms.CheckBox
    Friend WithEvents cmbGPS As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoTI As System.Windows.Forms.CheckBox
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
    Friend WithEvents tbCOG As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbTag As System.Windows.Forms.TextBox
    Friend WithEvents PositionUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents timerMessage5 As System.Windows.Forms.Timer
    Friend WithEvents timerMessage1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Row index passed to ExportRecord, together with the document text, when the close goes
    ''' ahead.
    ''' </summary>
    Private _lastSelectedIndex As Integer

    ''' <summary>
    ''' Set to True by each path that saves or discards; left unchanged on Cancel or when neither
    ''' save setting is on.
    ''' </summary>
    Private _closeConfirmed As Boolean

    Private Sub DockControl_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim res As DialogResult
        Dim tn As TreeNode()
        Dim node As TreeNode

        ' The record is saved without a prompt only when SaveAlways is on and SaveAsk is off.
        If CBool(_settings.SaveAlways) AndAlso Not CBool(_settings.SaveAsk) Then
            _closeConfirmed = True
            timerMessage1.Stop()
            timerMessage5.Stop()
            Astronomy.AngleConverter.ExportRecord(_lastSelectedIndex, Me.Text)
            SyncInstrumentTargets()
        End If

        ' With both settings on, only the user's answer decides.
        If CBool(_settings.SaveAsk) Then
            res = MessageBox.Show("Do you want to save changes for " & Me.Text & "?", "Quick Save", MessageBoxButtons.YesNoCancel)

            Select Case res
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
                    Exit Sub

                Case Windows.Forms.DialogResult.Yes
                    _closeConfirmed = True
                    timerMessage1.Stop()
                    timerMessage5.Stop()
                    Astronomy.AngleConverter.ExportRecord(_lastSelectedIndex, Me.Text)
                    SyncInstrumentTargets()

                ' No still exports the record but skips SyncInstrumentTargets, unlike Yes and the
                ' silent path.
                Case Windows.Forms.DialogResult.No
                    _closeConfirmed = True
                    timerMessage1.Stop()
                    timerMessage5.Stop()
                    Astronomy.AngleConverter.ExportRecord(_lastSelectedIndex, Me.Text)

            End Select
        End If

        ' This loop runs even when neither save setting is on; the Return below means only the
        ' first row matching this unit adds a node.
        For Each targetRow As dsInstruments.dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows
            If targetRow.UnitName = Me.Text Then
                tn = My.Forms.frmMain.tvwAISvesselPieces.Nodes.Find(StringTable.Strings2.GetString(6740), True)
                My.Forms.frmMain.tvwAISvesselPieces.SelectedNode = tn(0)

                node = New TreeNode
                ' InStr gives the 1-based position of the substring in the title, or 0 when it is
                ' absent, so a match starting at the fifth character names the node "5".
                node.Name = CStr(InStr(Me.Text, StringTable.Strings2.GetString(6750)))

                ' The tag is preferred for the label; an empty tag falls back to the MMSI.
                If Len(Me.tbTag.Text) > 0 Then
                    node.Text = Me.Text & StringTable.Strings2.GetString(6756) & Me.tbTag.Text & StringTable.Strings2.GetString(6764)
                Else
                    node.Text = Me.Text & StringTable.Strings2.GetString(6756) & Me.tbMMSI.Text & StringTable.Strings2.GetString(6764)
                End If

                node.ImageKey = StringTable.Strings2.GetString(6770)

                ' The node is added under the first search match, which was selected above.
                My.Forms.frmMain.tvwAISvesselPieces.SelectedNode.Nodes.Add(node)
                My.Forms.frmMain.tvwAISvesselPieces.Refresh()
                Return
            End If
        Next
    End Sub

End Class
