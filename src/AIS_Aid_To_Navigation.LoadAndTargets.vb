' Fills this aid-to-navigation document's editor controls when it loads, copies the controls into
' a shared target table row, and reads that row back into the controls. The tab text is the key
' that links the document to its row. On load, defaults come from the general settings row, and
' then RebuildTreeNodes overwrites them with any stored row for this tab. SyncTargets makes sure a
' row exists, writes every control into it and then calls ResetHostState. RebuildTreeNodes also
' removes descendant tree nodes whose first word equals the tab text, so renaming the tab detaches
' the document from its row and its nodes.
Imports System.Windows.Forms
Imports System.IO.Ports

Partial Public Class AIS_Aid_To_Navigation
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Runs on the Load event despite its name, so it runs once per document.
    ''' </summary>
    Private Sub HandleRefreshClick(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim positionInfo As Global.Astronomy.AngleConverter.ConversionResult

        ' Only the first settings row is read; with an empty table GeneralSettingsRow keeps its
        ' earlier value, and the initial position reads below still use it.
        If GetRowCount(GetRows(Global.Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            GeneralSettingsRow = GetRowAt(GetRows(Global.Astronomy.AngleConverter.GeneralSettingsTable), 0)
        End If

        ' A saved row stores the port as an index into this list, so the order of PendingPorts
        ' decides which port a saved index picks.
        For Each sp As SerialPort In Global.Astronomy.AngleConverter.PendingPorts
            AddComboItem(cbPort.Items, GetPortName(sp))
        Next
        SetSelectedPortText(Me, GetFormattedValue(cbPort))

        ' The masks are set before the text, so each text is applied under its new mask.
        SetMaskedTextMask(mtbLatitude, StringTable.Strings2.GetString(6802))
        SetMaskedTextMask(mtbLongitude, StringTable.Strings2.GetString(6838))
        SetMaskedTextText(mtbLatitude, StringTable.Strings2.GetString(6876))
        SetMaskedTextText(mtbLongitude, StringTable.Strings2.GetString(6910))

        Dim latitude As Decimal = ConvertToDecimalValue(GetInitLatitudePos(GeneralSettingsRow))
        Dim longitude As Decimal = ConvertToDecimalPosition(GetInitLongitudePos(GeneralSettingsRow))
        Dim range As Decimal = CDec(CDbl(GetInitRange(GeneralSettingsRow)))
        ' Any range below 1, including zero and negatives, becomes 10; for example 0.5 gives 10
        ' and 3 stays 3.
        If range < 1D Then
            range = 10D
        End If
        positionInfo = BuildPositionInfo(latitude, longitude, range)

        ' The Minimum of the result fills the latitude box and its Maximum fills the longitude
        ' box.
        SetMaskedTextText(mtbLatitude, FormatDecimalValue(positionInfo.Minimum))
        SetMaskedTextText(mtbLongitude, FormatDecimalDegrees(positionInfo.Maximum))
        ' The default MMSI is a slice (start 2, length 9) of the current time, formatted with a
        ' stored pattern.
        SetTextBoxText(txtMmsi, GetSubstring(FormatValue(GetCurrentTime(), StringTable.Strings2.GetString(6946)), 2, 9))
        SetTextBoxText(txtName, GetTabText(Me))
        SetTextBoxText(txtDimA, CStr(0))
        SetTextBoxText(txtDimB, CStr(0))
        SetTextBoxText(txtDimC, CStr(0))
        SetTextBoxText(txtDimD, CStr(0))
        SetComboSelectedIndex(cbPositionAccuracy, 0)
        SetComboSelectedIndex(cbPositionDevice, 0)
        SetComboSelectedIndex(cbShipType, 0)

        ' This runs last, so values from a stored row win over every default set above.
        RebuildTreeNodes()
    End Sub

    Private Sub SyncTargets()
        Dim found As Boolean
        Dim row As dsInstruments.dtTargetRow

        found = False
        'Just in case There already are targets associated to this document:
        For Each row In GetRows(Global.Astronomy.AngleConverter.TargetTable)
            If GetTargetId(row) = GetTabText(Me) Then
                found = True
                Exit For
            End If
        Next

        ' The new row gets only its ID here; the loop below finds it and fills the remaining
        ' fields.
        If Not found Then
            row = CreateNewRow(Global.Astronomy.AngleConverter.TargetTable)
            SetTargetId(row, GetTabText(Me))
            AddDataRow(GetRows(Global.Astronomy.AngleConverter.TargetTable), row)
        End If

        ' An exception in any setter is swallowed, which leaves the row partly updated with only
        ' the earlier fields written; ResetHostState still runs.
        Try
            For Each row In GetRows(Global.Astronomy.AngleConverter.TargetTable)
                If GetTargetId(row) = GetTabText(Me) Then
                    SetTargetId(row, GetTabText(Me))
                    SetTargetType(row, StringTable.Strings2.GetString(26252))
                    SetTargetMmsi(row, GetTextBoxText(txtMmsi))
                    SetTargetLatitude(row, GetMaskedTextText(mtbLatitude))
                    SetTargetLongitude(row, GetMaskedTextText(mtbLongitude))
                    SetTargetName(row, GetTextBoxText(txtName))
                    SetTargetDimA(row, GetTextBoxText(txtDimA))
                    SetTargetDimB(row, GetTextBoxText(txtDimB))
                    SetTargetDimC(row, GetTextBoxText(txtDimC))
                    SetTargetDimD(row, GetTextBoxText(txtDimD))
                    SetTargetShipType(row, GetComboSelectedIndex(cbShipType))
                    SetTargetRaim(row, GetCheckBoxChecked(chkRaim))
                    SetTargetAssignedMode(row, GetCheckBoxChecked(chkAssignedMode))
                    SetTargetOffPositionIndicator(row, GetCheckBoxChecked(chkOffPosition))
                    SetTargetVirtualAtonFlag(row, GetCheckBoxChecked(chkVirtualAton))
                    SetTargetPositionAccuracy(row, GetComboSelectedIndex(cbPositionAccuracy))
                    SetTargetPositionDevice(row, GetComboSelectedIndex(cbPositionDevice))
                    ' The port is stored as the text of its index; with no selection this is "-1",
                    ' which clears the selection when reloaded.
                    SetTargetSelectedPort(row, CStr(GetComboSelectedIndex(cbPort)))
                    SetTargetInterval1(row, CStr(GetNumericValue(nudInterval)))
                    SetTargetTag(row, GetTextBoxText(txtTag))
                    ' The status is reset to 0 on every sync, whatever it held before.
                    SetTargetAtoNStatus(row, 0)
                    ' Only the first row with this ID is updated; any duplicates stay unchanged.
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ResetHostState()
    End Sub

    Private Sub RebuildTreeNodes()
        Try
            For Each row As dsInstruments.dtTargetRow In GetRows(Global.Astronomy.AngleConverter.TargetTable)
                If GetTargetId(row) = GetTabText(Me) Then
                    ' Only the upper bound is checked, so if the port list is shorter than when
                    ' the row was saved, the current selection stays.
                    If CInt(GetTargetSelectedPort(row)) < cbPort.Items.Count Then
                        SetComboSelectedIndex(cbPort, CInt(GetTargetSelectedPort(row)))
                    End If
                    SetTabText(Me, GetTargetId(row))
                    SetTextBoxText(txtMmsi, GetSubstring(GetTargetMmsi(row), 1, 9))
                    SetMaskedTextText(mtbLatitude, GetTargetLatitude(row))
                    SetMaskedTextText(mtbLongitude, GetTargetLongitude(row))
                    SetTextBoxText(txtName, GetTargetName(row))
                    SetTextBoxText(txtDimA, GetTargetDimA(row))
                    SetTextBoxText(txtDimB, GetTargetDimB(row))
                    SetTextBoxText(txtDimC, GetTargetDimC(row))
                    SetTextBoxText(txtDimD, GetTargetDimD(row))
                    SetComboSelectedIndex(cbShipType, GetTargetShipType(row))
                    chkRaim.Checked = GetTargetRaim(row)
                    chkAssignedMode.Checked = GetTargetAssignedMode(row)
                    chkOffPosition.Checked = GetTargetOffPositionIndicator(row)
                    chkVirtualAton.Checked = GetTargetVirtualAtonFlag(row)
                    SetComboSelectedIndex(cbPositionAccuracy, GetTargetPositionAccuracy(row))
                    SetComboSelectedIndex(cbPositionDevice, GetTargetPositionDevice(row))
                    ' If the stored interval is outside the control's range, setting Value throws;
                    ' the outer Try swallows it, so the tag and the tree cleanup are skipped.
                    nudInterval.Value = CDec(GetTargetInterval(row))
                    SetTextBoxText(txtTag, GetTargetTag(row))

                    ' The top-level nodes themselves are never tested; only their descendants can
                    ' be removed.
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedInstance())))
                        RemoveMatchingNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveMatchingNodes(ByVal parentNode As TreeNode)
        ' The children are copied first so that removing a node does not disturb the enumeration;
        ' recursion still goes into a node after it is removed.
        For Each node As TreeNode In New ArrayList(DirectCast(GetChildTreeNodes(parentNode), TreeNodeCollection))
            ' Only the first space-separated word is compared, so a tab named "Buoy 1" never
            ' matches, because the first word of any node text cannot contain a space.
            If SplitText(GetNodeText(node), New Char() {" "c})(0) = GetTabText(Me) Then
                RemoveNode(node)
            End If
            RemoveMatchingNodes(node)
        Next
    End Sub

End Class
