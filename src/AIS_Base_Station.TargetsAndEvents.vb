' Keeps a per-tab target record in sync with the AIS base station form, and manages the input
' behaviour of its coordinate and port controls. Records are matched on the dock tab's text.
' FillTargetRows finds or creates that record and copies the form controls into it.
' LoadSettingsTree copies the record back into the controls and removes instrument-tree nodes that
' carry the same id. The port combo's change handler fills the report box from one of two sources,
' and the coordinate handlers normalise the latitude and longitude mask text before writing it
' back.
#Region " Imports "

Imports System.Text

#End Region

Partial Public Class AIS_Base_Station
    Inherits TD.SandDock.UserTabbedDocument

#Region " Form - Private Methods - Update And Delete "
    ''' <summary>
    ''' Makes a first pass only to ensure a row keyed by the tab text exists, so the second pass
    ''' always finds a target. Any exception while copying fields is swallowed, which can leave the
    ''' row partly updated. RunSupportTask still runs afterwards.
    ''' </summary>
    Private Sub FillTargetRows()
        Dim found As Boolean
        Dim row As dsInstruments.dtTargetRow

        found = False
        For Each row In GetTableRows(Astronomy.AngleConverter.TargetTable)
            If GetTargetId(row) = GetDockTabText(Me) Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            row = CreateTableRow(Astronomy.AngleConverter.TargetTable)
            SetTargetId(row, GetDockTabText(Me))
            AddTableRow(GetTableRows(Astronomy.AngleConverter.TargetTable), row)
        End If

        Try
            ' Only the first row whose id matches is written, because the loop exits after that
            ' row.
            For Each row In GetTableRows(Astronomy.AngleConverter.TargetTable)
                If GetTargetId(row) = GetDockTabText(Me) Then
                    SetTargetId(row, GetDockTabText(Me))
                    SetTargetType(row, StringTable.Strings2.GetString(21194))
                    SetTargetName(row, GetTextBoxText(GetNameBox(Me)))
                    SetTargetMmsi(row, GetTextBoxText(GetMmsiBox(Me)))
                    SetTargetLatitude(row, GetMaskedText(GetLatitudeBox(Me)))
                    SetTargetLongitude(row, GetMaskedText(GetLongitudeBox(Me)))
                    SetTargetDevicePosition(row, GetComboSelectedIndex(GetDevicePositionCombo(Me)))
                    SetTargetPositionAccuracy(row, GetComboSelectedIndex(GetPositionAccuracyCombo(Me)))
                    SetTargetEta(row, DateToText(GetPickerDateTime(GetEtaPicker(Me))))
                    SetTargetRaimCheck(row, GetCheckedState(GetRaimCheckBox(Me)))
                    ' The port is stored as the combo's index converted to text, not as the item's
                    ' text, so it depends on the combo's item order.
                    SetTargetSelectedPort(row, IntToText(GetComboSelectedIndex(GetPortCombo(Me))))
                    SetTargetInterval(row, DecimalToText(GetNumericValue(GetIntervalNumeric(Me))))
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        RunSupportTask()
    End Sub

    ''' <summary>
    ''' Has no Exit For, so every row matching the tab id is applied in turn. An exception stops the
    ''' restore silently, leaving later controls at their previous values.
    ''' </summary>
    Private Sub LoadSettingsTree()
        Dim node As TreeNode

        Try
            For Each row As dsInstruments.dtTargetRow In GetTableRows(Astronomy.AngleConverter.TargetTable)
                If GetTargetId(row) = GetDockTabText(Me) Then
                    ' Guards against a stored index beyond the combo's current items. For example,
                    ' a stored 5 with only 3 items leaves the selection unchanged.
                    If ParseInteger(GetTargetSelectedPort(row)) < GetPortCombo(Me).Items.Count Then
                        SetComboSelectedIndex(GetPortCombo(Me), ParseInteger(GetTargetSelectedPort(row)))
                    End If
                    SetDockTabText(Me, GetTargetId(row))
                    SetTextBoxText(GetNameBox(Me), GetTargetName(row))
                    ' The stored MMSI goes through GetSubstring with 1 and 9 before it reaches the
                    ' text box.
                    SetTextBoxText(GetMmsiBox(Me), GetSubstring(GetTargetMmsi(row), 1, 9))
                    SetMaskedText(GetLatitudeBox(Me), GetTargetLatitude(row))
                    SetMaskedText(GetLongitudeBox(Me), GetTargetLongitude(row))
                    SetComboSelectedIndex(GetDevicePositionCombo(Me), GetTargetDevicePosition(row))
                    SetComboSelectedIndex(GetPositionAccuracyCombo(Me), GetTargetPositionAccuracy(row))
                    SetPickerDateTime(GetEtaPicker(Me), ParseDateTime(GetTargetEta(row)))
                    SetCheckedState(GetRaimCheckBox(Me), GetTargetRaimCheck(row))
                    SetNumericValue(GetIntervalNumeric(Me), ParseDecimal(GetTargetInterval(row)))

                    ' Runs for each matching row and sweeps every top-level node of the main
                    ' form's instruments tree.
                    For Each node In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetAppInstance())))
                        RemoveMatchingNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Snapshots the children into an ArrayList so nodes can be removed while the loop runs. A node
    ''' matches when the first space-separated word of its text equals the tab text exactly. For
    ''' example, with tab text "T1", a node "T1 live" is removed but "T10 live" is not. The method
    ''' recurses into every child, including ones just removed.
    ''' </summary>
    Private Sub RemoveMatchingNodes(ByVal parentNode As TreeNode)
        For Each childNode As TreeNode In New ArrayList(DirectCast(GetChildTreeNodes(parentNode), TreeNodeCollection))
            If CType(SplitText(GetTreeNodeText(childNode), New Char() {" "c}), String())(0) = GetDockTabText(Me) Then
                RemoveTreeNode(childNode)
            End If
            RemoveMatchingNodes(childNode)
        Next
    End Sub
#End Region

#Region " Form  - Private Methods - Targets "
    ''' <summary>
    ''' Takes one of two paths depending on whether the combo text starts with string-table entry
    ''' 7024. Either path writes the same report box.
    ''' </summary>
    Private Sub BuildStatusReport(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim portIndex As Integer
        Dim settingsRow As dsSettings.dtUDPsettingsRow
        Dim addressText As StringBuilder
        Dim detailText As StringBuilder

        If StringStartsWith(GetComboBoxText(GetPortCombo(Me)), StringTable.Strings2.GetString(7024)) Then
            ' Text of three characters or fewer maps to settings row 0. Longer text is parsed from
            ' position 4 onward to pick the UDP settings row.
            If GetStringLength(GetComboBoxText(GetPortCombo(Me))) <= 3 Then
                portIndex = 0
            Else
                portIndex = ParseInteger(SubstringFrom(GetComboBoxText(GetPortCombo(Me)), 4))
            End If

            settingsRow = GetRowByIndex(GetTableRows(Astronomy.AngleConverter.UdpSettingsTable), portIndex)
            addressText = New StringBuilder
            ' Joins the row's IP address, local port and remote port, separated by string-table
            ' entry 7012.
            AppendToBuilder(addressText, GetIpAddress(settingsRow))
            AppendToBuilder(addressText, StringTable.Strings2.GetString(7012))
            AppendToBuilder(addressText, GetLocalPort(settingsRow))
            AppendToBuilder(addressText, StringTable.Strings2.GetString(7012))
            AppendToBuilder(addressText, GetRemotePort(settingsRow))
            SetControlText(GetReportBox(Me), BuilderToString(addressText))
            Return
        End If

        ' Otherwise, reads an index from the sender through late binding and stores it in the
        ' shared SelectedIndex member. It then reads four late-bound members of the PendingPorts
        ' entry at that index and joins their text with the same separator.
        SelectedIndex = ConvertToInt(LateGetMember(sender, Nothing, StringTable.Strings2.GetString(7034), New Object() {}, Nothing, Nothing, Nothing))
        detailText = New StringBuilder
        AppendToBuilder(detailText, LateGetMember(GetArrayListItem(Astronomy.AngleConverter.PendingPorts, SelectedIndex), Nothing, StringTable.Strings2.GetString(7064), New Object() {}, Nothing, Nothing, Nothing).ToString())
        AppendToBuilder(detailText, StringTable.Strings2.GetString(7012))
        AppendToBuilder(detailText, LateGetMember(GetArrayListItem(Astronomy.AngleConverter.PendingPorts, SelectedIndex), Nothing, StringTable.Strings2.GetString(7084), New Object() {}, Nothing, Nothing, Nothing).ToString())
        AppendToBuilder(detailText, StringTable.Strings2.GetString(7012))
        AppendToBuilder(detailText, LateGetMember(GetArrayListItem(Astronomy.AngleConverter.PendingPorts, SelectedIndex), Nothing, StringTable.Strings2.GetString(7104), New Object() {}, Nothing, Nothing, Nothing).ToString())
        AppendToBuilder(detailText, StringTable.Strings2.GetString(7012))
        AppendToBuilder(detailText, LateGetMember(GetArrayListItem(Astronomy.AngleConverter.PendingPorts, SelectedIndex), Nothing, StringTable.Strings2.GetString(7120), New Object() {}, Nothing, Nothing, Nothing).ToString())
        SetControlText(GetReportBox(Me), BuilderToString(detailText))
    End Sub
#End Region

#Region " Form - Events "
    Private Sub OnConnectClicked(ByVal sender As Object, ByVal e As EventArgs)
        Dim coordinateValue As Decimal
        Dim maskText As String

        ' Replaces every occurrence of entry 6750 with entry 7006 across the latitude mask text
        ' (start 1, count -1, binary compare). It then restores 6750 at 1-based positions 4 and 14
        ' before parsing.
        maskText = ReplaceText(GetMaskedText(GetLatitudeBox(Me)), StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006), 1, -1, CompareMethod.Binary)
        Mid(maskText, 4, 1) = StringTable.Strings2.GetString(6750)
        Mid(maskText, 14, 1) = StringTable.Strings2.GetString(6750)
        coordinateValue = ParseDecimalField(maskText)

        ' When the converter reports completion and updates are not suppressed, the parsed value
        ' is discarded. The handler shows a 5000 ms tooltip, moves focus to the latitude box, and
        ' clears the title again.
        If Astronomy.AngleConverter.IsCompleted And Not SuppressUpdates Then
            SetToolTipTitle(InvokeOnStation(Me), StringTable.Strings2.GetString(7140))
            ShowToolTip(InvokeOnStation(Me), StringTable.Strings2.GetString(7188), GetLatitudeBox(Me), 5000)
            FocusControl(GetLatitudeBox(Me))
            SetToolTipTitle(InvokeOnStation(Me), "")
        Else
            SetMaskedText(GetLatitudeBox(Me), ConvertDecimalToObject(coordinateValue))
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the latitude handler for longitude, but re-inserts entry 6750 at positions 5 and 15,
    ''' one position further right than for latitude. It then uses ParseCoordinate and
    ''' FormatDecimalValue instead.
    ''' </summary>
    Private Sub OnDisconnectClicked(ByVal sender As Object, ByVal e As EventArgs)
        Dim coordinateValue As Decimal
        Dim maskText As String

        maskText = ReplaceText(GetMaskedText(GetLongitudeBox(Me)), StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006), 1, -1, CompareMethod.Binary)
        Mid(maskText, 5, 1) = StringTable.Strings2.GetString(6750)
        Mid(maskText, 15, 1) = StringTable.Strings2.GetString(6750)
        coordinateValue = ParseCoordinate(maskText)

        If Astronomy.AngleConverter.IsCompleted And Not SuppressUpdates Then
            SetToolTipTitle(InvokeOnStation(Me), StringTable.Strings2.GetString(7140))
            ShowToolTip(InvokeOnStation(Me), StringTable.Strings2.GetString(7292), GetLongitudeBox(Me), 5000)
            FocusControl(GetLongitudeBox(Me))
            SetToolTipTitle(InvokeOnStation(Me), "")
        Else
            SetMaskedText(GetLongitudeBox(Me), FormatDecimalValue(coordinateValue))
        End If
    End Sub

    ''' <summary>
    ''' Suppressing Space stops the key press from reaching either degrees box.
    ''' </summary>
    Private Sub HandleSpaceKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DegreesInputBox1.KeyDown, DegreesInputBox2.KeyDown
        If GetKeyCode(e) = Keys.Space Then
            SetSuppressKeyPress(e, True)
        End If
    End Sub

#Region " Form - Events - Zoom on click "
    ''' <summary>
    ''' Each click puts the caret at position 0 of the latitude box.
    ''' </summary>
    Private Sub SelectFirstItemOnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DegreesInputBox1.Click
        SetSelectionStart(GetLatitudeBox(Me), 0)
    End Sub

    ''' <summary>
    ''' Each click puts the caret at position 0 of the longitude box.
    ''' </summary>
    Private Sub SelectSecondItemOnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DegreesInputBox2.Click
        SetSelectionStart(GetLongitudeBox(Me), 0)
    End Sub
#End Region

#End Region

End Class
