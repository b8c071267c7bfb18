' Moves a heading document's settings between its form controls and the heading table row keyed by
' the tab's text, and keeps related UI in step. LoadHeadings makes sure a row for this tab exists
' and then writes each control's value into it. BuildHeadingTree reads the same fields back into
' the controls and prunes the instruments tree of nodes named after this tab. Numeric and some
' boolean fields are stored as strings, so the writer's CStr and the reader's CDec or CBool must
' stay paired field by field. Two event handlers fill the magnetic-variation controls from
' _sourceUnit and show the parameters of the chosen port.
Imports System.Text

Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Finds or creates the row whose id equals the tab text, then copies the controls into it;
    ''' matching is by exact equality, so a tab with different text gets a new row rather than
    ''' updating an existing one.
    ''' </summary>
    Private Sub LoadHeadings()
        Dim found As Boolean
        Dim row As dsInstruments.dtHeadingRow

        found = False
        ' The first pass only tests for the row, so the second pass below can rely on it being
        ' present.
        For Each row In GetTableRows(Astronomy.AngleConverter.HeadingTable)
            If GetHeadingId(row) = GetDockTabText(Me) Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            ' The new row carries only its id until the second loop fills in the rest.
            row = CreateNewRow(Astronomy.AngleConverter.HeadingTable)
            SetHeadingId(row, GetDockTabText(Me))
            AddDataRow(GetTableRows(Astronomy.AngleConverter.HeadingTable), row)
        End If

        ' An exception from any getter or setter ends the copy at that field, leaving earlier
        ' fields written and later ones unchanged; the method still goes on to RunHelperAction.
        Try
            For Each row In GetTableRows(Astronomy.AngleConverter.HeadingTable)
                If GetHeadingId(row) = GetDockTabText(Me) Then
                    SetHeadingId(row, GetDockTabText(Me))
                    SetHeadingTag(row, GetTextBoxText(GetTbDesc(Me)))
                    ' Numeric values are stored as text, e.g. a heading of 45.5 becomes "45.5",
                    ' which BuildHeadingTree turns back into a number with CDec.
                    SetHeadingLabel(row, CStr(GetNumericValue(GetHeadingControl(Me))))
                    SetHeadingMagLabel(row, CStr(GetNumericValue(GetHeadingMagneticControl(Me))))
                    SetRotLabel(row, CStr(GetNumericValue(GetUdROT(Me))))
                    SetMagDevLabel(row, CStr(GetNumericValue(GetMagDevControl(Me))))
                    SetMagVarLabel(row, CStr(GetNumericValue(GetMagVarControl(Me))))
                    SetEastDevOption(row, IsRadioChecked(GetOptEastDev(Me)))
                    SetWestDevOption(row, IsRadioChecked(GetOptWestDev(Me)))
                    SetEastVarOption(row, IsRadioChecked(GetOptEastVar(Me)))
                    SetWestVarOption(row, IsRadioChecked(GetOptWestVar(Me)))
                    SetIIOption(row, IsRadioChecked(GetOptIIControl(Me)))
                    SetNativeOption(row, IsRadioChecked(GetOptNativeControl(Me)))
                    SetPOption(row, IsRadioChecked(GetOptPControl(Me)))
                    SetStrPText(row, GetTextBoxText(GetStrPControl(Me)))
                    SetHdgCheck(row, IsCheckBoxChecked(GetChkHDG(Me)))
                    SetHdtCheck(row, IsCheckBoxChecked(GetChkHDT(Me)))
                    SetHdmCheck(row, IsCheckBoxChecked(GetChkHDM(Me)))
                    SetRotCheck(row, IsCheckBoxChecked(GetChkROT(Me)))
                    ' THS and RSA flags are stored as the text of a Boolean ("True" or "False"),
                    ' unlike the other checkboxes; the reader converts them with CBool and falls
                    ' back to unchecked if that fails.
                    SetThsCheckText(row, CStr(IsCheckBoxChecked(GetChkTHS(Me))))
                    SetThsModeText(row, GetComboText(GetCmbTHSmode(Me)))
                    SetRsaCheckText(row, CStr(IsCheckBoxChecked(GetChkRSA(Me))))
                    SetRsaRudderText(row, GetComboText(GetCmbRSArudder(Me)))
                    SetCopyFromSuCheck(row, IsCheckBoxChecked(GetChkCopyFromSU(Me)))
                    SetDynamicCheck(row, IsCheckBoxChecked(GetChkDynamic(Me)))
                    SetSelectedPortIndex(row, GetSelectedComboIndex(GetCmbSelectedPort(Me)))
                    SetIntervalText(row, CStr(GetNumericValue(GetTbInterval(Me))))
                    SetCheckSumCheck(row, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
                    ' Stops at the first matching row, so a second row with the same id is never
                    ' updated.
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        RunHelperAction()
    End Sub

    ''' <summary>
    ''' Restores the controls from each row whose id equals the tab text, then removes matching
    ''' nodes from the instruments tree of the current session's main form.
    ''' </summary>
    Private Sub BuildHeadingTree()
        Try
            ' There is no Exit For here, so if several rows share the id, each is applied in turn
            ' and the last one wins.
            For Each row As dsInstruments.dtHeadingRow In GetTableRows(Astronomy.AngleConverter.HeadingTable)
                If GetHeadingId(row) = GetDockTabText(Me) Then
                    SetTextBoxText(GetTbDesc(Me), GetHeadingTag(row))
                    ' CDec fails on an empty or non-numeric label, and the outer Try turns that
                    ' into an early stop with the remaining controls unchanged.
                    SetNumericValue(GetHeadingControl(Me), CDec(GetHeadingLabel(row)))
                    SetNumericValue(GetHeadingMagneticControl(Me), CDec(GetHeadingMagLabel(row)))
                    SetNumericValue(GetUdROT(Me), CDec(GetRotLabel(row)))
                    SetNumericValue(GetMagVarControl(Me), CDec(GetMagVarLabel(row)))
                    SetNumericValue(GetMagDevControl(Me), CDec(GetMagDevLabel(row)))
                    SetRadioButtonChecked(GetOptEastDev(Me), IsEastDevSelected(row))
                    SetRadioButtonChecked(GetOptWestDev(Me), IsWestDevSelected(row))
                    SetRadioButtonChecked(GetOptEastVar(Me), IsEastVarSelected(row))
                    SetRadioButtonChecked(GetOptWestVar(Me), IsWestVarSelected(row))
                    SetRadioButtonChecked(GetOptIIControl(Me), IsIISelected(row))
                    SetRadioButtonChecked(GetOptNativeControl(Me), IsNativeSelected(row))
                    SetRadioButtonChecked(GetOptPControl(Me), IsPSelected(row))
                    SetTextBoxText(GetStrPControl(Me), GetPString(row))
                    SetCheckBoxChecked(GetChkCopyFromSU(Me), IsCopyFromSuChecked(row))
                    SetCheckBoxChecked(GetChkHDG(Me), IsHdgChecked(row))
                    SetCheckBoxChecked(GetChkHDT(Me), IsHdtChecked(row))
                    SetCheckBoxChecked(GetChkHDM(Me), IsHdmChecked(row))

                    ' The THS and RSA pairs each get their own Try, so an unreadable value only
                    ' resets that pair to unchecked plus its default combo text, instead of
                    ' aborting the rest of the restore.
                    Try
                        SetCheckBoxChecked(GetChkTHS(Me), CBool(GetThsChecked(row)))
                        SetComboBoxText(GetCmbTHSmode(Me), GetThsMode(row))
                    Catch ex As Exception
                        SetCheckBoxChecked(GetChkTHS(Me), False)
                        SetComboBoxText(GetCmbTHSmode(Me), StringTable.Strings2.GetString(124))
                    End Try

                    Try
                        SetCheckBoxChecked(GetChkRSA(Me), CBool(GetRsaChecked(row)))
                        SetComboBoxText(GetCmbRSArudder(Me), GetRsaRudder(row))
                    Catch ex As Exception
                        SetCheckBoxChecked(GetChkRSA(Me), False)
                        SetComboBoxText(GetCmbRSArudder(Me), StringTable.Strings2.GetString(34862))
                    End Try

                    Try
                        SetCheckBoxChecked(GetChkROT(Me), IsRotChecked(row))
                    Catch ex As Exception
                        SetCheckBoxChecked(GetChkROT(Me), False)
                    End Try

                    ' Dynamic mode is restored only when the available-GPS combo lists at least
                    ' one item; with none it is forced off whatever the row says.
                    If GetItemCount(GetComboBoxItems(GetCmbAvailableGPS(Me))) > 0 Then
                        Try
                            SetCheckBoxChecked(GetChkDynamic(Me), IsDynamicChecked(row))
                        Catch ex As Exception
                            SetCheckBoxChecked(GetChkDynamic(Me), False)
                        End Try
                    Else
                        SetCheckBoxChecked(GetChkDynamic(Me), False)
                    End If

                    SetCheckBoxChecked(GetChecksumCheckBox(Me), IsCheckSumChecked(row))
                    ' The saved index is applied only if it is below the item count, e.g. a saved
                    ' 3 with three items (0 to 2) is skipped and the current selection stays.
                    If GetSelectedPort(row) < GetCmbSelectedPort(Me).Items.Count Then
                        SetSelectedIndex(GetCmbSelectedPort(Me), GetSelectedPort(row))
                    End If
                    SetNumericValue(GetTbInterval(Me), CDec(GetInterval(row)))

                    ' Pruning starts at each top-level node and runs once per matching row;
                    ' top-level nodes themselves are not tested, only their descendants.
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSessionCurrent())))
                        RemoveMatchingNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Walks a node's subtree depth first and removes each descendant whose first space-separated
    ''' piece of text, as SplitText returns it, equals the tab text.
    ''' </summary>
    Private Sub RemoveMatchingNodes(e As System.Windows.Forms.TreeNode)
        ' The children are copied into an ArrayList first, so removing a node does not change the
        ' collection being enumerated.
        For Each node As TreeNode In New ArrayList(DirectCast(GetChildTreeNodes(e), ICollection))
            If SplitText(GetNodeText(node), New Char() {" "c})(0) = GetDockTabText(Me) Then
                RemoveNode(node)
            End If

            ' Recursion still descends into a node that was just removed, so its children are
            ' visited too.
            RemoveMatchingNodes(node)
        Next
    End Sub

    ''' <summary>
    ''' Checking the box copies magnetic variation from _sourceUnit and picks East or West from its
    ''' east flag; unchecking resets it to zero East rather than restoring an earlier value.
    ''' </summary>
    Private Sub OnValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCopyFromSU.CheckedChanged
        If IsCheckBoxChecked(GetChkCopyFromSU(Me)) Then
            SetNumericValue(GetMagVarControl(Me), CDec(GetMagVarText(_sourceUnit)))
            If CBool(GetMagVarEastOption(_sourceUnit)) Then
                SetRadioButtonChecked(GetOptEastVar(Me), True)
            Else
                SetRadioButtonChecked(GetOptWestVar(Me), True)
            End If
        Else
            SetNumericValue(GetMagVarControl(Me), Decimal.Zero)
            SetRadioButtonChecked(GetOptEastVar(Me), True)
        End If
    End Sub

    ''' <summary>
    ''' Shows the selected port's parameters in a label, with the same separator string between each
    ''' value in both branches.
    ''' </summary>
    Private Sub BuildSettingsReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim portIndex As Integer
        Dim row As dsSettings.dtUDPsettingsRow
        Dim portText As StringBuilder
        Dim settingsText As StringBuilder

        ' Entries starting with this prefix pick a row of the UDP settings table by the number
        ' that follows; text of three characters or fewer means row 0.
        If StartsWithText(GetComboText(GetCmbSelectedPort(Me)), StringTable.Strings2.GetString(7024)) Then
            If GetTextLength(GetComboText(GetCmbSelectedPort(Me))) > 3 Then
                ' The text GetMidText returns from offset 4 must be numeric, since CInt throws
                ' otherwise and nothing here catches it.
                portIndex = CInt(GetMidText(GetComboText(GetCmbSelectedPort(Me)), 4))
            Else
                portIndex = 0
            End If

            ' portIndex is used as a row position, so it must be less than the table's row count.
            row = GetRowAt(GetTableRows(Astronomy.AngleConverter.UdpSettingsTable), portIndex)
            portText = New StringBuilder()
            AppendText(portText, GetIpAddress(row))
            AppendText(portText, StringTable.Strings2.GetString(7012))
            AppendText(portText, GetLocalPort(row))
            AppendText(portText, StringTable.Strings2.GetString(7012))
            AppendText(portText, GetRemotePort(row))
            SetLabelText(GetLblPortParameters(Me), BuilderToText(portText))
        Else
            ' Other entries are read by late binding: a property of the sending combo, named by
            ' the string table, gives the index into PendingPorts, which is kept in _cachedIndex.
            _cachedIndex = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))
            settingsText = New StringBuilder()
            ' Four properties of that pending item, each named by a string-table entry, are read
            ' by name and joined in order.
            AppendText(settingsText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _cachedIndex), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            AppendText(settingsText, StringTable.Strings2.GetString(7012))
            AppendText(settingsText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _cachedIndex), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            AppendText(settingsText, StringTable.Strings2.GetString(7012))
            AppendText(settingsText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _cachedIndex), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            AppendText(settingsText, StringTable.Strings2.GetString(7012))
            AppendText(settingsText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _cachedIndex), StringTable.Strings2.GetString(7120), CallType.Get).ToString())
            SetLabelText(GetLblPortParameters(Me), BuilderToText(settingsText))
        End If
    End Sub
End Class
