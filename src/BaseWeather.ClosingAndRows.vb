' Keeps a weather instrument tab in step with its row in the weather table, using the tab's text
' as the key. On load, the general settings row and the pending serial ports are read. The form is
' then filled from the matching weather row, and tree nodes keyed by the tab text are removed. On
' closing, the save-always and ask options decide whether the timer is stopped, an event is
' relayed and the form is written back. If a row with the key exists, a node for it is then added
' back under a located tree node.
Imports System.IO.Ports

Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Passed with the tab text to RelayEvent on every closing path that stops the timer.
    ''' </summary>
    Private _rowIndex As Integer
    ''' <summary>
    ''' Set to True on each closing path that stops the timer, whether or not the form is then
    ''' saved.
    ''' </summary>
    Private _isDirty As Boolean

    ''' <summary>
    ''' Handles the tab's Closing event: first the optional save and stop, then re-adding a tree
    ''' node for this tab's weather row.
    ''' </summary>
    Private Sub ConfirmSaveOnClose(ByVal sender As System.Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim result As DialogResult
        ' With both options set, the ask option wins: nothing is saved or stopped before the prompt.
        If CBool(GetSaveAlwaysOption(_generalSettings)) AndAlso Not CBool(GetAskSaveOption(_generalSettings)) Then
            _isDirty = True
            StopTimer(InvokeRefresh(Me))
            RelayEvent(_rowIndex, GetDockTabText(Me))
            SaveFormToRows()
        End If

        If CBool(GetAskSaveOption(_generalSettings)) Then
            result = ShowMessage(StringTable.Strings2.GetString(6666) & GetDockTabText(Me) & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)
            ' Cancel marks the close as cancelled and returns before the tree step, so the tab
            ' stays open and nothing is saved, stopped or added.
            If result = DialogResult.Cancel Then
                SetClosingCancel(e, True)
                Exit Sub
            End If
            If result = DialogResult.Yes Then
                _isDirty = True
                StopTimer(InvokeRefresh(Me))
                RelayEvent(_rowIndex, GetDockTabText(Me))
                SaveFormToRows()
            ElseIf result = DialogResult.No Then
                _isDirty = True
                StopTimer(InvokeRefresh(Me))
                RelayEvent(_rowIndex, GetDockTabText(Me))
            End If
        End If

        ' Only a row whose id equals the tab text leads to a node, which undoes the removal
        ' LoadFormFromRows performs on open.
        For Each row As dsInstruments.dtWeatherRow In GetTableRows(Astronomy.AngleConverter.WeatherTable)
            If GetWeatherId(row) = GetDockTabText(Me) Then
                Dim foundNodes() As TreeNode = FindTreeNodes(GetTreeNodes(GetInstrumentTree(GetMainForm(GetAppInstance()))), StringTable.Strings2.GetString(43548), True)
                ' Selecting the first found node makes it the parent that GetSelectedTreeNode
                ' returns for the add below.
                SetSelectedTreeNode(GetInstrumentTree(GetMainForm(GetAppInstance())), foundNodes(0))
                Dim newNode As TreeNode = New TreeNode()
                SetTreeNodeName(newNode, GetDockTabText(Me))
                ' The node text starts with the tab text, the key that RemoveMatchingNodes
                ' compares when this id is loaded again.
                SetTreeNodeText(newNode, GetDockTabText(Me) & StringTable.Strings2.GetString(6756) & GetTextBoxText(GetDescriptionTextBox(Me)) & StringTable.Strings2.GetString(6764))
                AddTreeNode(GetChildTreeNodes(GetSelectedTreeNode(GetInstrumentTree(GetMainForm(GetAppInstance())))), newNode)
                SortTree(GetInstrumentTree(GetMainForm(GetAppInstance())))
                ' Leaving after the first match means at most one node is added per close.
                Exit Sub
            End If
        Next
    End Sub

    Private Sub LoadSerialPorts(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' _generalSettings is taken from the first settings row only when the table has rows;
        ' otherwise it keeps its prior value, which the closing handler reads.
        If GetRowCount(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            _generalSettings = CType(GetRowAt(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)
        End If
        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            AddComboItem(GetComboItems(GetSelectedPortCombo(Me)), GetPortName(port))
        Next
        ' The port combo is filled before LoadFormFromRows runs, because the saved port index is
        ' checked against the combo's item count.
        SetCmbSelectedPort(Me, LookupValue(GetSelectedPortCombo(Me)))
        ArrangeDockControls()
        LoadFormFromRows()
    End Sub

    ''' <summary>
    ''' Works in two passes: ensure a row with the tab text as id exists, then copy every control's
    ''' state into that row.
    ''' </summary>
    Private Sub SaveFormToRows()
        Dim found As Boolean = False
        Dim row As dsInstruments.dtWeatherRow
        For Each row In GetTableRows(Astronomy.AngleConverter.WeatherTable)
            If GetWeatherId(row) = GetDockTabText(Me) Then
                found = True
                Exit For
            End If
        Next
        If Not found Then
            ' A new row gets only its id, so the second pass below always finds a row to fill.
            row = CType(CreateTableRow(Astronomy.AngleConverter.WeatherTable), dsInstruments.dtWeatherRow)
            SetWeatherId(row, GetDockTabText(Me))
            AddTableRow(GetTableRows(Astronomy.AngleConverter.WeatherTable), row)
        End If

        ' An exception part way through leaves earlier fields written and later ones unchanged.
        ' FlushPending still runs because it sits after the Try.
        Try
            For Each row In GetTableRows(Astronomy.AngleConverter.WeatherTable)
                If GetWeatherId(row) = GetDockTabText(Me) Then
                    SetWeatherId(row, GetDockTabText(Me))
                    SetWeatherTag(row, GetTextBoxText(GetDescriptionTextBox(Me)))
                    SetWindSpeed(row, CStr(GetNumericValue(GetWindSpeedBox(Me))))
                    SetKnotsOption(row, IsRadioChecked(GetKnotsOption(Me)))
                    SetKmOption(row, IsRadioChecked(GetKilometersOption(Me)))
                    SetMetersOption(row, IsRadioChecked(GetMetersOption(Me)))
                    SetRandomVar(row, CStr(GetNumericValue(GetRandomVarBox(Me))))
                    SetWindAngle(row, CStr(GetNumericValue(GetWindAngleBox(Me))))
                    SetWindAngleTrueOption(row, IsRadioChecked(GetWindAngleTrueOption2(Me)))
                    SetWindAngleRelativeOption(row, IsRadioChecked(GetWindAngleRelativeOption(Me)))
                    SetRandomWindShift(row, CStr(GetNumericValue(GetRandomWindShiftBox(Me))))
                    SetWaterTemperature(row, CStr(GetNumericValue(GetUdWaterTemperature(Me))))
                    SetIIOption(row, IsRadioChecked(GetOptionIIControl(Me)))
                    SetWIOption(row, IsRadioChecked(GetOptionWIControl(Me)))
                    SetPOption(row, IsRadioChecked(GetParityOption(Me)))
                    SetStrP(row, GetTextBoxText(GetStrPControl(Me)))
                    SetChkMWD(row, IsCheckBoxChecked(GetMwdCheckBox(Me)))
                    SetChkMWV(row, IsCheckBoxChecked(GetMwvCheckBox(Me)))
                    SetChkVWR(row, IsCheckBoxChecked(GetVwrCheckBox(Me)))
                    SetChkVWT(row, IsCheckBoxChecked(GetVwtCheckBox(Me)))
                    SetChkMTW(row, IsCheckBoxChecked(GetMtwCheckBox(Me)))
                    ' Stores the combo's index, not the port name, so its meaning depends on the
                    ' order of PendingPorts at the next load.
                    SetSelectedPort(row, GetSelectedIndex(GetSelectedPortCombo(Me)))
                    SetInterval(row, CStr(GetNumericValue(GetIntervalTextBox(Me))))
                    SetCheckSum(row, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
        FlushPending()
    End Sub

    Private Sub LoadFormFromRows()
        Try
            For Each row As dsInstruments.dtWeatherRow In GetTableRows(Astronomy.AngleConverter.WeatherTable)
                If GetWeatherId(row) = GetDockTabText(Me) Then
                    SetTextBoxText(GetDescriptionTextBox(Me), GetWeatherTag(row))
                    ' Numeric fields are stored as strings and converted with CDec. A failed
                    ' conversion jumps to the Catch and skips every later field.
                    SetNumericValue(GetWindSpeedBox(Me), CDec(GetWindSpeed(row)))
                    SetRadioButtonChecked(GetKnotsOption(Me), GetKnotsOption2(row))
                    SetRadioButtonChecked(GetKilometersOption(Me), GetKilometersOption2(row))
                    SetRadioButtonChecked(GetMetersOption(Me), GetMetersOption2(row))
                    SetNumericValue(GetRandomVarBox(Me), CDec(GetRandomVar(row)))
                    SetNumericValue(GetWindAngleBox(Me), CDec(GetWindAngle(row)))
                    SetRadioButtonChecked(GetWindAngleTrueOption2(Me), GetWindAngleTrueOption(row))
                    SetRadioButtonChecked(GetWindAngleRelativeOption(Me), GetWindAngleRelativeOption2(row))
                    SetNumericValue(GetRandomWindShiftBox(Me), CDec(GetRandomWindShift(row)))
                    SetNumericValue(GetUdWaterTemperature(Me), CDec(GetWaterTemperature(row)))
                    SetRadioButtonChecked(GetOptionIIControl(Me), GetIIOption(row))
                    SetRadioButtonChecked(GetOptionWIControl(Me), GetWIOption(row))
                    SetRadioButtonChecked(GetParityOption(Me), GetPOption(row))
                    SetTextBoxText(GetStrPControl(Me), GetStrP(row))
                    SetCheckBoxChecked(GetMwdCheckBox(Me), GetChkMWD(row))
                    SetCheckBoxChecked(GetMwvCheckBox(Me), GetChkMWV(row))
                    SetCheckBoxChecked(GetVwrCheckBox(Me), GetChkVWR(row))
                    SetCheckBoxChecked(GetVwtCheckBox(Me), GetChkVWT(row))
                    SetCheckBoxChecked(GetMtwCheckBox(Me), GetChkMTW(row))
                    SetCheckBoxChecked(GetChecksumCheckBox(Me), GetCheckSum(row))
                    ' For example, a saved index of 3 with only two ports listed leaves the
                    ' selection set during Load.
                    If GetSelectedPort(row) < GetSelectedPortCombo(Me).Items.Count Then
                        SetSelectedIndex(GetSelectedPortCombo(Me), GetSelectedPort(row))
                    End If
                    SetNumericValue(GetIntervalTextBox(Me), CDec(GetInterval(row)))
                    ' Only descendants of each root are checked; RemoveMatchingNodes never tests
                    ' the roots themselves.
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentTree(GetMainForm(GetAppInstance())))
                        RemoveMatchingNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveMatchingNodes(ByVal parentNode As TreeNode)
        ' Copying the children first lets nodes be removed without changing the collection being
        ' looped over. With zero children the upper bound is -1, giving an empty array.
        Dim childNodes(parentNode.Nodes.Count - 1) As TreeNode
        parentNode.Nodes.CopyTo(childNodes, 0)
        For Each node As TreeNode In childNodes
            ' Compares the first space-separated word: with tab text W1, a node "W1 (x)" is
            ' removed but "W10 (x)" is not.
            If node.Text.Split(" "c)(0) = GetDockTabText(Me) Then
                RemoveTreeNode(node)
            End If
            ' Recurses into every child, so matches at any depth are removed.
            RemoveMatchingNodes(node)
        Next
    End Sub
End Class
