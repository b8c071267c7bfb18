' Edits one transducer's settings in a dockable tabbed document, matching it to data rows and tree
' nodes by the document's tab text. On load it takes the general settings row, lists pending
' serial ports, fills the controls from the matching transducer row and removes that transducer's
' nodes from the instrument tree. On close, the general settings flags or a Yes/No/Cancel prompt
' decide whether control values are written back to the transducer row. Unless the close is
' cancelled, the timer is stopped and the setting is dispatched. A node for the transducer is then
' put back in the tree.
Imports TD.SandDock
Imports System.IO.Ports

Partial Public Class BaseTransducer
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Passed to DispatchSettingValue on every close path that is not cancelled; nothing here
    ''' assigns it.
    ''' </summary>
    Private _channelIndex As Integer
    ''' <summary>
    ''' Set true on every close path except Cancel, before the timer is stopped; this code only
    ''' writes it.
    ''' </summary>
    Private _isClosing As Boolean

#Region " Private Members "
    ''' <summary>
    ''' Both flags can be set at once: the prompt then decides, and nothing is saved before it.
    ''' </summary>
    Private Sub HandleDockClosing(ByVal e As Object, ByVal o As DockControlClosingEventArgs) Handles Me.Closing

        ' Only read inside the Ask branch.
        Dim answer As DialogResult
        Dim instrNodes As TreeNode()
        Dim groupNode As TreeNode

        ' With this flag set, and the ask flag not, the rows are saved without asking.
        If CBool(GetSaveAlwaysFlag(m_generalsettings_row)) AndAlso Not CBool(GetSaveAskFlag(m_generalsettings_row)) Then
            _isClosing = True
            StopTimer(GetTransducerInfo(Me))
            DispatchSettingValue(_channelIndex, GetDockTabText(Me))
            SaveTransducerRows()
        End If

        ' With neither flag set the document closes without saving: the timer stops and the
        ' setting is dispatched, but no row is written.
        If Not CBool(GetSaveAlwaysFlag(m_generalsettings_row)) AndAlso Not CBool(GetSaveAskFlag(m_generalsettings_row)) Then
            _isClosing = True
            StopTimer(GetTransducerInfo(Me))
            DispatchSettingValue(_channelIndex, GetDockTabText(Me))
        End If

        ' Each answer except Cancel repeats one of the unprompted paths above: Yes also saves, No
        ' does not.
        If CBool(GetSaveAskFlag(m_generalsettings_row)) Then

            answer = ShowMessage(StringTable.Strings2.GetString(6666) & GetDockTabText(Me) & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)

            If answer = DialogResult.Cancel Then
                ' Cancel marks the close as cancelled and leaves before the tree is touched, so
                ' the document stays open with its timer running.
                SetClosingCancel(o, True)
                Exit Sub
            ElseIf answer = DialogResult.Yes Then
                _isClosing = True
                StopTimer(GetTransducerInfo(Me))
                DispatchSettingValue(_channelIndex, GetDockTabText(Me))
                SaveTransducerRows()
            ElseIf answer = DialogResult.No Then
                _isClosing = True
                StopTimer(GetTransducerInfo(Me))
                DispatchSettingValue(_channelIndex, GetDockTabText(Me))
            End If

        End If

        'Update the instrument tree with this transducer's node.
        For Each row As dsInstruments.dtTransducerRow In GetTableRows(Astronomy.AngleConverter.TransducerTable)

            ' A node is only added when a row with this transducer's id already exists, so closing
            ' with No, or with neither flag set, adds nothing unless a row was saved earlier.
            If GetTransducerId(row) = GetDockTabText(Me) Then
                ' Indexing element 0 needs the search to find at least one node; an empty result
                ' throws here.
                instrNodes = CType(FindTreeNodes(GetTreeNodes(GetInstrumentTree(GetMainForm(GetAppState()))), StringTable.Strings2.GetString(53682), True), TreeNode())
                SetSelectedTreeNode(GetInstrumentTree(GetMainForm(GetAppState())), instrNodes(0))

                groupNode = New TreeNode
                SetTreeNodeName(groupNode, GetDockTabText(Me))
                ' Node text is the tab text, a separator string, the description box text and a
                ' closing string; ProcessTreeNodes later finds the node by the text before its
                ' first space.
                SetTreeNodeText(groupNode, GetDockTabText(Me) & StringTable.Strings2.GetString(6756) & GetTextBoxText(GetTbDesc(Me)) & StringTable.Strings2.GetString(6764))
                AddTreeNode(GetTreeNodeChildren(GetSelectedTreeNode(GetInstrumentTree(GetMainForm(GetAppState())))), groupNode)
                ' Sorting after the add places the new node in order among its siblings.
                SortTree(GetInstrumentTree(GetMainForm(GetAppState())))
                ' Leaving at the first matching row means duplicate ids still add only one node.
                Exit Sub
            End If

        Next

    End Sub

    Private Sub OnTransducerLoaded(ByVal e As Object, ByVal o As EventArgs) Handles Me.Load

        ' Only the first general settings row is used; with an empty table m_generalsettings_row
        ' keeps whatever value it already had.
        If GetRowCount(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            m_generalsettings_row = CType(GetRowAt(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)
        End If

        ' Names are added in PendingPorts order, and the port index saved by SaveTransducerRows
        ' refers to positions in this list.
        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            AddComboItem(GetComboItems(GetCmbSelectedPort(Me)), GetPortName(port))
        Next

        ' This selection can be replaced by the saved index when the controls are loaded.
        AssignCmbSelectedPort(Me, LookupSettingValue(GetCmbSelectedPort(Me)))

        ' Runs last so the port list is filled before the saved index is checked against its item
        ' count.
        LoadTransducerControls()

    End Sub

    Private Sub SaveTransducerRows()

        Dim found As Boolean
        Dim row As dsInstruments.dtTransducerRow

        ' This first pass only decides whether a row must be created; the values are written in
        ' the second pass.
        found = False
        For Each row In GetTableRows(Astronomy.AngleConverter.TransducerTable)
            If GetTransducerId(row) = GetDockTabText(Me) Then
                found = True
                Exit For
            End If
        Next

        'transducer row
        If Not found Then
            ' The new row gets only its name here; the loop below fills the rest when it finds the
            ' row by id.
            row = CType(CreateTableRow(Astronomy.AngleConverter.TransducerTable), dsInstruments.dtTransducerRow)
            SetTransducerName(row, GetDockTabText(Me))
            AddTableRow(GetTableRows(Astronomy.AngleConverter.TransducerTable), row)
        End If

        ' An exception stops the copy partway, leaving the row partly updated; it is discarded and
        ' ResetHelperState still runs.
        Try
            For Each row In GetTableRows(Astronomy.AngleConverter.TransducerTable)
                If GetTransducerId(row) = GetDockTabText(Me) Then
                    SetTransducerName(row, GetDockTabText(Me))
                    SetTransducerTag(row, GetTextBoxText(GetTbDesc(Me)))

                    ' Sensor flags and numbers are stored as text through CStr, e.g. a checked box
                    ' becomes "True", which LoadTransducerControls turns back with CBool and CDec.
                    SetS1ActiveText(row, CStr(IsCheckBoxChecked(GetS1Active(Me))))
                    SetTransducerS1Type(row, GetComboBoxText(GetS1TypeCombo(Me)))
                    SetTransducerUdS1Value(row, CStr(GetNumericValue(GetUdS1Value(Me))))
                    SetSensor1Unit(row, GetComboBoxText(GetS1UnitCombo(Me)))
                    SetSensor1Id(row, GetTextBoxText(GetS1IdBox(Me)))

                    SetSensor2Enabled(row, CStr(IsCheckBoxChecked(GetS2Active(Me))))
                    SetSensor2Type(row, GetComboBoxText(GetS2TypeCombo(Me)))
                    SetSensor2Value(row, CStr(GetNumericValue(GetUdS2Value(Me))))
                    SetSensor2Unit(row, GetComboBoxText(GetS2UnitCombo(Me)))
                    SetSensor2Id(row, GetTextBoxText(GetS2IdBox(Me)))

                    SetSensor3Enabled(row, CStr(IsCheckBoxChecked(GetS3Active(Me))))
                    SetSensor3Type(row, GetComboBoxText(GetS3TypeCombo(Me)))
                    SetSensor3Value(row, CStr(GetNumericValue(GetUdS3Value(Me))))
                    SetSensor3Unit(row, GetComboBoxText(GetS3UnitCombo(Me)))
                    SetSensor3Id(row, GetTextBoxText(GetTbS3Id(Me)))

                    SetSensor4Enabled(row, CStr(IsCheckBoxChecked(GetChkS4Active(Me))))
                    SetSensor4Type(row, GetComboBoxText(GetCmbS4Type(Me)))
                    SetSensor4Value(row, CStr(GetNumericValue(GetUdS4Value(Me))))
                    SetSensor4Unit(row, GetComboBoxText(GetCmbS4Unit(Me)))
                    SetSensor4Id(row, GetTextBoxText(GetTbS4Id(Me)))

                    ' The option radios and the checksum flag are stored as Booleans, unlike the
                    ' sensor flags.
                    SetOptionII(row, IsRadioChecked(GetOptIi(Me)))
                    SetOptionNative(row, IsRadioChecked(GetOptNative(Me)))
                    SetOptionP(row, IsRadioChecked(GetOptP(Me)))
                    SetStringP(row, GetTextBoxText(GetStrP(Me)))
                    SetXdrText(row, CStr(IsCheckBoxChecked(GetChkXdr(Me))))
                    ' The combo position is stored rather than the port name, so it only means the
                    ' same port while PendingPorts keeps its order.
                    SetSelectedPort(row, GetPortComboIndex(GetCmbSelectedPort(Me)))
                    SetIntervalText(row, CStr(GetNumericValue(GetTbInterval(Me))))
                    SetCheckSumEnabled(row, IsCheckBoxChecked(GetChkChecksum(Me)))
                    ' Only the first row with this id is updated.
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ResetHelperState()

    End Sub

    Private Sub LoadTransducerControls()

        ' An exception, such as stored text that CDec cannot convert, ends loading at that step;
        ' later controls keep their current values.
        Try
            For Each row As dsInstruments.dtTransducerRow In GetTableRows(Astronomy.AngleConverter.TransducerTable)
                If GetTransducerId(row) = GetDockTabText(Me) Then
                    SetTextBoxText(GetTbDesc(Me), GetRowTag(row))

                    SetCheckBoxChecked(GetS1Active(Me), CBool(GetSensor1Enabled(row)))
                    SetComboText(GetS1TypeCombo(Me), GetSensor1Type(row))
                    SetValue(GetUdS1Value(Me), CDec(GetSensor1Value(row)))
                    SetComboText(GetS1UnitCombo(Me), GetSensor1Unit(row))
                    SetTextBoxText(GetS1IdBox(Me), GetSensor1Id(row))

                    SetCheckBoxChecked(GetS2Active(Me), CBool(GetSensor2Enabled(row)))
                    SetComboText(GetS2TypeCombo(Me), GetSensor2Type(row))
                    SetValue(GetUdS2Value(Me), CDec(GetSensor2Value(row)))
                    SetComboText(GetS2UnitCombo(Me), GetSensor2Unit(row))
                    SetTextBoxText(GetS2IdBox(Me), GetSensor2Id(row))

                    SetCheckBoxChecked(GetS3Active(Me), CBool(GetSensor3Enabled(row)))
                    SetComboText(GetS3TypeCombo(Me), GetSensor3Type(row))
                    SetValue(GetUdS3Value(Me), CDec(GetSensor3Value(row)))
                    SetComboText(GetS3UnitCombo(Me), GetSensor3Unit(row))
                    SetTextBoxText(GetTbS3Id(Me), GetSensor3Id(row))

                    SetCheckBoxChecked(GetChkS4Active(Me), CBool(GetSensor4Enabled(row)))
                    SetComboText(GetCmbS4Type(Me), GetSensor4Type(row))
                    SetValue(GetUdS4Value(Me), CDec(GetSensor4Value(row)))
                    SetComboText(GetCmbS4Unit(Me), GetSensor4Unit(row))
                    SetTextBoxText(GetTbS4Id(Me), GetSensor4Id(row))

                    SetRadioButtonChecked(GetOptIi(Me), GetOptionII(row))
                    SetRadioButtonChecked(GetOptNative(Me), GetOptionNative(row))
                    SetRadioButtonChecked(GetOptP(Me), GetOptionP(row))
                    SetTextBoxText(GetStrP(Me), GetStringP(row))
                    SetCheckBoxChecked(GetChkXdr(Me), CBool(GetXdrText(row)))
                    SetCheckBoxChecked(GetChkChecksum(Me), GetCheckSumEnabled(row))
                    ' For example, a saved index of 3 with two pending ports fails this check, and
                    ' the selection made from LookupSettingValue stays.
                    If GetSelectedPort(row) < GetCmbSelectedPort(Me).Items.Count Then
                        SetComboSelectedIndex(GetCmbSelectedPort(Me), GetSelectedPort(row))
                    End If
                    SetValue(GetTbInterval(Me), CDec(GetIntervalText(row)))

                    ' Removes this transducer's nodes anywhere below the top-level nodes, undoing
                    ' the node added on close while the document is open.
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentTree(GetMainForm(GetAppState())))
                        ProcessTreeNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ProcessTreeNodes(ByVal e As TreeNode)

        ' Children are copied into an ArrayList first, so removing a node does not change the
        ' collection being enumerated.
        For Each node As TreeNode In New ArrayList(DirectCast(GetTreeNodeChildren(e), ICollection))
            ' For example, node text "T1 ..." splits to "T1" and matches a tab named "T1"; a tab
            ' text containing a space never matches, since only the first word is compared.
            If SplitText(GetTreeNodeText(node), New Char() {" "c})(0) = GetDockTabText(Me) Then
                RemoveTreeNode(node)
            End If
            ' Recursion also runs into a removed node, so matching nodes under it are removed too.
            ProcessTreeNodes(node)
        Next

    End Sub

#End Region

End Class
