' Implements a dockable tabbed document. Its load handler fills the port list, input masks and
' coordinate bounds from the first general-settings row. Its closing handler applies the save
' settings, may cancel the close, and may add a node for a matching target to the main form's
' instruments tree. The closing handler reads the settings row chosen during load again, so load
' must run first.
Imports BitStream
Imports System.IO.Ports
Imports System.Text
Imports TD.SandDock
Imports System.Xml.XPath
Imports System.Xml.Serialization

Partial Public Class AIS_Base_Station
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents timerMessage4 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Index passed to ApplyIndexedValue, together with the tab text, whenever the closing handler
    ''' stores the document.
    ''' </summary>
    Private SelectedIndex As Integer
    ''' <summary>
    ''' Set to True at the start of every store path on closing, ahead of stopping the timer.
    ''' </summary>
    Private SuppressUpdates As Boolean

    ' This is called when the document is being docked/closed etc.
    Private Sub HandleDockClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim result As DialogResult

        ' If both save settings are on, only the prompt below runs.
        If (ParseBoolean(GetSaveAlwaysSetting(_generalSettingsRow))) AndAlso Not ParseBoolean(GetSaveAskSetting(_generalSettingsRow)) Then
            SuppressUpdates = True
            StopTimer(ReadStationData(Me))
            ApplyIndexedValue(SelectedIndex, GetDockTabText(Me))
            FillTargetRows()
        End If

        If (ParseBoolean(GetSaveAskSetting(_generalSettingsRow))) Then
            'See is we need to save it...
            result = ShowMessageBox(JoinThreeStrings("Do you want to save the changes you made to '", GetDockTabText(Me), "'?"), "Save", MessageBoxButtons.YesNoCancel)

            ' Cancel flags the closing event args and returns at once, so the document stays open
            ' and the target-tree update below is skipped.
            If (result = Windows.Forms.DialogResult.Cancel) Then
                SetClosingCancel(e, True)
                Return
            End If

            If (result = Windows.Forms.DialogResult.Yes) Then
                ' Try to save it...
                SuppressUpdates = True
                StopTimer(ReadStationData(Me))
                ApplyIndexedValue(SelectedIndex, GetDockTabText(Me))
                FillTargetRows()
            ElseIf (result = Windows.Forms.DialogResult.No) Then
                ' The No answer still stops the timer and applies the indexed value, but skips
                ' FillTargetRows, which both the Yes answer and the silent save path call.
                SuppressUpdates = True
                StopTimer(ReadStationData(Me))
                ApplyIndexedValue(SelectedIndex, GetDockTabText(Me))
            End If
        End If

        ' Runs whether or not a save happened. On the first target whose id matches the tab text,
        ' it adds a child node and returns, so at most one node is added per close.
        For Each row As dsInstruments.dtTargetRow In GetTableRows(Astronomy.AngleConverter.TargetTable)
            If (CompareStrings(GetTargetId(row), GetDockTabText(Me), False) = 0) Then
                ' The search includes child nodes and takes the first hit, which is then selected
                ' so that the new node is added beneath it.
                Dim foundNodes As TreeNode() = FindTreeNodes(GetTreeNodes(GetInstrumentsTree(GetMainForm(GetAppInstance()))), StringTable.Strings2.GetString(6740), True)
                SetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetAppInstance())), foundNodes(0))
                Dim node As New TreeNode()
                ' The node's name is the position of a substring within the tab text, converted to
                ' text.
                SetTreeNodeName(node, IntToText(FindSubstringPosition(GetDockTabText(Me), StringTable.Strings2.GetString(6750), CompareMethod.Binary)))
                SetTreeNodeText(node, JoinFourStrings(GetDockTabText(Me), StringTable.Strings2.GetString(6756), GetTextBoxText(GetNameTextBox(Me)), StringTable.Strings2.GetString(6764)))
                SetTreeNodeToolTip(node, StringTable.Strings2.GetString(47846))
                AddTreeNode(GetChildTreeNodes(GetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetAppInstance())))), node)
                SortTreeView(GetInstrumentsTree(GetMainForm(GetAppInstance())))
                Return
            End If
        Next
    End Sub

    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Only the first general-settings row is used. If the table is empty, the field keeps
        ' whatever value it already had, and the lines below still read through it.
        If (GetRowCount(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0) Then
            _generalSettingsRow = GetRowByIndex(GetTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0)
        End If

        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            AddComboItem(GetComboItems(GetPortComboBox(Me)), GetPortName(port))
        Next

        SetSupportValue(Me, ResolveSupportValue(GetPortComboBox(Me)))

        SetMaskPattern(GetMinMaskedBox(Me), StringTable.Strings2.GetString(6802))
        SetMaskPattern(GetMaxMaskedBox(Me), StringTable.Strings2.GetString(6838))
        ' These initial texts are overwritten below once the bounds have been computed.
        SetMaskedText(GetMinMaskedBox(Me), StringTable.Strings2.GetString(6876))
        SetMaskedText(GetMaxMaskedBox(Me), StringTable.Strings2.GetString(6910))

        Dim latitude As Decimal = ParseDecimalField(GetInitLatitude(_generalSettingsRow))
        Dim longitude As Decimal = ParseCoordinate(GetInitLongitude(_generalSettingsRow))
        Dim range As Decimal = CDec(ParseDouble(GetInitRange(_generalSettingsRow)))
        ' A stored range below 1 is replaced by 10, so 0.5 becomes 10 while 1 is kept as it is.
        If (CompareDecimals(range, Decimal.One) < 0) Then
            range = 10D
        End If
        Dim bounds As Astronomy.AngleConverter.ConversionResult = CreateGeoPoint(latitude, longitude, range)

        SetMaskedText(GetMinMaskedBox(Me), ConvertDecimalToObject(bounds.Minimum))
        SetMaskedText(GetMaxMaskedBox(Me), FormatDecimalValue(bounds.Maximum))

        SetTextBoxText(GetNameTextBox(Me), GetDockTabText(Me))
        ' The date box shows a slice of the current time, formatted with a stored pattern and cut
        ' with offset 2 and length 9.
        SetTextBoxText(GetDateTextBox(Me), GetSubstring(FormatValue(GetCurrentTime(), StringTable.Strings2.GetString(6946)), 2, 9))

        ' Defaults are the first item in both combo boxes and 10 in the numeric control, set
        ' before the settings tree is loaded.
        SetComboSelectedIndex(GetFirstComboBox(Me), 0)
        SetComboSelectedIndex(GetSecondComboBox(Me), 0)
        SetNumericValue(GetNumericControl(Me), 10D)

        LoadSettingsTree()
    End Sub
End Class
