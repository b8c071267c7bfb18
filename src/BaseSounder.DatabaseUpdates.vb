' Keeps one sounder's settings in step between this tab's controls and the sounder table row whose
' id equals the tab text, and shows a summary for the chosen port. LoadSounders finds or adds that
' row, copies every control value into it, and then calls InvokeSoundingCore. PopulateTreeNodes
' works the other way, filling the controls from the row and then pruning tree nodes that name
' this sounder through the recursive RemoveSounderNodes. ShowUdpSettingsSummary runs whenever the
' port combo selection changes and builds the parameters label from one of two sources, depending
' on the combo text.
Imports System.Text
Imports System.Web.Services
Imports System.Windows.Forms
Imports System.Data
Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

#Region " Database Updates "
    ''' <summary>
    ''' Works in two passes. The first only checks whether a row with this tab's id exists. If none
    ''' does, one is created and added so that the second pass has a row to write into.
    ''' </summary>
    Private Sub LoadSounders()
        Dim FoundRow As Boolean = False
        Dim Row As dsInstruments.dtSounderRow
        For Each Row In GetRows(Astronomy.AngleConverter.SounderTable)
            If GetSounderId(Row) = GetTabText(Me) Then
                FoundRow = True
                Exit For
            End If
        Next

        If FoundRow = False Then
            ' The id is set before the row is added, so the id match in the next loop can find it.
            Row = CType(NewRow2(Astronomy.AngleConverter.SounderTable), dsInstruments.dtSounderRow)
            SetSounderId(Row, GetTabText(Me))
            AddRow(GetRows(Astronomy.AngleConverter.SounderTable), Row)
        End If

        ' Numeric control values are stored as strings through CStr, so a depth of 12.5 becomes
        ' "12.5" in the current culture's format. Any exception while copying is caught and
        ' ignored, which can leave only the earlier fields written.
        Try
            For Each Row In GetRows(Astronomy.AngleConverter.SounderTable)
                If GetSounderId(Row) = GetTabText(Me) Then
                    SetSounderId(Row, GetTabText(Me))
                    SetTbTag(Row, GetTextBoxText(GetDescriptionTextBox(Me)))
                    SetUdDepth(Row, CStr(GetNumericValue(GetDepthUpDown(Me))))
                    SetOptFeet(Row, GetRadioChecked(GetOptFeet(Me)))
                    SetOptFathomsValue(Row, GetRadioChecked(GetOptFathoms(Me)))
                    SetOptMeters(Row, GetRadioChecked(GetOptMeters(Me)))
                    SetUdRandomVar(Row, CStr(GetNumericValue(GetRandomVarUpDown(Me))))
                    SetUdOffset(Row, CStr(GetNumericValue(GetOffsetUpDown(Me))))
                    SetOptToWaterline(Row, GetRadioChecked(GetToWaterlineRadioButton(Me)))
                    SetOptToKeel(Row, GetRadioChecked(GetToKeelRadioButton(Me)))
                    SetUdMaxRange(Row, CStr(GetNumericValue(GetMaxRangeUpDown(Me))))
                    SetOptII(Row, GetRadioChecked(GetIIRadioButton(Me)))
                    SetOptNative(Row, GetRadioChecked(GetNativeRadioButton(Me)))
                    SetOptP(Row, GetRadioChecked(GetPortRadioButton(Me)))
                    SetStrP(Row, GetTextBoxText(GetPortTextBox(Me)))
                    SetChkDbt(Row, GetCheckBoxChecked(GetDbtCheckBox(Me)))
                    SetChkDpt(Row, GetCheckBoxChecked(GetDptCheckBox(Me)))
                    SetChkDbk(Row, GetCheckBoxChecked(GetDbkCheckBox(Me)))
                    SetChkDbs(Row, GetCheckBoxChecked(GetDbsCheckBox(Me)))
                    SetCmbSelectedPort(Row, GetSelectedPortIndex(GetSelectedPortComboBox(Me)))
                    SetRowInterval(Row, CStr(GetNumericValue(GetIntervalUpDown(Me))))
                    SetRowCheckSum(Row, GetCheckBoxChecked(GetChecksumCheckBox(Me)))
                    ' Only the first row with a matching id is updated; later rows with the same
                    ' id stay unchanged.
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Sits outside the Try block, so it runs even when copying into the row failed part way.
        InvokeSoundingCore()
    End Sub

