Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Public Speed As Single
    Private generalSettingsRow As dsSettings.dtGeneralSettingsRow
    Private _timeText As String

    Private ReadOnly Property _settings() As dsSettings.dtGeneralSettingsRow
        Get
            Return generalSettingsRow
        End Get
    End Property

    Private ReadOnly Property AppSettings() As dsSettings.dtGeneralSettingsRow
        Get
            Return generalSettingsRow
        End Get
    End Property

    ''' <summary>True while the tab is open (a document, docked or floating).</summary>
    Friend ReadOnly Property IsOpen() As Boolean
        Get
            Return DockSituation <> DockSituation.None
        End Get
    End Property

    Friend ReadOnly Property txtCourse() As TextBox
        Get
            Return tbCourse
        End Get
    End Property

    Friend ReadOnly Property txtSpeed() As TextBox
        Get
            Return tbVelocity
        End Get
    End Property

    Friend ReadOnly Property txtAltitude() As TextBox
        Get
            Return tbAltitude
        End Get
    End Property

    Friend ReadOnly Property txtBearing() As TextBox
        Get
            Return tbBearing
        End Get
    End Property

    Friend ReadOnly Property txtNextBearing() As TextBox
        Get
            Return tbBearingNextWPRhumbline
        End Get
    End Property

    Friend ReadOnly Property txtDistance() As TextBox
        Get
            Return tbDist
        End Get
    End Property

    Friend ReadOnly Property txtXte() As TextBox
        Get
            Return tbXTE
        End Get
    End Property

    Friend ReadOnly Property txtXteSide() As TextBox
        Get
            Return tbSteer
        End Get
    End Property

    Friend ReadOnly Property txtVmg() As TextBox
        Get
            Return tbVMG
        End Get
    End Property

    Friend ReadOnly Property RudderTextBox() As TextBox
        Get
            Return tbRudder
        End Get
    End Property

    Friend ReadOnly Property rbManual() As RadioButton
        Get
            Return rbNormal
        End Get
    End Property

    Friend ReadOnly Property rbAutoCourse() As RadioButton
        Get
            Return rbAuto
        End Get
    End Property

    Friend ReadOnly Property rbRoute() As RadioButton
        Get
            Return rbNavigate
        End Get
    End Property

    Friend ReadOnly Property rbFollowDock() As RadioButton
        Get
            Return rbSync
        End Get
    End Property

    Friend ReadOnly Property chkReverse() As CheckBox
        Get
            Return chkTrackBack
        End Get
    End Property

    Private Sub SaveInstruments()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    Private Sub RefreshInstrumentView()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The satellites-in-use box counts the checked satellites of the list on the selected tab,
    ''' the list GSA and GSV read.
    ''' </summary>
    Private Sub RefreshSelection()
        If GetTabPageText(GetSelectedTab(GetTabSatellites(Me))) = StringTable.Strings2.GetString(8330) Then
            SetTextBoxText(GetTbSats(Me), CStr(chkGPS.CheckedItems.Count))
        Else
            SetTextBoxText(GetTbSats(Me), CStr(chkWAAS.CheckedItems.Count))
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If cmbSelectedPort.SelectedIndex < 0 Then
            ToolTip1.Show(StringTable.Strings2.GetString(7636), cmbSelectedPort, 5000)
            cmbSelectedPort.Focus()
            Exit Sub
        End If

        If cmbSelectedPort.SelectedIndex >= Astronomy.AngleConverter.PendingPorts.Count Then
            _sentenceCount = 9900 + cmbSelectedPort.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
        ElseIf CBool(Astronomy.AngleConverter.TryInvokePortMethod(_sentenceCount, TabText)) = False Then
            Exit Sub
        End If

        _lastUpdateTime = Now
        PositionUpdateTimerInterval = CLng(udPosUpdate.Value * 1000)
        BaseUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)
        BaseUpdateTimer.Start()
        If tbInterval.Value > 0 Then
            BaseGpsTimer.Interval = CInt(tbInterval.Value * 1000)
            BaseGpsTimer.Start()
        Else
            BuildPositionReport(Nothing, Nothing)
        End If

        cmbSelectedPort.Enabled = False
        btnStart.Enabled = False
        btnStop.Enabled = True
        GroupBox2.Enabled = False
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        StopAndRelease()
        cmbSelectedPort.Enabled = True
        btnStart.Enabled = True
        btnStop.Enabled = False
        GroupBox2.Enabled = True
    End Sub

    Private Sub StopAndRelease()
        BaseGpsTimer.Stop()
        BaseUpdateTimer.Stop()
        Astronomy.AngleConverter.ExportRecord(_sentenceCount, TabText)
    End Sub

    ''' <summary>
    ''' Close as the general settings say: save always, never, or ask (Cancel keeps the tab open
    ''' and running). A save writes the row, saves the instruments and puts the node back in the
    ''' tree.
    ''' </summary>
    Private Sub OnGpsClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        Dim result As DialogResult = DialogResult.No

        If ConvertStringToBoolean(GetSaveAskOption(_settings)) Then
            result = ShowMessageBox(StringTable.Strings2.GetString(6666) & TabText & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)
            If result = DialogResult.Cancel Then
                e.Cancel = True
                Return
            End If
        ElseIf ConvertStringToBoolean(GetSaveAlwaysOption(_settings)) Then
            result = DialogResult.Yes
        End If

        If btnStop.Enabled Then StopAndRelease()
        If result = DialogResult.Yes Then
            LoadGpsInstrumentRows()
            AddGpsTreeNode()
        End If
    End Sub

    Private Sub AddGpsTreeNode()
        Dim folders As TreeNode()
        Dim newNode As TreeNode

        folders = CType(FindTreeNodes(GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedContext()))), StringTable.Strings2.GetString(8330), True), TreeNode())
        If folders.Length = 0 Then Return
        SetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetSharedContext())), folders(0))
        newNode = New TreeNode()
        SetTreeNodeName(newNode, TabText)
        SetTreeNodeText(newNode, ConcatFourStrings(TabText, StringTable.Strings2.GetString(6756), GetTextBoxText(GetDescriptionTextBox(Me)), StringTable.Strings2.GetString(6764)))
        newNode.Tag = TabText
        AddTreeNode(GetTreeNodeChildren(GetSelectedTreeNode(GetInstrumentsTree(GetMainForm(GetSharedContext())))), newNode)
        SortTreeView(GetInstrumentsTree(GetMainForm(GetSharedContext())))
    End Sub

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

End Class
