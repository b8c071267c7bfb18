' Runs when a heading document tab closes and when it loads. Closing reads the save-always and
' save-ask flags from `_generalSettings` and may prompt. It then stops the heading timer and
' dispatches a command for this tab, and may reload the headings. Last, it adds a node for the
' heading to the main form's instruments tree. Loading sets `_generalSettings` from the first
' settings row, which closing later reads. It then fills the port and GPS combos, builds the
' heading tree and optionally copies the magnetic variation.
Imports System.IO.Ports
Imports TD.SandDock

Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents RsaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblRSArudder As System.Windows.Forms.Label
    Friend WithEvents cmbRSArudder As System.Windows.Forms.ComboBox
    Friend WithEvents timerROT As System.Windows.Forms.Timer
    Friend WithEvents timerHeading As System.Windows.Forms.Timer
    ''' <summary>
    ''' Passed with the tab text to `DispatchCommand` on every close path that dispatches.
    ''' </summary>
    Private _cachedIndex As Integer
    ''' <summary>
    ''' Set to True just before each dispatch when closing.
    ''' </summary>
    Private _isModified As Boolean
    ''' <summary>
    ''' Holds the heading control's value as read at the very end of `Load`.
    ''' </summary>
    Private _rudderAngle As Decimal

    ''' <summary>
    ''' With save-always and save-ask both on, only the prompt runs.
    ''' </summary>
    Private Sub ConfirmAndSaveOnClose(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim result As System.Windows.Forms.DialogResult
        Dim foundNodes As TreeNode()
        Dim newNode As TreeNode

        ' The three blocks cover the flag combinations. With always on and ask off, the command is
        ' dispatched and the headings reload. With both off, it is dispatched without a reload.
        ' With ask on, the prompt decides whatever the always flag says.
        If ParseBoolean(GetSaveAlwaysOption(_generalSettings)) AndAlso Not ParseBoolean(GetSaveAskOption(_generalSettings)) Then
            _isModified = True
            StopTimer(ReadHeadingState(Me))
            DispatchCommand(_cachedIndex, GetDockTabText(Me))
            LoadHeadings()
        End If

        If Not ParseBoolean(GetSaveAlwaysOption(_generalSettings)) AndAlso Not ParseBoolean(GetSaveAskOption(_generalSettings)) Then
            _isModified = True
            StopTimer(ReadHeadingState(Me))
            DispatchCommand(_cachedIndex, GetDockTabText(Me))
        End If

        If ParseBoolean(GetSaveAskOption(_generalSettings)) Then
            result = ShowMessageBox(JoinThreeStrings(StringTable.Strings2.GetString(6666), GetDockTabText(Me), StringTable.Strings2.GetString(6694)), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)

            ' Cancel keeps the tab open and returns before the tree loop, so no node is added.
            If result = System.Windows.Forms.DialogResult.Cancel Then
                SetCancelClose(e, True)
                Return
            End If

            If result = System.Windows.Forms.DialogResult.Yes Then
                _isModified = True
                StopTimer(ReadHeadingState(Me))
                DispatchCommand(_cachedIndex, GetDockTabText(Me))
                LoadHeadings()
            ElseIf result = System.Windows.Forms.DialogResult.No Then
                _isModified = True
                StopTimer(ReadHeadingState(Me))
                DispatchCommand(_cachedIndex, GetDockTabText(Me))
            End If
        End If

        ' Only the first heading row whose id matches the tab text adds a node, because of the
        ' `Return`.
        For Each row As dsInstruments.dtHeadingRow In GetTableRows(Astronomy.AngleConverter.HeadingTable)
            If CompareTextValues(GetHeadingId(row), GetDockTabText(Me), False) = 0 Then
                ' Indexes the first found node, so this search must find at least one.
                foundNodes = CType(FindTreeNodes(GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSessionCurrent()))), StringTable.Strings2.GetString(13288), True), TreeNode())
                SetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetSessionCurrent())), foundNodes(0))
                newNode = New TreeNode()
                SetTreeNodeName(newNode, GetDockTabText(Me))
                ' The label is the tab text, the description box text and two fixed strings
                ' between and after them.
                SetTreeNodeText(newNode, JoinFourStrings(GetDockTabText(Me), StringTable.Strings2.GetString(6756), GetTextBoxText(GetTbDesc(Me)), StringTable.Strings2.GetString(6764)))
                AddTreeNode(GetChildTreeNodes(GetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetSessionCurrent())))), newNode)
                SortTreeNodes(GetInstrumentsTree(GetMainForm(GetSessionCurrent())))
                Return
            End If
        Next
    End Sub

    Private Sub OnPageShown(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnPortsRefresh(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no settings rows, `_generalSettings` keeps whatever value it already held.
        If GetRowCount(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            _generalSettings = CType(GetRowAt(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)
        End If

        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            AddComboItem(GetComboBoxItems(GetCmbSelectedPort(Me)), GetPortName(port))
        Next
        ' Replaces the selected port with the value `ResolveHelperValue` derives from the combo.
        SetCmbSelectedPort(Me, ResolveHelperValue(GetCmbSelectedPort(Me)))

        ' Its Boolean result is ignored here.
        TryCloseDockControls()
        BuildHeadingTree()
        ' The main form's course control takes this tab's heading value.
        SetNumericValue(GetCourseControl(GetMainForm(GetSessionCurrent())), GetNumericValue(GetHeadingControl(Me)))

        ' Reads the variation value and its east/west flag from `_generalSettings`, so a settings
        ' row must have been loaded.
        If IsCheckBoxChecked(GetChkCopyFromSU(Me)) Then
            SetNumericValue(GetMagVarControl(Me), ParseDecimal(GetMagVarText(_generalSettings)))
            If ParseBoolean(GetMagVarEastOption(_generalSettings)) Then
                SetRadioButtonChecked(GetOptEastVar(Me), True)
            Else
                SetRadioButtonChecked(GetOptWestVar(Me), True)
            End If
        End If

        _rudderAngle = GetNumericValue(GetHeadingControl(Me))
    End Sub

    ''' <summary>
    ''' Only the plain GPS combo is cleared, yet matching tabs go into both combos. Every match
    ''' resets both texts to item 0, so each combo shows its first entry. It never assigns a result,
    ''' so it returns False.
    ''' </summary>
    Private Function TryCloseDockControls() As Boolean
        ClearComboItems(GetComboBoxItems(GetCmbAvailableGPS(Me)))

        For Each dock As TD.SandDock.DockControl In CType(GetDockControlList(GetMainFormState(GetMainForm(GetSessionCurrent()))), TD.SandDock.DockControl())
            If GetDockSituation(dock) = DockSituation.Document Then
                ' A tab matches when its text, cut with `ExtractSubstring(…, 1, 3)`, equals a
                ' fixed string.
                If CompareTextValues(ExtractSubstring(GetDockTabText(dock), 1, 3), StringTable.Strings2.GetString(8330), False) = 0 Then
                    AddComboItem(GetComboBoxItems(GetCmbAvailableGPS(Me)), GetDockTabText(dock))
                    AddComboItem(GetComboBoxItems(GetCmbAvailableGPSMagnetic(Me)), GetDockTabText(dock))
                    SetComboBoxText(GetCmbAvailableGPS(Me), ConvertToText(GetComboItemAt(GetComboBoxItems(GetCmbAvailableGPS(Me)), 0)))
                    SetComboBoxText(GetCmbAvailableGPSMagnetic(Me), ConvertToText(GetComboItemAt(GetComboBoxItems(GetCmbAvailableGPSMagnetic(Me)), 0)))
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Repeats the scan for the magnetic GPS combo alone, clearing it first; it also returns False.
    ''' </summary>
    Private Function CheckDockControls() As Boolean
        ClearComboItems(GetComboBoxItems(GetCmbAvailableGPSMagnetic(Me)))

        For Each dock As TD.SandDock.DockControl In CType(GetDockControlList(GetMainFormState(GetMainForm(GetSessionCurrent()))), TD.SandDock.DockControl())
            If GetDockSituation(dock) = DockSituation.Document Then
                If CompareTextValues(ExtractSubstring(GetDockTabText(dock), 1, 3), StringTable.Strings2.GetString(8330), False) = 0 Then
                    AddComboItem(GetComboBoxItems(GetCmbAvailableGPSMagnetic(Me)), GetDockTabText(dock))
                    SetComboBoxText(GetCmbAvailableGPSMagnetic(Me), ConvertToText(GetComboItemAt(GetComboBoxItems(GetCmbAvailableGPSMagnetic(Me)), 0)))
                End If
            End If
        Next
    End Function

End Class
