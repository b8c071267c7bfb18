' Hosts a tabbed document for one vessel, whose tab text serves as its id. On Load it lists the
' pending serial ports, takes the first general-settings row, and fills the masks, position
' limits, time and default fields. On Closing the save settings and an optional Yes/No/Cancel
' prompt decide whether to stop the vessel's five timers, store the tab text under ActiveSessionId
' and refresh the target rows. It then adds a node for the vessel to the main form's instruments
' tree. Both handlers share _generalSettingsRow, which Load assigns and Closing reads.
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set to 1000 on every Load; it is public, so other code can read or change it.
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' Index under which the tab text is stored each time the document closes through a stopping
    ''' branch.
    ''' </summary>
    Private ActiveSessionId As Int32
    ''' <summary>
    ''' Set to True by the automatic-save branch and by a Yes or No answer; nothing here resets it.
    ''' </summary>
    Private _closeConfirmed As Boolean


    Private Sub OnDocumentClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing

        Dim Result As System.Windows.Forms.DialogResult
        Dim foundNodes As System.Windows.Forms.TreeNode()
        Dim vesselNode As System.Windows.Forms.TreeNode

        ' If both save settings are set, only the prompt runs.
        If ParseBoolean(GetRbSaveAlways(_generalSettingsRow)) AndAlso Not ParseBoolean(GetRbSaveAsk(_generalSettingsRow)) Then

            _closeConfirmed = True

            ' The same five timers are stopped in each branch that lets the close go ahead, and
            ' always before the tab text is stored.
            StopTimer(InvokeVesselLookup(Me))
            StopTimer(GetVesselTimer(Me))
            StopTimer(InvokeVesselAccessor(Me))
            StopTimer(InvokeVesselQuery(Me))
            StopTimer(InvokeVesselLoad(Me))

            StoreIndexedValue(ActiveSessionId, GetDockTabText(Me))

            ' Only the saving paths (automatic save and Yes) call PopulateTargetRows; a No answer
            ' skips it.
            PopulateTargetRows()

        End If

        ' A Cancel answer sets the cancel flag on e and returns before the tree step, so the
        ' document stays open and no node is added.
        If ParseBoolean(GetRbSaveAsk(_generalSettingsRow)) Then

            Result = ShowMessageBox(ConcatThreeStrings(StringTable.Strings2.GetString(6666), GetDockTabText(Me), StringTable.Strings2.GetString(6694)), StringTable.Strings2.GetString(9730), MessageBoxButtons.YesNoCancel)

            If Result = Windows.Forms.DialogResult.Cancel Then

                SetClosingCancel(e, True)
                Exit Sub

            ElseIf Result = Windows.Forms.DialogResult.Yes Then

                _closeConfirmed = True

                StopTimer(InvokeVesselLookup(Me))
                StopTimer(GetVesselTimer(Me))
                StopTimer(InvokeVesselAccessor(Me))
                StopTimer(InvokeVesselQuery(Me))
                StopTimer(InvokeVesselLoad(Me))

                StoreIndexedValue(ActiveSessionId, GetDockTabText(Me))

                PopulateTargetRows()

            ElseIf Result = Windows.Forms.DialogResult.No Then

                ' No still stops the timers and stores the tab text, but does not populate the
                ' target rows.
                _closeConfirmed = True

                StopTimer(InvokeVesselLookup(Me))
                StopTimer(GetVesselTimer(Me))
                StopTimer(InvokeVesselAccessor(Me))
                StopTimer(InvokeVesselQuery(Me))
                StopTimer(InvokeVesselLoad(Me))

                StoreIndexedValue(ActiveSessionId, GetDockTabText(Me))

            End If

        End If

        'We add the vessel to the instruments tree
        For Each targetRow As FenteNix.dsInstruments.dtTargetRow In GetDataRows(Astronomy.AngleConverter.TargetTable)

            ' Only the first target row whose id matches the tab text adds a node, because Exit
            ' Sub follows it, so duplicate ids give one node. If no row matches, the tree is left
            ' unchanged.
            If CompareStrings(GetTargetId(targetRow), GetDockTabText(Me), False) = 0 Then

                ' The first node found under this key, searching all levels, becomes the selected
                ' node and so the parent of the new node.
                foundNodes = CType(FindTreeNodes(GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedState()))), StringTable.Strings2.GetString(6740), True), System.Windows.Forms.TreeNode())

                SetSelectedNode(GetInstrumentsTree(GetMainForm(GetSharedState())), foundNodes(0))

                vesselNode = New System.Windows.Forms.TreeNode

                ' The node name is the position that FindSubstringIndex returns for a fixed
                ' substring within the tab text, converted to text.
                SetTreeNodeName(vesselNode, IntToString(FindSubstringIndex(GetDockTabText(Me), StringTable.Strings2.GetString(6750), CompareMethod.Binary)))

                ' The label prefers the alias. For tab "A1" with alias "Sea", it is "A1", a
                ' separator, "Sea" and a suffix; with an empty alias, the name box is used
                ' instead.
                If GetStringLength(GetTextBoxText(GetAliasTextBox(Me))) > 0 Then

                    SetTreeNodeText(vesselNode, ConcatFourStrings(GetDockTabText(Me), StringTable.Strings2.GetString(6756), GetTextBoxText(GetAliasTextBox(Me)), StringTable.Strings2.GetString(6764)))

                Else

                    SetTreeNodeText(vesselNode, ConcatFourStrings(GetDockTabText(Me), StringTable.Strings2.GetString(6756), GetTextBoxText(GetNameTextBox(Me)), StringTable.Strings2.GetString(6764)))

                End If

                SetTreeNodeToolTip(vesselNode, StringTable.Strings2.GetString(9762))

                AddTreeNode(GetTreeNodeChildren(GetSelectedNode(GetInstrumentsTree(GetMainForm(GetSharedState())))), vesselNode)

                ' Sorting after the add puts the new node in order among its siblings.
                SortTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedState())))

                Exit Sub

            End If

        Next

    End Sub

    Private Sub OnViewLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim positionLimits As Astronomy.AngleConverter.ConversionResult
        Dim myComPort As System.IO.Ports.SerialPort

        PositionUpdateTimerInterval = 1000L

        ' With an empty settings table, _generalSettingsRow keeps its earlier value, and the reads
        ' below use it.
        If GetRowCount(GetDataRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            _generalSettingsRow = CType(GetRowAt(GetDataRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), FenteNix.dsSettings.dtGeneralSettingsRow)
        End If

        'We list every available COM port
        For Each myComPort In Astronomy.AngleConverter.PendingPorts

            AddComboItem(GetComboItems(GetCmbSelectedPort(Me)), GetPortName(myComPort))

        Next

        ' The saved port is selected only after the list is filled, so it can match an item.
        SetSelectedPortName(Me, ReadSettingValue(GetCmbSelectedPort(Me)))

        SetMaskedTextMask(GetMinimumMaskedTextBox(Me), StringTable.Strings2.GetString(6802))
        SetMaskedTextMask(GetMaximumMaskedTextBox(Me), StringTable.Strings2.GetString(6838))

        ' These texts are placeholders; the computed limits overwrite them below.
        SetMaskedTextText(GetMinimumMaskedTextBox(Me), StringTable.Strings2.GetString(6876))
        SetMaskedTextText(GetMaximumMaskedTextBox(Me), StringTable.Strings2.GetString(6910))

        Dim initLat As Decimal = ReadDecimalValue(GetInitLatPos(_generalSettingsRow))
        Dim initLon As Decimal = ReadDecimalValueAlt(GetInitLonPos(_generalSettingsRow))
        Dim initRange As Decimal = CDec(ParseDouble(GetInitRange(_generalSettingsRow)))

        ' A range below one falls back to 10. For example, 0.5 becomes 10, while 1 stays 1.
        If CompareDecimals(initRange, Decimal.One) < 0 Then
            initRange = 10D
        End If

        ' The minimum and maximum come from the initial latitude, longitude and the adjusted
        ' range.
        positionLimits = ComputeSpanDecimal(initLat, initLon, initRange)

        SetMaskedTextText(GetMinimumMaskedTextBox(Me), DecimalToObject(positionLimits.Minimum))
        SetMaskedTextText(GetMaximumMaskedTextBox(Me), WrapDecimal(positionLimits.Maximum))

        ' Keeps nine characters, starting at index 2, of the formatted current time.
        SetTextBoxText(GetTimeTextBox(Me), GetSubstring(FormatValue(GetCurrentTime(), StringTable.Strings2.GetString(6946)), 2, 9))

        SetTextBoxText(GetTitleTextBox(Me), GetDockTabText(Me))
        SetTextBoxText(GetNameTextBox(Me), GetDockTabText(Me))

        ' Default dimensions are 80, 20, 5 and 15.
        SetTextBoxText(GetDimensionATextBox(Me), IntToString(80))
        SetTextBoxText(GetDimensionBTextBox(Me), IntToString(20))
        SetTextBoxText(GetDimensionCTextBox(Me), IntToString(5))
        SetTextBoxText(GetDimensionDTextBox(Me), IntToString(15))

        SetTextBoxText(GetFieldTextBox1(Me), StringTable.Strings2.GetString(7006))
        SetTextBoxText(GetFieldTextBox2(Me), StringTable.Strings2.GetString(7006))
        SetTextBoxText(GetFieldTextBox3(Me), StringTable.Strings2.GetString(7006))

        SetComboBoxSelectedIndex(GetOptionComboBox1(Me), 0)
        SetComboBoxSelectedIndex(GetOptionComboBox2(Me), 0)
        SetComboBoxSelectedIndex(GetOptionComboBox3(Me), 0)
        SetComboBoxSelectedIndex(GetOptionComboBox4(Me), 0)

        ' The Stop button starts disabled.
        SetControlEnabled(GetBtnStop(Me), False)

        ' Runs last, after every field has its value.
        RefreshTargetView()

    End Sub


End Class
