#Region " Imports "

Imports System.Runtime.CompilerServices

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Other names of the dock manager, the tree and the controls "

    ' The files of frmMain and the classes around it name one control under several names. The
    ' field is the declared or the most used name; each other name is served here.

    Friend ReadOnly Property SandDockManager1 As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property DockSite As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property DockSite1 As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property submainControl As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property sandDockManager As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property DockManager As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property DockingManager As TD.SandDock.SandDockManager
        Get
            Return SandDockManager3
        End Get
    End Property

    Friend ReadOnly Property tvFiniteStates As TreeView
        Get
            Return tvInstruments
        End Get
    End Property

    Friend ReadOnly Property trvInstruments As TreeView
        Get
            Return tvInstruments
        End Get
    End Property

    Friend ReadOnly Property tvwInstruments As TreeView
        Get
            Return tvInstruments
        End Get
    End Property

    Friend ReadOnly Property InstrumentTree As TreeView
        Get
            Return tvInstruments
        End Get
    End Property

    Friend ReadOnly Property tvwAISvesselPieces As TreeView
        Get
            Return tvInstruments
        End Get
    End Property

    ''' <summary>The status text of the status bar (the windows write "port opened" messages here).</summary>
    Friend ReadOnly Property ToolStripStatusLabel_status1 As ToolStripStatusLabel
        Get
            Return lblStatus
        End Get
    End Property

    Friend ReadOnly Property ssStatus As ToolStripStatusLabel
        Get
            Return lblStatus
        End Get
    End Property

    Friend ReadOnly Property StatusStrip As ToolStripStatusLabel
        Get
            Return lblStatus
        End Get
    End Property

    Friend ReadOnly Property txtTrace As RichTextBox
        Get
            Return rtbTrace
        End Get
    End Property

    Friend ReadOnly Property udCourse As NumericUpDown
        Get
            Return nudCourse
        End Get
    End Property

    Friend ReadOnly Property CourseUpDown As NumericUpDown
        Get
            Return nudCourse
        End Get
    End Property

    Friend ReadOnly Property RudderUpDown As NumericUpDown
        Get
            Return udRudder
        End Get
    End Property

    Friend ReadOnly Property udRudderControl As NumericUpDown
        Get
            Return udRudder
        End Get
    End Property

    Friend ReadOnly Property tbRudder As TrackBar
        Get
            Return trbRudder
        End Get
    End Property

    Friend ReadOnly Property ControlWindow As TD.SandDock.DockableWindow
        Get
            Return wndControl
        End Get
    End Property

    Friend ReadOnly Property cmsWindow As ContextMenuStrip
        Get
            Return cmnuWindow
        End Get
    End Property

    Friend ReadOnly Property cmnuFreeze As ToolStripMenuItem
        Get
            Return ctxFreeze
        End Get
    End Property

    Friend ReadOnly Property btnLogFile As ToolStripButton
        Get
            Return LogFileToolStripButton
        End Get
    End Property

    Friend ReadOnly Property PlaybackToolStripButton As ToolStripButton
        Get
            Return btnPlayback
        End Get
    End Property

    Friend ReadOnly Property tsbPlay As ToolStripDropDownButton
        Get
            Return PlayToolStripButton
        End Get
    End Property

    Friend ReadOnly Property tsbSave As ToolStripButton
        Get
            Return SaveToolStripButton
        End Get
    End Property

    Friend ReadOnly Property tsbPrint As ToolStripButton
        Get
            Return PrintToolStripButton
        End Get
    End Property

    Friend ReadOnly Property docToPrint As System.Drawing.Printing.PrintDocument
        Get
            Return printDocument1
        End Get
    End Property

#End Region

#Region " Trace "

    ''' <summary>
    ''' Appends a line in the given colour to the trace window, unless the trace is frozen
    ''' (ctxFreeze / mnuFreeze). Called from the send and receive workers too: off the window's
    ''' thread it passes itself to Invoke (the module's delegate LogMessageHandler).
    ''' </summary>
    Public Sub WriteToTrace(ByVal text As String, ByVal color As Color)
        If rtbTrace.InvokeRequired Then
            rtbTrace.Invoke(New Astronomy.AngleConverter.LogMessageHandler(AddressOf WriteToTrace), New Object() {text, color})
            Return
        End If
        If ctxFreeze.Checked Then Return
        rtbTrace.SelectionStart = rtbTrace.TextLength
        rtbTrace.SelectionLength = 0
        rtbTrace.SelectionColor = color
        rtbTrace.AppendText(text)
        If Not text.EndsWith(vbLf) Then rtbTrace.AppendText(vbLf)
        rtbTrace.ScrollToCaret()
    End Sub