#End Region

    ''' <summary>
    ''' Reads the row back into the controls, with CDec turning the stored strings into decimals. A
    ''' value that cannot be converted throws, and the outer Catch then skips every control after it
    ''' and the tree pruning.
    ''' </summary>
    Private Sub PopulateTreeNodes()
        Try
            For Each Row As dsInstruments.dtSounderRow In GetRows(Astronomy.AngleConverter.SounderTable)
                If GetSounderId(Row) = GetTabText(Me) Then
                    SetTextBoxText(GetDescriptionTextBox(Me), GetRowTag(Row))
                    SetUpDownValue(GetDepthUpDown(Me), CDec(GetRowDepth(Row)))
                    SetRadioButtonChecked(GetOptFeet(Me), GetRowUseFeet(Row))
                    SetRadioButtonChecked(GetOptFathoms(Me), GetRowUseFathoms(Row))
                    SetRadioButtonChecked(GetOptMeters(Me), GetRowUseMeters(Row))
                    SetUpDownValue(GetRandomVarUpDown(Me), CDec(GetRowRandomVar(Row)))
                    SetUpDownValue(GetOffsetUpDown(Me), CDec(GetRowOffset(Row)))
                    SetRadioButtonChecked(GetToWaterlineRadioButton(Me), GetRowToWaterline(Row))
                    SetRadioButtonChecked(GetToKeelRadioButton(Me), GetRowToKeel(Row))
                    SetUpDownValue(GetMaxRangeUpDown(Me), CDec(GetRowMaxRange(Row)))
                    SetRadioButtonChecked(GetIIRadioButton(Me), GetRowOptionII(Row))
                    SetRadioButtonChecked(GetNativeRadioButton(Me), GetRowUseNative(Row))
                    SetRadioButtonChecked(GetPortRadioButton(Me), GetRowUseP(Row))
                    SetTextBoxText(GetPortTextBox(Me), GetRowStringP(Row))
                    SetCheckBoxChecked(GetDbtCheckBox(Me), GetRowCheckDbt(Row))
                    SetCheckBoxChecked(GetDptCheckBox(Me), GetRowCheckDpt(Row))
                    SetCheckBoxChecked(GetDbkCheckBox(Me), GetRowCheckDbk(Row))
                    SetCheckBoxChecked(GetDbsCheckBox(Me), GetRowCheckDbs(Row))
                    SetCheckBoxChecked(GetChecksumCheckBox(Me), GetRowCheckSum(Row))
                    ' The stored index is applied only when it is below the combo's item count.
                    ' Otherwise the combo keeps its current selection.
                    If GetSelectedPort(Row) < GetSelectedPortComboBox(Me).Items.Count Then
                        SetComboSelectedIndex(GetSelectedPortComboBox(Me), GetSelectedPort(Row))
                    End If
                    SetUpDownValue(GetIntervalUpDown(Me), CDec(GetRowInterval(Row)))
                    ' Runs once for each matching row, walking every top-level node of the
                    ' instruments tree.
                    For Each Node As TreeNode In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSettingsInstance())))
                        RemoveSounderNodes(Node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The children are copied to an array first, so removing a node does not disturb the loop. A
    ''' node is removed when the first space-separated word of its text equals the tab text, so "S1
    ''' depth" is removed for tab "S1" and "S10 depth" is not. The search still goes on into the
    ''' children of a removed node.
    ''' </summary>
    Private Sub RemoveSounderNodes(ByVal ParentNode As TreeNode)
        For Each ChildNode As TreeNode In ParentNode.Nodes.Cast(Of TreeNode)().ToArray()
            If ChildNode.Text.Split(New Char() {" "c})(0) = GetTabText(Me) Then
                ChildNode.Remove()
            End If
            RemoveSounderNodes(ChildNode)
        Next
    End Sub

    Private Sub ShowUdpSettingsSummary(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim SwitchIndex As Integer
        Dim dr As dsSettings.dtUDPsettingsRow
        Dim UdpText As StringBuilder
        Dim PortText As StringBuilder
        ' When the combo text starts with the resource prefix, a UDP settings row is chosen. Text
        ' longer than three characters has its remainder from position 4 parsed by CInt as the row
        ' index, which throws on non-numeric text; shorter text uses row 0.
        If TextStartsWith(GetComboText(GetSelectedPortComboBox(Me)), StringTable.Strings2.GetString(7024)) Then
            If GetTextLength(GetComboText(GetSelectedPortComboBox(Me))) > 3 Then
                SwitchIndex = CInt(SubstringFrom(GetComboText(GetSelectedPortComboBox(Me)), 4))
            Else
                SwitchIndex = 0
            End If
            dr = CType(GetRowAt(GetRows(Astronomy.AngleConverter.UdpSettingsTable), SwitchIndex), dsSettings.dtUDPsettingsRow)
            ' The label joins the row's IP address, local port and remote port, with the same
            ' resource separator between each part.
            UdpText = New StringBuilder()
            UdpText.Append(GetUdpIpAddress(dr))
            UdpText.Append(StringTable.Strings2.GetString(7012))
            UdpText.Append(GetUdpLocalPort(dr))
            UdpText.Append(StringTable.Strings2.GetString(7012))
            UdpText.Append(GetUdpRemotePort(dr))
            SetLabelText(GetPortParametersLabel(Me), UdpText.ToString())
        Else
            ' Otherwise a property of the sender, named by a resource string, is read by late
            ' binding. The result is stored in _displayMode and used as the index into
            ' PendingPorts.
            _displayMode = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))
            PortText = New StringBuilder()
            ' Four properties of that pending port, each named by a resource string, are read by
            ' late binding and joined with the separator.
            PortText.Append(CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _displayMode), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            PortText.Append(StringTable.Strings2.GetString(7012))
            PortText.Append(CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _displayMode), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            PortText.Append(StringTable.Strings2.GetString(7012))
            PortText.Append(CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _displayMode), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            PortText.Append(StringTable.Strings2.GetString(7012))
            PortText.Append(CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _displayMode), StringTable.Strings2.GetString(7120), CallType.Get).ToString())
            SetLabelText(GetPortParametersLabel(Me), PortText.ToString())
        End If
    End Sub
End Class
