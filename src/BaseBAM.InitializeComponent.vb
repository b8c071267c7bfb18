Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Imaging

Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

#Region "Windows/VS Generated Code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.ChecksumCheckBox = New System.Windows.Forms.CheckBox()
        Me.DescBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PortButton = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.IntervalBox = New System.Windows.Forms.NumericUpDown()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortParametersLabel = New System.Windows.Forms.Label()
        Me.ReceiveNextButton = New System.Windows.Forms.Button()
        Me.SelectedPortCombo = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ParsedGroup = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NoAlertEntriesBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RevCountBox = New System.Windows.Forms.TextBox()
        Me.AlertIdentBox = New System.Windows.Forms.TextBox()
        Me.AlertStateBox = New System.Windows.Forms.TextBox()
        Me.AlertCatBox = New System.Windows.Forms.TextBox()
        Me.SeqMsgIdentBox = New System.Windows.Forms.TextBox()
        Me.TotalAlfBox = New System.Windows.Forms.TextBox()
        Me.EscCountBox = New System.Windows.Forms.TextBox()
        Me.AlertInstBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerBox = New System.Windows.Forms.TextBox()
        Me.AlertPriBox = New System.Windows.Forms.TextBox()
        Me.TimeBox = New System.Windows.Forms.TextBox()
        Me.SentNoBox = New System.Windows.Forms.TextBox()
        Me.IdentBox = New System.Windows.Forms.TextBox()
        Me.BamSentencesBox = New System.Windows.Forms.TextBox()
        Me.RespondButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CommandCombo = New System.Windows.Forms.ComboBox()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FloatMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SentencesInStackLabel = New System.Windows.Forms.Label()
        CType(Me.IntervalBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ParsedGroup.SuspendLayout()
        Me.ContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChecksumCheckBox
        '
        Me.ChecksumCheckBox.AutoSize = True
        Me.ChecksumCheckBox.Checked = True
        Me.ChecksumCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChecksumCheckBox.Location = New System.Drawing.Point(510, 320)
        Me.ChecksumCheckBox.Name = StringTable.Strings2.GetString(5954)
        Me.ChecksumCheckBox.Size = New System.Drawing.Size(106, 19)
        Me.ChecksumCheckBox.TabIndex = 18
        Me.ChecksumCheckBox.Text = StringTable.Strings2.GetString(5980)
        Me.ChecksumCheckBox.UseVisualStyleBackColor = True
        '
        'DescBox
        '
        Me.DescBox.Location = New System.Drawing.Point(313, 10)
        Me.DescBox.Name = StringTable.Strings2.GetString(13996)
        Me.DescBox.Size = New System.Drawing.Size(213, 21)
        Me.DescBox.TabIndex = 58
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(275, 13)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'PortButton
        '
        Me.PortButton.Location = New System.Drawing.Point(528, 360)
        Me.PortButton.Name = StringTable.Strings2.GetString(6008)
        Me.PortButton.Size = New System.Drawing.Size(88, 23)
        Me.PortButton.TabIndex = 57
        Me.PortButton.Text = StringTable.Strings2.GetString(14012)
        Me.PortButton.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 8.25!)
        Me.Label11.Location = New System.Drawing.Point(219, 370)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        Me.Label11.Visible = False
        '
        'IntervalBox
        '
        Me.IntervalBox.DecimalPlaces = 2
        Me.IntervalBox.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.IntervalBox.Location = New System.Drawing.Point(322, 366)
        Me.IntervalBox.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.IntervalBox.Name = StringTable.Strings2.GetString(10366)
        Me.IntervalBox.Size = New System.Drawing.Size(59, 21)
        Me.IntervalBox.TabIndex = 52
        Me.IntervalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IntervalBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IntervalBox.Visible = False
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(22, 347)
        Me.PortLabel.Name = StringTable.Strings2.GetString(6038)
        Me.PortLabel.Size = New System.Drawing.Size(71, 15)
        Me.PortLabel.TabIndex = 55
        Me.PortLabel.Text = StringTable.Strings2.GetString(14040)
        '
        'PortParametersLabel
        '
        Me.PortParametersLabel.AutoSize = True
        Me.PortParametersLabel.Location = New System.Drawing.Point(24, 395)
        Me.PortParametersLabel.Name = StringTable.Strings2.GetString(6140)
        Me.PortParametersLabel.Size = New System.Drawing.Size(0, 15)
        Me.PortParametersLabel.TabIndex = 54
        '
        'ReceiveNextButton
        '
        Me.ReceiveNextButton.Location = New System.Drawing.Point(22, 315)
        Me.ReceiveNextButton.Name = StringTable.Strings2.GetString(14068)
        Me.ReceiveNextButton.Size = New System.Drawing.Size(227, 23)
        Me.ReceiveNextButton.TabIndex = 53
        Me.ReceiveNextButton.Text = StringTable.Strings2.GetString(14100)
        Me.ReceiveNextButton.UseVisualStyleBackColor = True
        '
        'SelectedPortCombo
        '
        Me.SelectedPortCombo.FormattingEnabled = True
        Me.SelectedPortCombo.Location = New System.Drawing.Point(22, 365)
        Me.SelectedPortCombo.Name = StringTable.Strings2.GetString(6106)
        Me.SelectedPortCombo.Size = New System.Drawing.Size(87, 23)
        Me.SelectedPortCombo.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(607, 267)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(14168)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ParsedGroup)
        Me.GroupBox3.Controls.Add(Me.BamSentencesBox)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(583, 244)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(14218)
        '
        'ParsedGroup
        '
        Me.ParsedGroup.Controls.Add(Me.Label18)
        Me.ParsedGroup.Controls.Add(Me.NoAlertEntriesBox)
        Me.ParsedGroup.Controls.Add(Me.Label6)
        Me.ParsedGroup.Controls.Add(Me.Label10)
        Me.ParsedGroup.Controls.Add(Me.Label13)
        Me.ParsedGroup.Controls.Add(Me.Label14)
        Me.ParsedGroup.Controls.Add(Me.Label15)
        Me.ParsedGroup.Controls.Add(Me.Label16)
        Me.ParsedGroup.Controls.Add(Me.Label17)
        Me.ParsedGroup.Controls.Add(Me.Label7)
        Me.ParsedGroup.Controls.Add(Me.Label8)
        Me.ParsedGroup.Controls.Add(Me.Label9)
        Me.ParsedGroup.Controls.Add(Me.Label4)
        Me.ParsedGroup.Controls.Add(Me.Label5)
        Me.ParsedGroup.Controls.Add(Me.Label3)
        Me.ParsedGroup.Controls.Add(Me.Label2)
        Me.ParsedGroup.Controls.Add(Me.TextBox1)
        Me.ParsedGroup.Controls.Add(Me.RevCountBox)
        Me.ParsedGroup.Controls.Add(Me.AlertIdentBox)
        Me.ParsedGroup.Controls.Add(Me.AlertStateBox)
        Me.ParsedGroup.Controls.Add(Me.AlertCatBox)
        Me.ParsedGroup.Controls.Add(Me.SeqMsgIdentBox)
        Me.ParsedGroup.Controls.Add(Me.TotalAlfBox)
        Me.ParsedGroup.Controls.Add(Me.EscCountBox)
        Me.ParsedGroup.Controls.Add(Me.AlertInstBox)
        Me.ParsedGroup.Controls.Add(Me.ManufacturerBox)
        Me.ParsedGroup.Controls.Add(Me.AlertPriBox)
        Me.ParsedGroup.Controls.Add(Me.TimeBox)
        Me.ParsedGroup.Controls.Add(Me.SentNoBox)
        Me.ParsedGroup.Controls.Add(Me.IdentBox)
        Me.ParsedGroup.Location = New System.Drawing.Point(6, 46)
        Me.ParsedGroup.Name = StringTable.Strings2.GetString(14268)
        Me.ParsedGroup.Size = New System.Drawing.Size(549, 188)
        Me.ParsedGroup.TabIndex = 55
        Me.ParsedGroup.TabStop = False
        Me.ParsedGroup.Text = StringTable.Strings2.GetString(14290)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(179, 76)
        Me.Label18.Name = StringTable.Strings2.GetString(14334)
        Me.Label18.Size = New System.Drawing.Size(94, 15)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = StringTable.Strings2.GetString(14352)
        '
        'NoAlertEntriesBox
        '
        Me.NoAlertEntriesBox.Location = New System.Drawing.Point(295, 76)
        Me.NoAlertEntriesBox.Name = StringTable.Strings2.GetString(14390)
        Me.NoAlertEntriesBox.ReadOnly = True
        Me.NoAlertEntriesBox.Size = New System.Drawing.Size(70, 21)
        Me.NoAlertEntriesBox.TabIndex = 117
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 160)
        Me.Label6.Name = StringTable.Strings2.GetString(9116)
        Me.Label6.Size = New System.Drawing.Size(64, 15)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = StringTable.Strings2.GetString(14426)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(179, 133)
        Me.Label10.Name = StringTable.Strings2.GetString(11692)
        Me.Label10.Size = New System.Drawing.Size(69, 15)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = StringTable.Strings2.GetString(14450)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(371, 103)
        Me.Label13.Name = StringTable.Strings2.GetString(11674)
        Me.Label13.Size = New System.Drawing.Size(81, 15)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = StringTable.Strings2.GetString(14476)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(371, 76)
        Me.Label14.Name = StringTable.Strings2.GetString(14512)
        Me.Label14.Size = New System.Drawing.Size(62, 15)
        Me.Label14.TabIndex = 113
        Me.Label14.Text = StringTable.Strings2.GetString(14530)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(371, 49)
        Me.Label15.Name = StringTable.Strings2.GetString(14556)
        Me.Label15.Size = New System.Drawing.Size(82, 15)
        Me.Label15.TabIndex = 112
        Me.Label15.Text = StringTable.Strings2.GetString(14574)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(179, 49)
        Me.Label16.Name = StringTable.Strings2.GetString(14606)
        Me.Label16.Size = New System.Drawing.Size(95, 15)
        Me.Label16.TabIndex = 111
        Me.Label16.Text = StringTable.Strings2.GetString(14624)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(179, 22)
        Me.Label17.Name = StringTable.Strings2.GetString(14660)
        Me.Label17.Size = New System.Drawing.Size(100, 15)
        Me.Label17.TabIndex = 110
        Me.Label17.Text = StringTable.Strings2.GetString(14678)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 133)
        Me.Label7.Name = StringTable.Strings2.GetString(11556)
        Me.Label7.Size = New System.Drawing.Size(68, 15)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = StringTable.Strings2.GetString(14718)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(181, 103)
        Me.Label8.Name = StringTable.Strings2.GetString(11762)
        Me.Label8.Size = New System.Drawing.Size(80, 15)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = StringTable.Strings2.GetString(14744)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 106)
        Me.Label9.Name = StringTable.Strings2.GetString(14776)
        Me.Label9.Size = New System.Drawing.Size(74, 15)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = StringTable.Strings2.GetString(14792)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(371, 22)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = StringTable.Strings2.GetString(14814)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 76)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(35, 15)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = StringTable.Strings2.GetString(11640)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 49)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = StringTable.Strings2.GetString(14846)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 22)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = StringTable.Strings2.GetString(14874)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(102, 157)
        Me.TextBox1.Name = StringTable.Strings2.GetString(14898)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(428, 21)
        Me.TextBox1.TabIndex = 102
        '
        'RevCountBox
        '
        Me.RevCountBox.Location = New System.Drawing.Point(295, 130)
        Me.RevCountBox.Name = StringTable.Strings2.GetString(14922)
        Me.RevCountBox.ReadOnly = True
        Me.RevCountBox.Size = New System.Drawing.Size(70, 21)
        Me.RevCountBox.TabIndex = 101
        '
        'AlertIdentBox
        '
        Me.AlertIdentBox.Location = New System.Drawing.Point(460, 103)
        Me.AlertIdentBox.Name = StringTable.Strings2.GetString(14946)
        Me.AlertIdentBox.ReadOnly = True
        Me.AlertIdentBox.Size = New System.Drawing.Size(70, 21)
        Me.AlertIdentBox.TabIndex = 100
        '
        'AlertStateBox
        '
        Me.AlertStateBox.Location = New System.Drawing.Point(460, 76)
        Me.AlertStateBox.Name = StringTable.Strings2.GetString(14974)
        Me.AlertStateBox.ReadOnly = True
        Me.AlertStateBox.Size = New System.Drawing.Size(70, 21)
        Me.AlertStateBox.TabIndex = 99
        '
        'AlertCatBox
        '
        Me.AlertCatBox.Location = New System.Drawing.Point(460, 49)
        Me.AlertCatBox.Name = StringTable.Strings2.GetString(15002)
        Me.AlertCatBox.ReadOnly = True
        Me.AlertCatBox.Size = New System.Drawing.Size(70, 21)
        Me.AlertCatBox.TabIndex = 98
        '
        'SeqMsgIdentBox
        '
        Me.SeqMsgIdentBox.Location = New System.Drawing.Point(295, 49)
        Me.SeqMsgIdentBox.Name = StringTable.Strings2.GetString(15026)
        Me.SeqMsgIdentBox.ReadOnly = True
        Me.SeqMsgIdentBox.Size = New System.Drawing.Size(70, 21)
        Me.SeqMsgIdentBox.TabIndex = 97
        '
        'TotalAlfBox
        '
        Me.TotalAlfBox.Location = New System.Drawing.Point(295, 22)
        Me.TotalAlfBox.Name = StringTable.Strings2.GetString(15056)
        Me.TotalAlfBox.ReadOnly = True
        Me.TotalAlfBox.Size = New System.Drawing.Size(70, 21)
        Me.TotalAlfBox.TabIndex = 96
        '
        'EscCountBox
        '
        Me.EscCountBox.Location = New System.Drawing.Point(103, 130)
        Me.EscCountBox.Name = StringTable.Strings2.GetString(15076)
        Me.EscCountBox.ReadOnly = True
        Me.EscCountBox.Size = New System.Drawing.Size(70, 21)
        Me.EscCountBox.TabIndex = 95
        '
        'AlertInstBox
        '
        Me.AlertInstBox.Location = New System.Drawing.Point(295, 103)
        Me.AlertInstBox.Name = StringTable.Strings2.GetString(15100)
        Me.AlertInstBox.ReadOnly = True
        Me.AlertInstBox.Size = New System.Drawing.Size(70, 21)
        Me.AlertInstBox.TabIndex = 94
        '
        'ManufacturerBox
        '
        Me.ManufacturerBox.Location = New System.Drawing.Point(103, 103)
        Me.ManufacturerBox.Name = StringTable.Strings2.GetString(15126)
        Me.ManufacturerBox.ReadOnly = True
        Me.ManufacturerBox.Size = New System.Drawing.Size(70, 21)
        Me.ManufacturerBox.TabIndex = 93
        '
        'AlertPriBox
        '
        Me.AlertPriBox.Location = New System.Drawing.Point(460, 22)
        Me.AlertPriBox.Name = StringTable.Strings2.GetString(15158)
        Me.AlertPriBox.ReadOnly = True
        Me.AlertPriBox.Size = New System.Drawing.Size(70, 21)
        Me.AlertPriBox.TabIndex = 92
        '
        'TimeBox
        '
        Me.TimeBox.Location = New System.Drawing.Point(102, 76)
        Me.TimeBox.Name = StringTable.Strings2.GetString(15182)
        Me.TimeBox.ReadOnly = True
        Me.TimeBox.Size = New System.Drawing.Size(70, 21)
        Me.TimeBox.TabIndex = 91
        '
        'SentNoBox
        '
        Me.SentNoBox.Location = New System.Drawing.Point(102, 49)
        Me.SentNoBox.Name = StringTable.Strings2.GetString(15198)
        Me.SentNoBox.ReadOnly = True
        Me.SentNoBox.Size = New System.Drawing.Size(70, 21)
        Me.SentNoBox.TabIndex = 90
        '
        'IdentBox
        '
        Me.IdentBox.Location = New System.Drawing.Point(102, 22)
        Me.IdentBox.Name = StringTable.Strings2.GetString(15218)
        Me.IdentBox.ReadOnly = True
        Me.IdentBox.Size = New System.Drawing.Size(70, 21)
        Me.IdentBox.TabIndex = 89
        '
        'BamSentencesBox
        '
        Me.BamSentencesBox.Location = New System.Drawing.Point(6, 19)
        Me.BamSentencesBox.Name = StringTable.Strings2.GetString(15236)
        Me.BamSentencesBox.ReadOnly = True
        Me.BamSentencesBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.BamSentencesBox.Size = New System.Drawing.Size(549, 21)
        Me.BamSentencesBox.TabIndex = 0
        Me.BamSentencesBox.WordWrap = False
        '
        'RespondButton
        '
        Me.RespondButton.Enabled = False
        Me.RespondButton.Location = New System.Drawing.Point(405, 316)
        Me.RespondButton.Name = StringTable.Strings2.GetString(15268)
        Me.RespondButton.Size = New System.Drawing.Size(70, 23)
        Me.RespondButton.TabIndex = 54
        Me.RespondButton.Text = StringTable.Strings2.GetString(15292)
        Me.RespondButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(254, 298)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(178, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = StringTable.Strings2.GetString(15310)
        '
        'CommandCombo
        '
        Me.CommandCombo.FormattingEnabled = True
        Me.CommandCombo.Items.AddRange(New Object() {StringTable.Strings2.GetString(15366), StringTable.Strings2.GetString(15400), StringTable.Strings2.GetString(15426), StringTable.Strings2.GetString(15466)})
        Me.CommandCombo.Location = New System.Drawing.Point(257, 316)
        Me.CommandCombo.Name = StringTable.Strings2.GetString(15492)
        Me.CommandCombo.Size = New System.Drawing.Size(140, 23)
        Me.CommandCombo.TabIndex = 2
        Me.CommandCombo.Text = StringTable.Strings2.GetString(15366)
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloatMenuItem, Me.DockMenuItem, Me.Separator, Me.CloseMenuItem})
        Me.ContextMenu.Name = StringTable.Strings2.GetString(6178)
        Me.ContextMenu.Size = New System.Drawing.Size(149, 76)
        '
        'FloatMenuItem
        '
        Me.FloatMenuItem.Name = StringTable.Strings2.GetString(6216)
        Me.FloatMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FloatMenuItem.Text = StringTable.Strings2.GetString(6234)
        '
        'DockMenuItem
        '
        Me.DockMenuItem.Name = StringTable.Strings2.GetString(6262)
        Me.DockMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.DockMenuItem.Text = StringTable.Strings2.GetString(6278)
        '
        'Separator
        '
        Me.Separator.Name = StringTable.Strings2.GetString(6304)
        Me.Separator.Size = New System.Drawing.Size(145, 6)
        '
        'CloseMenuItem
        '
        Me.CloseMenuItem.Name = StringTable.Strings2.GetString(6346)
        Me.CloseMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CloseMenuItem.Text = StringTable.Strings2.GetString(6364)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 298)
        Me.Label19.Name = StringTable.Strings2.GetString(15516)
        Me.Label19.Size = New System.Drawing.Size(199, 15)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = StringTable.Strings2.GetString(15534)
        '
        'SentencesInStackLabel
        '
        Me.SentencesInStackLabel.AutoSize = True
        Me.SentencesInStackLabel.Location = New System.Drawing.Point(221, 299)
        Me.SentencesInStackLabel.Name = StringTable.Strings2.GetString(15604)
        Me.SentencesInStackLabel.Size = New System.Drawing.Size(14, 15)
        Me.SentencesInStackLabel.TabIndex = 61
        Me.SentencesInStackLabel.Text = StringTable.Strings2.GetString(7006)
        '
        'BaseBAM
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenu
        Me.Controls.Add(Me.SentencesInStackLabel)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ChecksumCheckBox)
        Me.Controls.Add(Me.RespondButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DescBox)
        Me.Controls.Add(Me.CommandCombo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ReceiveNextButton)
        Me.Controls.Add(Me.PortButton)
        Me.Controls.Add(Me.IntervalBox)
        Me.Controls.Add(Me.PortLabel)
        Me.Controls.Add(Me.PortParametersLabel)
        Me.Controls.Add(Me.SelectedPortCombo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox1)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BAM"
        Me.Size = New System.Drawing.Size(654, 438)
        Me.Tag = StringTable.Strings2.GetString(15662)
        Me.Text = StringTable.Strings2.GetString(15662)
        CType(Me.IntervalBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ParsedGroup.ResumeLayout(False)
        Me.ParsedGroup.PerformLayout()
        Me.ContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