#End Region

#Region " Routines the code calls under other names "

    ''' <summary>
    ''' Another version's language library, captions by key. In this version the hidden string
    ''' table holds the captions, so a key is served there (as its token).
    ''' </summary>
    Private ReadOnly g_LanguageLibrary As New StringTable.Strings2()

    ' Tab names: a default name gets the first free number (GetNextAnonymousDocTitle, frmMain.CloseAllDocuments.vb).
    Private Function GetNewInstrumentName(ByVal defaultName As String) As String
        Return GetNextAnonymousDocTitle(defaultName)
    End Function

    Private Function GetNewDocumentTitle(ByVal defaultName As String) As String
        Return GetNextAnonymousDocTitle(defaultName)
    End Function

    Private Function GetUniqueDocumentName(ByVal defaultName As String) As String
        Return GetNextAnonymousDocTitle(defaultName)
    End Function

    ''' <summary>The title of a new instrument opened from its folder node in the tree.</summary>
    Private Function BuildSentence(ByVal nodeText As String) As String
        Return GetNextAnonymousDocTitle(nodeText)
    End Function

    ' Edit menu: Cut and Copy (Paste and Select all are OnActionThree and OnActionFour).
    Private Sub PerformActionOne()
        CutAll()
    End Sub

    Private Sub PerformActionTwo()
        CopyAll()
    End Sub

    ' The module's start and stop steps, in the order LoadSettings and SaveDockLayoutOnClose call them.

    ''' <summary>The licence check: true only when the registry holds the activation key.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsDeviceConnected() As Boolean
        Return Astronomy.AngleConverter.TryInitialize()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ReleaseDeviceLink()
        Astronomy.AngleConverter.ScanPorts()
    End Sub

    ''' <summary>Reads settings.xml or makes the defaults, with a communications row per scanned port.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StartDeviceStream()
        Astronomy.AngleConverter.LoadSettings()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub CloseDeviceStream()
        Astronomy.AngleConverter.LoadAllTables()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetDeviceState()
        Astronomy.AngleConverter.StartBackgroundWorkers()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RunExternalInitializer()
        Astronomy.AngleConverter.CloseConnections()
    End Sub

    ''' <summary>Writes settings.xml.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StartDeviceSession()
        Astronomy.AngleConverter.RebuildSchema()
    End Sub

    ''' <summary>Writes instruments.xml.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SaveInstruments()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    ''' <summary>Applies the communication settings rows to the serial ports.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UpdateBaseCommSettings(commSettings As Object)
        DirectCast(commSettings, BaseCommSettings).ApplySerialPortSettings()
    End Sub

    ''' <summary>The name chosen in frmOpenInstrument.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeOpenInstrumentMethod(dialog As Object) As Object
        Return DirectCast(dialog, frmOpenInstrument).Tag
    End Function

    ''' <summary>The dock manager of the main window.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeFrmMainOperation(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SandDockManager3
    End Function

#End Region

#Region " The main window's controls "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).nudCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).nudVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).udRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).nudAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseTrackBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).trbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityTrackBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).trbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderTrackBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).trbRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeTrackBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).trbAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseGroupBox(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpCourseControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityGroupBox(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpVelocityControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderGroupBox(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpRudderControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeGroupBox(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpAltitudeControl
    End Function

    ''' <summary>The rudder's "at zero" button: ticked when the rudder comes to 0; ticking it centres the rudder.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToggleControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).chkRudderZero
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsWindow(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).wndInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetsWindow(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).wndTargets
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlWindow(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).wndControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTraceIOWindow(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).wndTraceIO
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStatusStrip(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).lblStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWpPathStatusLabel(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).lblWpPath
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEditMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).EditToolStripMenuItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SaveToolStripMenuItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAsMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SaveAsToolStripMenuItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCommunicationsSettingsMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).CommunicationsSettingsToolStripMenuItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGeneralSettingsMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tsiGeneralSettings
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFreezeContextMenu(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).ctxFreeze
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).cmnuBar1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCommunicationsSettingsButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).CommunicationsSettingsToolstripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SaveToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPrintButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).PrintToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPlayButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).PlayToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCutButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).CutToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCopyButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).CopyToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPasteButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).PasteToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDeleteButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).DeleteToolstripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLoadButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).LoadToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLogFileButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).LogFileToolStripButton
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPlaybackButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).btnPlayback
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBamButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).btnBAM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOpenFileDialog(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).OpenFileDialog1
    End Function

#End Region

#Region " Dock controls "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetActiveTabbedDocument(manager As Object) As Object
        ' Nothing when no document is open.
        Return DirectCast(manager, TD.SandDock.SandDockManager).ActiveTabbedDocument
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlsOf(manager As Object, situation As TD.SandDock.DockSituation) As Object
        Return DirectCast(manager, TD.SandDock.SandDockManager).GetDockControls(situation)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDockControlManager(dockControl As Object, manager As Object)
        DirectCast(dockControl, TD.SandDock.DockControl).Manager = DirectCast(manager, TD.SandDock.SandDockManager)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlTabText(dockControl As Object) As Object
        Return DirectCast(dockControl, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDockControlTabText(dockControl As Object, value As Object)
        DirectCast(dockControl, TD.SandDock.DockControl).TabText = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlText(dockControl As Object) As Object
        Return DirectCast(dockControl, TD.SandDock.DockControl).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDockControlText(dockControl As Object, value As Object)
        DirectCast(dockControl, TD.SandDock.DockControl).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub OpenTabbedDocument(dockControl As Object)
        DirectCast(dockControl, TD.SandDock.DockControl).Open()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub OpenDockableWindow(window As Object)
        DirectCast(window, TD.SandDock.DockableWindow).Open()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEventDockControl(e As Object) As Object
        ' Late bound: DockControlEventArgs and DockControlClosingEventArgs both carry DockControl.
        Return e.DockControl
    End Function

#End Region

#Region " Controls "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControls(control As Object) As Object
        Return DirectCast(control, Control).Controls
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlByName(controls As Object, name As Object) As Object
        ' Nothing when no control has this name.
        Return DirectCast(controls, Control.ControlCollection)(DirectCast(name, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlName(control As Object) As Object
        Return DirectCast(control, Control).Name
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlTag(control As Object) As Object
        Return DirectCast(control, Control).Tag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlText(control As Object) As Object
        Return DirectCast(control, Control).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlText(control As Object, value As Object)
        DirectCast(control, Control).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlVisible(control As Object, value As Boolean)
        DirectCast(control, Control).Visible = value
    End Sub

    ''' <summary>A field takes the control panel's value when it is enabled; a disabled one gives its value back.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AcceptsValue(control As Object) As Boolean
        Return DirectCast(control, Control).Enabled
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetActiveControl(container As Object) As Object
        Return DirectCast(container, ContainerControl).ActiveControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroupBoxEnabled(groupBox As Object, value As Boolean)
        DirectCast(groupBox, GroupBox).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroupBoxText(groupBox As Object, value As Object)
        DirectCast(groupBox, GroupBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(textBox As Object, value As Object)
        DirectCast(textBox, TextBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UndoTextBox(textBox As Object)
        DirectCast(textBox, TextBoxBase).Undo()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UndoMaskedTextBox(textBox As Object)
        DirectCast(textBox, MaskedTextBox).Undo()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SaveRichTextFile(richTextBox As Object, path As Object, fileType As RichTextBoxStreamType)
        DirectCast(richTextBox, RichTextBox).SaveFile(DirectCast(path, String), fileType)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToggleState(checkBox As Object, value As Boolean)
        DirectCast(checkBox, CheckBox).Checked = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericUpDownValue(upDown As Object) As Decimal
        Return GetNumericValue(upDown)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericValue(upDown As Object, value As Decimal)
        ' Throws ArgumentOutOfRangeException outside Minimum to Maximum.
        DirectCast(upDown, NumericUpDown).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericMaximum(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Maximum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericMaximum(upDown As Object, value As Decimal)
        DirectCast(upDown, NumericUpDown).Maximum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericMinimum(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Minimum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericMinimum(upDown As Object, value As Decimal)
        DirectCast(upDown, NumericUpDown).Minimum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarValue(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTrackBarMaximum(trackBar As Object) As Integer
        Return DirectCast(trackBar, TrackBar).Maximum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarMaximum(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).Maximum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarMinimum(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).Minimum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarSmallChange(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).SmallChange = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarLargeChange(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).LargeChange = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMenuItemEnabled(menuItem As Object, value As Boolean)
        DirectCast(menuItem, ToolStripMenuItem).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemEnabled(item As Object, value As Boolean)
        DirectCast(item, ToolStripItem).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemVisible(item As Object, value As Boolean)
        DirectCast(item, ToolStripItem).Visible = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolStripItemText(item As Object) As Object
        Return DirectCast(item, ToolStripItem).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemText(item As Object, value As Object)
        DirectCast(item, ToolStripItem).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTipText(item As Object, value As Object)
        DirectCast(item, ToolStripItem).ToolTipText = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodes(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeCount(nodes As Object) As Integer
        Return DirectCast(nodes, TreeNodeCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeAt(nodes As Object, index As Integer) As Object
        Return DirectCast(nodes, TreeNodeCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChildNodes(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedNode(treeView As Object, node As Object)
        DirectCast(treeView, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

#End Region

#Region " Forms and dialogs "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFormText(form As Object) As Object
        Return DirectCast(form, Form).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFormTitle(form As Object, value As Object)
        DirectCast(form, Form).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowFormDialog(form As Object) As DialogResult
        Return DirectCast(form, Form).ShowDialog()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ShowMessageBox(text As Object)
        MessageBox.Show(DirectCast(text, String))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowFileDialog(dialog As Object) As DialogResult
        Return DirectCast(dialog, CommonDialog).ShowDialog()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDialogFileName(dialog As Object) As Object
        Return DirectCast(dialog, FileDialog).FileName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFileName(dialog As Object, value As Object)
        DirectCast(dialog, FileDialog).FileName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFilter(dialog As Object, value As Object)
        DirectCast(dialog, FileDialog).Filter = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogTitle(dialog As Object, value As Object)
        DirectCast(dialog, FileDialog).Title = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDefaultExt(dialog As Object, value As Object)
        DirectCast(dialog, FileDialog).DefaultExt = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAddExtension(dialog As Object, value As Boolean)
        DirectCast(dialog, FileDialog).AddExtension = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckPathExists(dialog As Object, value As Boolean)
        DirectCast(dialog, FileDialog).CheckPathExists = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOverwritePrompt(dialog As Object, value As Boolean)
        DirectCast(dialog, SaveFileDialog).OverwritePrompt = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ProcessPendingEvents()
        Application.DoEvents()
    End Sub

#End Region

#Region " Data rows "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataTableRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataRowAt(rows As Object, index As Integer) As Object
        Return DirectCast(rows, DataRowCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Integer
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAppsToRestore(row As Object) As Object
        Return DirectCast(row, dsSettings.dtStateSettingsRow).AppsToRestore
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetRowId(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtTargetRow).TargetID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetRowType(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtTargetRow).TargetType
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsMaxAltitudeNull(row As Object) As Boolean
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).IsMaxAltitudeNull()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaxAltitude(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).MaxAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsMaxVelocityNull(row As Object) As Boolean
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).IsMaxVelocityNull()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaxVelocity(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).MaxVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsMaxRudderNull(row As Object) As Boolean
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).IsMaxRudderNull()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaxRudder(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).MaxRudder
    End Function

    ''' <summary>True when velocities are in knots (nautical miles), False for kilometres.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityUnits(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).NauticalMiles
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsNewVersionCheckNull(row As Object) As Boolean
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).IsNewVersionCheckNull()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNewVersionCheck(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).NewVersionCheck
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAutoStart(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).AutoStart
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIncludeBam(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).IncludeBam
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIncludeBam(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).IncludeBam = DirectCast(value, String)
    End Sub

    ''' <summary>The log file path of the general settings, where File Open starts.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLastFilePath(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).LogFilePath
    End Function

#End Region

#Region " Values, text and late binding "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function LateGetProperty(instance As Object, type As Type, memberName As String, arguments As Object(), argumentNames As String(), typeArguments As Type(), copyBack As Boolean()) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub LateSetProperty(instance As Object, type As Type, memberName As String, arguments As Object(), argumentNames As String(), typeArguments As Type())
        Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateSet(instance, type, memberName, arguments, argumentNames, typeArguments)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConditionalEqual(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConditionalGreater(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectGreater(left, right, textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConditionalLess(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectLess(left, right, textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ObjectToInteger(value As Object) As Integer
        Return CInt(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ObjectToDecimal(value As Object) As Decimal
        Return CDec(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseInteger(text As Object) As Integer
        Return CInt(text)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DecimalToText(value As Decimal) As Object
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToStringValue(value As Object) As String
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReplaceText(text As Object, find As Object, replacement As Object, start As Integer, count As Integer, compare As CompareMethod) As Object
        Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitString(text As Object, separators As Char()) As Object
        ' No separators splits at white space.
        Return DirectCast(text, String).Split(separators)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ExtractFileName(path As Object) As Object
        Return System.IO.Path.GetFileName(DirectCast(path, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetExceptionMessage(ex As Object) As Object
        Return DirectCast(ex, Exception).Message
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddToArrayList(list As Object, item As Object)
        DirectCast(list, ArrayList).Add(item)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetArrayListCount(list As Object) As Integer
        Return DirectCast(list, ArrayList).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentAssembly() As Object
        Return System.Reflection.Assembly.GetExecutingAssembly()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAssemblyName(assembly As Object) As Object
        Return DirectCast(assembly, System.Reflection.Assembly).GetName()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAssemblyVersion(assemblyName As Object) As Object
        Return DirectCast(assemblyName, System.Reflection.AssemblyName).Version
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function VersionToString(version As Object) As Object
        Return DirectCast(version, Version).ToString()
    End Function

    ' The registry read of the title (frmMain.FormLoad.vb), made only when the licence check passes.
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedConstant() As Object
        Return My.Computer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetServerRegistry(computer As Object) As Object
        Return DirectCast(computer, Microsoft.VisualBasic.Devices.Computer).Registry
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRegistryValue(registry As Object, keyName As Object, valueName As Object, defaultValue As Object) As Object
        Return DirectCast(registry, Microsoft.VisualBasic.MyServices.RegistryProxy).GetValue(DirectCast(keyName, String), DirectCast(valueName, String), defaultValue)
    End Function

#End Region

End Class
