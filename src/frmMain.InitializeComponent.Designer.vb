<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'The controls the code uses that no other file of frmMain declares.
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPlayback As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsiGeneralSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents LogFileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPlayback As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblWpPath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusSendBuffer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBytes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ctxFreeze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuTrace As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuTraceCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTraceCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTracePaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTraceSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTraceClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFreeze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tvInstruments As System.Windows.Forms.TreeView
    Friend WithEvents grpCourseControl As System.Windows.Forms.GroupBox
    Friend WithEvents nudCourse As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbCourse As System.Windows.Forms.TrackBar
    Friend WithEvents grpVelocityControl As System.Windows.Forms.GroupBox
    Friend WithEvents nudVelocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbVelocity As System.Windows.Forms.TrackBar
    Friend WithEvents grpRudderControl As System.Windows.Forms.GroupBox
    Friend WithEvents udRudder As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbRudder As System.Windows.Forms.TrackBar
    Friend WithEvents chkRudderZero As System.Windows.Forms.CheckBox
    Friend WithEvents grpAltitudeControl As System.Windows.Forms.GroupBox
    Friend WithEvents nudAltitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbAltitude As System.Windows.Forms.TrackBar
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SandDockManager3 = New TD.SandDock.SandDockManager(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPlayback = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstantiateInstrumentWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadarAISTargetsWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraceIOWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationsSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiGeneralSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopySettingsFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreSettingsFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PlayToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommunicationsSettingsToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.GeneralSettingsToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.LoadToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnStartAll = New System.Windows.Forms.ToolStripButton()
        Me.btnStopAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogFileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.btnPlayback = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblWpPath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusSendBuffer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBytes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmnuWindow = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuAutoHide = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuBar1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ctxFreeze = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuTrace = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTraceCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTraceCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTracePaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTraceSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTraceClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFreeze = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockContainer1 = New TD.SandDock.DockContainer()
        Me.wndInstruments = New TD.SandDock.DockableWindow()
        Me.pnlInstruments = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnGPS = New System.Windows.Forms.Button()
        Me.btnHeading = New System.Windows.Forms.Button()
        Me.btnVelocity = New System.Windows.Forms.Button()
        Me.btnWeather = New System.Windows.Forms.Button()
        Me.btnSounder = New System.Windows.Forms.Button()
        Me.btnTransducer = New System.Windows.Forms.Button()
        Me.btnAttitude = New System.Windows.Forms.Button()
        Me.btnRadar = New System.Windows.Forms.Button()
        Me.btnAIS = New System.Windows.Forms.Button()
        Me.btnBAM = New System.Windows.Forms.Button()
        Me.btnCustom = New System.Windows.Forms.Button()
        Me.DockContainer2 = New TD.SandDock.DockContainer()
        Me.wndTargets = New TD.SandDock.DockableWindow()
        Me.pnlTargets = New System.Windows.Forms.Panel()
        Me.tvInstruments = New System.Windows.Forms.TreeView()
        Me.wndControl = New TD.SandDock.DockableWindow()
        Me.pnlControl = New System.Windows.Forms.Panel()
        Me.grpCourseControl = New System.Windows.Forms.GroupBox()
        Me.nudCourse = New System.Windows.Forms.NumericUpDown()
        Me.trbCourse = New System.Windows.Forms.TrackBar()
        Me.grpVelocityControl = New System.Windows.Forms.GroupBox()
        Me.nudVelocity = New System.Windows.Forms.NumericUpDown()
        Me.trbVelocity = New System.Windows.Forms.TrackBar()
        Me.grpRudderControl = New System.Windows.Forms.GroupBox()
        Me.udRudder = New System.Windows.Forms.NumericUpDown()
        Me.trbRudder = New System.Windows.Forms.TrackBar()
        Me.chkRudderZero = New System.Windows.Forms.CheckBox()
        Me.grpAltitudeControl = New System.Windows.Forms.GroupBox()
        Me.nudAltitude = New System.Windows.Forms.NumericUpDown()
        Me.trbAltitude = New System.Windows.Forms.TrackBar()
        Me.DockContainer4 = New TD.SandDock.DockContainer()
        Me.wndTraceIO = New TD.SandDock.DockableWindow()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rtbTrace = New System.Windows.Forms.RichTextBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.printDocument1 = New System.Drawing.Printing.PrintDocument()
        Me._printPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.cmnuWindow.SuspendLayout()
        Me.cmnuTrace.SuspendLayout()
        Me.DockContainer1.SuspendLayout()
        Me.wndInstruments.SuspendLayout()
        Me.pnlInstruments.SuspendLayout()
        Me.DockContainer2.SuspendLayout()
        Me.wndTargets.SuspendLayout()
        Me.pnlTargets.SuspendLayout()
        Me.wndControl.SuspendLayout()
        Me.pnlControl.SuspendLayout()
        Me.grpCourseControl.SuspendLayout()
        CType(Me.nudCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVelocityControl.SuspendLayout()
        CType(Me.nudVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRudderControl.SuspendLayout()
        CType(Me.udRudder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRudder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAltitudeControl.SuspendLayout()
        CType(Me.nudAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockContainer4.SuspendLayout()
        Me.wndTraceIO.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SandDockManager3
        '
        Me.SandDockManager3.OwnerForm = Me
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.PrintPreviewToolStripMenuItem, Me.mnuPlayback, Me.ToolStripSeparator2, Me.SaveLayoutToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Text = "&New"
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view..."
        Me.mnuPlayback.Name = "mnuPlayback"
        Me.mnuPlayback.Text = "&Playback Log"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.SaveLayoutToolStripMenuItem.Name = "SaveLayoutToolStripMenuItem"
        Me.SaveLayoutToolStripMenuItem.Text = "Save &Layout"
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Text = "&Close All"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator4, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Enabled = False
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Text = "Cu&t"
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Text = "&Copy"
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Text = "&Paste"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstantiateInstrumentWindowToolStripMenuItem, Me.RadarAISTargetsWindowToolStripMenuItem, Me.ControlPanelWindowToolStripMenuItem, Me.TraceIOWindowToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Text = "&View"
        Me.InstantiateInstrumentWindowToolStripMenuItem.Name = "InstantiateInstrumentWindowToolStripMenuItem"
        Me.InstantiateInstrumentWindowToolStripMenuItem.Text = "&Instruments Window"
        Me.RadarAISTargetsWindowToolStripMenuItem.Name = "RadarAISTargetsWindowToolStripMenuItem"
        Me.RadarAISTargetsWindowToolStripMenuItem.Text = "&Targets Window"
        Me.ControlPanelWindowToolStripMenuItem.Name = "ControlPanelWindowToolStripMenuItem"
        Me.ControlPanelWindowToolStripMenuItem.Text = "&Control Panel"
        Me.TraceIOWindowToolStripMenuItem.Name = "TraceIOWindowToolStripMenuItem"
        Me.TraceIOWindowToolStripMenuItem.Text = "T&race Window"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommunicationsSettingsToolStripMenuItem, Me.tsiGeneralSettings, Me.ToolStripSeparator16, Me.CopySettingsFilesMenuItem, Me.RestoreSettingsFilesMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        Me.CommunicationsSettingsToolStripMenuItem.Name = "CommunicationsSettingsToolStripMenuItem"
        Me.CommunicationsSettingsToolStripMenuItem.Text = "&Communications..."
        Me.tsiGeneralSettings.Name = "tsiGeneralSettings"
        Me.tsiGeneralSettings.Text = "&General..."
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.CopySettingsFilesMenuItem.Name = "CopySettingsFilesMenuItem"
        Me.CopySettingsFilesMenuItem.Text = "C&opy Settings Files..."
        Me.RestoreSettingsFilesMenuItem.Name = "RestoreSettingsFilesMenuItem"
        Me.RestoreSettingsFilesMenuItem.Text = "&Restore Settings Files..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        'The help file (HelpProvider1.HelpNamespace) is not in the sources.
        Me.SearchToolStripMenuItem.Enabled = False
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Text = "&Search"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for &Updates..."
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripButton, Me.PrintToolStripButton, Me.PlayToolStripButton, Me.toolStripSeparator6, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator7, Me.CommunicationsSettingsToolstripButton, Me.GeneralSettingsToolstripButton, Me.ToolStripSeparator11, Me.DeleteToolstripButton, Me.LoadToolStripButton, Me.ToolStripSeparator10, Me.btnStartAll, Me.btnStopAll, Me.ToolStripSeparator15, Me.LogFileToolStripButton, Me.btnPlayback, Me.ToolStripSeparator12, Me.CloseToolStripButton, Me.ToolStripSeparator14, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1024, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Text = "Print"
        Me.PlayToolStripButton.Enabled = False
        Me.PlayToolStripButton.Name = "PlayToolStripButton"
        Me.PlayToolStripButton.Text = "Play"
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.CutToolStripButton.Enabled = False
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Text = "Cut"
        Me.CopyToolStripButton.Enabled = False
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Text = "Copy"
        Me.PasteToolStripButton.Enabled = False
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Text = "Paste"
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.CommunicationsSettingsToolstripButton.Name = "CommunicationsSettingsToolstripButton"
        Me.CommunicationsSettingsToolstripButton.Text = "Communications"
        Me.GeneralSettingsToolstripButton.Name = "GeneralSettingsToolstripButton"
        Me.GeneralSettingsToolstripButton.Text = "Settings"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.DeleteToolstripButton.Name = "DeleteToolstripButton"
        Me.DeleteToolstripButton.Text = "Delete"
        Me.LoadToolStripButton.Name = "LoadToolStripButton"
        Me.LoadToolStripButton.Text = "Load"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.btnStartAll.Name = "btnStartAll"
        Me.btnStartAll.Text = "Start All"
        Me.btnStopAll.Name = "btnStopAll"
        Me.btnStopAll.Text = "Stop All"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        'The code compares this caption with id 56690 and sets it back to that id when logging stops.
        Me.LogFileToolStripButton.CheckOnClick = True
        Me.LogFileToolStripButton.Name = "LogFileToolStripButton"
        Me.LogFileToolStripButton.Text = StringTable.Strings2.GetString(56690)
        Me.btnPlayback.Name = "btnPlayback"
        Me.btnPlayback.Text = "Playback"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Text = "Close"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus, Me.lblWpPath, Me.lblInfo, Me.StatusSendBuffer, Me.StatusBytes})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 678)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Spring = True
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWpPath.Name = "lblWpPath"
        Me.lblInfo.Name = "lblInfo"
        Me.StatusSendBuffer.Name = "StatusSendBuffer"
        Me.StatusSendBuffer.Text = "0"
        Me.StatusBytes.Name = "StatusBytes"
        Me.StatusBytes.Text = "0"
        '
        'cmnuWindow
        '
        Me.cmnuWindow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuFloat, Me.cmnuDock, Me.cmnuAutoHide, Me.cmnuClose, Me.cmnuBar1, Me.ctxFreeze})
        Me.cmnuWindow.Name = "cmnuWindow"
        Me.cmnuFloat.Name = "cmnuFloat"
        Me.cmnuFloat.Text = "Float"
        Me.cmnuDock.Name = "cmnuDock"
        Me.cmnuDock.Text = "Dock"
        Me.cmnuAutoHide.Name = "cmnuAutoHide"
        Me.cmnuAutoHide.Text = "Auto Hide"
        Me.cmnuClose.Name = "cmnuClose"
        Me.cmnuClose.Text = "Close"
        Me.cmnuBar1.Name = "cmnuBar1"
        Me.cmnuBar1.Visible = False
        'The freeze captions are compared with id 56582 (frmMain.CloseAllDocuments.vb), so they start as it.
        Me.ctxFreeze.CheckOnClick = True
        Me.ctxFreeze.Name = "ctxFreeze"
        Me.ctxFreeze.Text = StringTable.Strings2.GetString(56582)
        Me.ctxFreeze.Visible = False
        '
        'cmnuTrace
        '
        Me.cmnuTrace.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTraceCut, Me.mnuTraceCopy, Me.mnuTracePaste, Me.mnuTraceSelectAll, Me.mnuTraceClear, Me.ToolStripSeparator9, Me.mnuFreeze})
        Me.cmnuTrace.Name = "cmnuTrace"
        Me.mnuTraceCut.Name = "mnuTraceCut"
        Me.mnuTraceCut.Text = "Cut"
        Me.mnuTraceCopy.Name = "mnuTraceCopy"
        Me.mnuTraceCopy.Text = "Copy"
        Me.mnuTracePaste.Name = "mnuTracePaste"
        Me.mnuTracePaste.Text = "Paste"
        Me.mnuTraceSelectAll.Name = "mnuTraceSelectAll"
        Me.mnuTraceSelectAll.Text = "Select All"
        Me.mnuTraceClear.Name = "mnuTraceClear"
        Me.mnuTraceClear.Text = "Clear"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.mnuFreeze.Name = "mnuFreeze"
        Me.mnuFreeze.Text = StringTable.Strings2.GetString(56582)
        '
        'DockContainer1: the instruments palette, left
        '
        Me.DockContainer1.Controls.Add(Me.wndInstruments)
        Me.DockContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockContainer1.Manager = Me.SandDockManager3
        Me.DockContainer1.Name = "DockContainer1"
        Me.DockContainer1.Size = New System.Drawing.Size(150, 629)
        Me.DockContainer1.TabIndex = 3
        Me.wndInstruments.Controls.Add(Me.pnlInstruments)
        Me.wndInstruments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wndInstruments.Manager = Me.SandDockManager3
        Me.wndInstruments.Name = "wndInstruments"
        Me.wndInstruments.TabText = "Instruments"
        Me.wndInstruments.Text = "Instruments"
        Me.pnlInstruments.AutoScroll = True
        Me.pnlInstruments.Controls.Add(Me.btnGPS)
        Me.pnlInstruments.Controls.Add(Me.btnHeading)
        Me.pnlInstruments.Controls.Add(Me.btnVelocity)
        Me.pnlInstruments.Controls.Add(Me.btnWeather)
        Me.pnlInstruments.Controls.Add(Me.btnSounder)
        Me.pnlInstruments.Controls.Add(Me.btnTransducer)
        Me.pnlInstruments.Controls.Add(Me.btnAttitude)
        Me.pnlInstruments.Controls.Add(Me.btnRadar)
        Me.pnlInstruments.Controls.Add(Me.btnAIS)
        Me.pnlInstruments.Controls.Add(Me.btnBAM)
        Me.pnlInstruments.Controls.Add(Me.btnCustom)
        Me.pnlInstruments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInstruments.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlInstruments.Name = "pnlInstruments"
        Me.pnlInstruments.WrapContents = False
        Me.btnGPS.Name = "btnGPS"
        Me.btnGPS.Size = New System.Drawing.Size(130, 30)
        Me.btnGPS.Text = "GPS"
        Me.btnHeading.Name = "btnHeading"
        Me.btnHeading.Size = New System.Drawing.Size(130, 30)
        Me.btnHeading.Text = "Heading"
        Me.btnVelocity.Name = "btnVelocity"
        Me.btnVelocity.Size = New System.Drawing.Size(130, 30)
        Me.btnVelocity.Text = "Velocity"
        Me.btnWeather.Name = "btnWeather"
        Me.btnWeather.Size = New System.Drawing.Size(130, 30)
        Me.btnWeather.Text = "Weather"
        Me.btnSounder.Name = "btnSounder"
        Me.btnSounder.Size = New System.Drawing.Size(130, 30)
        Me.btnSounder.Text = "Sounder"
        Me.btnTransducer.Name = "btnTransducer"
        Me.btnTransducer.Size = New System.Drawing.Size(130, 30)
        Me.btnTransducer.Text = "Transducer"
        Me.btnAttitude.Name = "btnAttitude"
        Me.btnAttitude.Size = New System.Drawing.Size(130, 30)
        Me.btnAttitude.Text = "Attitude"
        Me.btnRadar.Name = "btnRadar"
        Me.btnRadar.Size = New System.Drawing.Size(130, 30)
        Me.btnRadar.Text = "Radar"
        Me.btnAIS.Name = "btnAIS"
        Me.btnAIS.Size = New System.Drawing.Size(130, 30)
        Me.btnAIS.Text = "AIS"
        Me.btnBAM.Name = "btnBAM"
        Me.btnBAM.Size = New System.Drawing.Size(130, 30)
        Me.btnBAM.Text = "Alert Management"
        Me.btnCustom.Name = "btnCustom"
        Me.btnCustom.Size = New System.Drawing.Size(130, 30)
        Me.btnCustom.Text = "Custom"
        '
        'DockContainer2: the targets window above the control panel, right
        '
        Me.DockContainer2.Controls.Add(Me.wndTargets)
        Me.DockContainer2.Controls.Add(Me.wndControl)
        Me.DockContainer2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockContainer2.Manager = Me.SandDockManager3
        Me.DockContainer2.Name = "DockContainer2"
        Me.DockContainer2.Size = New System.Drawing.Size(260, 629)
        Me.DockContainer2.TabIndex = 4
        Me.wndTargets.Controls.Add(Me.pnlTargets)
        Me.wndTargets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wndTargets.Manager = Me.SandDockManager3
        Me.wndTargets.Name = "wndTargets"
        Me.wndTargets.TabText = "Targets"
        Me.wndTargets.Text = "Targets"
        Me.pnlTargets.Controls.Add(Me.tvInstruments)
        Me.pnlTargets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTargets.Name = "pnlTargets"
        Me.tvInstruments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvInstruments.HideSelection = False
        Me.tvInstruments.Name = "tvInstruments"
        Me.wndControl.Controls.Add(Me.pnlControl)
        Me.wndControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wndControl.Manager = Me.SandDockManager3
        Me.wndControl.Name = "wndControl"
        Me.wndControl.Size = New System.Drawing.Size(260, 290)
        Me.wndControl.TabText = "Control Panel"
        Me.wndControl.Text = "Control Panel"
        Me.pnlControl.Controls.Add(Me.grpAltitudeControl)
        Me.pnlControl.Controls.Add(Me.grpRudderControl)
        Me.pnlControl.Controls.Add(Me.grpVelocityControl)
        Me.pnlControl.Controls.Add(Me.grpCourseControl)
        Me.pnlControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlControl.Name = "pnlControl"
        '
        'grpCourseControl: the course box wraps from 360 to 0 and from -1 to 359 (frmMain.CourseEvents.vb)
        '
        Me.grpCourseControl.Controls.Add(Me.nudCourse)
        Me.grpCourseControl.Controls.Add(Me.trbCourse)
        Me.grpCourseControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpCourseControl.Name = "grpCourseControl"
        Me.grpCourseControl.Size = New System.Drawing.Size(260, 70)
        Me.grpCourseControl.Text = "Course"
        Me.nudCourse.Location = New System.Drawing.Point(6, 19)
        Me.nudCourse.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.nudCourse.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.nudCourse.Name = "nudCourse"
        Me.nudCourse.Size = New System.Drawing.Size(70, 20)
        Me.trbCourse.Location = New System.Drawing.Point(82, 15)
        Me.trbCourse.Maximum = 359
        Me.trbCourse.Name = "trbCourse"
        Me.trbCourse.Size = New System.Drawing.Size(170, 45)
        Me.trbCourse.TickFrequency = 30
        '
        'grpVelocityControl: ranges come from the general settings (LoadSettings)
        '
        Me.grpVelocityControl.Controls.Add(Me.nudVelocity)
        Me.grpVelocityControl.Controls.Add(Me.trbVelocity)
        Me.grpVelocityControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpVelocityControl.Name = "grpVelocityControl"
        Me.grpVelocityControl.Size = New System.Drawing.Size(260, 70)
        Me.grpVelocityControl.Text = "Velocity"
        Me.nudVelocity.DecimalPlaces = 1
        Me.nudVelocity.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVelocity.Location = New System.Drawing.Point(6, 19)
        Me.nudVelocity.Name = "nudVelocity"
        Me.nudVelocity.Size = New System.Drawing.Size(70, 20)
        Me.trbVelocity.Location = New System.Drawing.Point(82, 15)
        Me.trbVelocity.Name = "trbVelocity"
        Me.trbVelocity.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbVelocity.Size = New System.Drawing.Size(170, 45)
        '
        'grpRudderControl: chkRudderZero is ticked when the rudder comes to 0; ticking it centres the rudder
        '
        Me.grpRudderControl.Controls.Add(Me.udRudder)
        Me.grpRudderControl.Controls.Add(Me.chkRudderZero)
        Me.grpRudderControl.Controls.Add(Me.trbRudder)
        Me.grpRudderControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpRudderControl.Name = "grpRudderControl"
        Me.grpRudderControl.Size = New System.Drawing.Size(260, 70)
        Me.grpRudderControl.Text = "Rudder"
        Me.udRudder.Location = New System.Drawing.Point(6, 19)
        Me.udRudder.Name = "udRudder"
        Me.udRudder.Size = New System.Drawing.Size(50, 20)
        Me.chkRudderZero.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkRudderZero.Location = New System.Drawing.Point(58, 17)
        Me.chkRudderZero.Name = "chkRudderZero"
        Me.chkRudderZero.Size = New System.Drawing.Size(24, 24)
        Me.chkRudderZero.Text = "0"
        Me.trbRudder.Location = New System.Drawing.Point(82, 15)
        Me.trbRudder.Name = "trbRudder"
        Me.trbRudder.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbRudder.Size = New System.Drawing.Size(170, 45)
        '
        'grpAltitudeControl
        '
        Me.grpAltitudeControl.Controls.Add(Me.nudAltitude)
        Me.grpAltitudeControl.Controls.Add(Me.trbAltitude)
        Me.grpAltitudeControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpAltitudeControl.Name = "grpAltitudeControl"
        Me.grpAltitudeControl.Size = New System.Drawing.Size(260, 70)
        Me.grpAltitudeControl.Text = "Altitude"
        Me.nudAltitude.Location = New System.Drawing.Point(6, 19)
        Me.nudAltitude.Name = "nudAltitude"
        Me.nudAltitude.Size = New System.Drawing.Size(70, 20)
        Me.trbAltitude.Location = New System.Drawing.Point(82, 15)
        Me.trbAltitude.Name = "trbAltitude"
        Me.trbAltitude.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbAltitude.Size = New System.Drawing.Size(170, 45)
        '
        'DockContainer4: the trace window, bottom
        '
        Me.DockContainer4.Controls.Add(Me.wndTraceIO)
        Me.DockContainer4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockContainer4.Manager = Me.SandDockManager3
        Me.DockContainer4.Name = "DockContainer4"
        Me.DockContainer4.Size = New System.Drawing.Size(614, 150)
        Me.DockContainer4.TabIndex = 5
        Me.wndTraceIO.Controls.Add(Me.Panel1)
        Me.wndTraceIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wndTraceIO.Manager = Me.SandDockManager3
        'OnDockControlActivated (frmMain.FormLoad.vb) shows the freeze items for the window of this name.
        Me.wndTraceIO.Name = StringTable.Strings2.GetString(56764)
        Me.wndTraceIO.TabText = "Trace"
        Me.wndTraceIO.Text = "Trace"
        Me.Panel1.Controls.Add(Me.rtbTrace)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.rtbTrace.ContextMenuStrip = Me.cmnuTrace
        Me.rtbTrace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbTrace.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0!)
        Me.rtbTrace.Name = "rtbTrace"
        Me.rtbTrace.WordWrap = False
        '
        'printDocument1, _printPreview
        '
        Me._printPreview.Name = "_printPreview"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.DockContainer4)
        Me.Controls.Add(Me.DockContainer2)
        Me.Controls.Add(Me.DockContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        'Astronomy.AngleConverter finds this form among the open forms by this name.
        Me.Name = StringTable.Strings2.GetString(15722)
        Me.Text = "frmMain"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.cmnuWindow.ResumeLayout(False)
        Me.cmnuTrace.ResumeLayout(False)
        Me.DockContainer1.ResumeLayout(False)
        Me.wndInstruments.ResumeLayout(False)
        Me.pnlInstruments.ResumeLayout(False)
        Me.DockContainer2.ResumeLayout(False)
        Me.wndTargets.ResumeLayout(False)
        Me.pnlTargets.ResumeLayout(False)
        Me.wndControl.ResumeLayout(False)
        Me.pnlControl.ResumeLayout(False)
        Me.grpCourseControl.ResumeLayout(False)
        Me.grpCourseControl.PerformLayout()
        CType(Me.nudCourse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbCourse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVelocityControl.ResumeLayout(False)
        Me.grpVelocityControl.PerformLayout()
        CType(Me.nudVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRudderControl.ResumeLayout(False)
        Me.grpRudderControl.PerformLayout()
        CType(Me.udRudder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRudder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAltitudeControl.ResumeLayout(False)
        Me.grpAltitudeControl.PerformLayout()
        CType(Me.nudAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockContainer4.ResumeLayout(False)
        Me.wndTraceIO.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
