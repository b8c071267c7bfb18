Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DockingRules1 As TD.SandDock.DockingRules
        Me.components = New System.ComponentModel.Container()
        DockingRules1 = New TD.SandDock.DockingRules()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkTlb = New System.Windows.Forms.CheckBox()
        Me.cmbHeadingStatus = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.chkOsd = New System.Windows.Forms.CheckBox()
        Me.udOwnHeading = New System.Windows.Forms.NumericUpDown()
        Me.chkTtm = New System.Windows.Forms.CheckBox()
        Me.chkTll = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.tbStrP = New System.Windows.Forms.TextBox()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpOwnVessel = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.udOwnDrift = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.udOwnSet = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbOwnVesselSpeedRef = New System.Windows.Forms.ComboBox()
        Me.cmbOwnVesselCourseRef = New System.Windows.Forms.ComboBox()
        Me.cmbOwnVesselGps = New System.Windows.Forms.ComboBox()
        Me.chkOwnVesselLinkGps = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.udOwnSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.udOwnCourse = New System.Windows.Forms.NumericUpDown()
        Me.OwnVesselDegreesInputBox2 = New DegreesInputBox()
        Me.OwnVesselDegreesInputBox1 = New DegreesInputBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbLabel = New System.Windows.Forms.TextBox()
        Me.cmbGps = New System.Windows.Forms.ComboBox()
        Me.chkLinkGps = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbCourse = New System.Windows.Forms.ComboBox()
        Me.cmbBearing = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.udSpeed = New System.Windows.Forms.NumericUpDown()
        Me.udDistance = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.udCourse = New System.Windows.Forms.NumericUpDown()
        Me.udBearing = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.udCpaTime = New System.Windows.Forms.NumericUpDown()
        Me.udCpaDistance = New System.Windows.Forms.NumericUpDown()
        Me.chkReferenceTarget = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.udTargetNumber = New System.Windows.Forms.NumericUpDown()
        Me.DegreesInputBox2 = New DegreesInputBox()
        Me.DegreesInputBox1 = New DegreesInputBox()
        Me.udUtcOffset = New System.Windows.Forms.NumericUpDown()
        Me.dtpUtc = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PositionUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.udOwnHeading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpOwnVessel.SuspendLayout()
        CType(Me.udOwnDrift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udOwnSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udOwnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udOwnCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udBearing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCpaTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCpaDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udTargetNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udUtcOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Location = New System.Drawing.Point(450, 12)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(155, 337)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(31258)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkTlb)
        Me.GroupBox7.Controls.Add(Me.cmbHeadingStatus)
        Me.GroupBox7.Controls.Add(Me.lblStatus)
        Me.GroupBox7.Controls.Add(Me.chkOsd)
        Me.GroupBox7.Controls.Add(Me.udOwnHeading)
        Me.GroupBox7.Controls.Add(Me.chkTtm)
        Me.GroupBox7.Controls.Add(Me.chkTll)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 131)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(129, 131)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
        '
        'chkTlb
        '
        Me.chkTlb.AutoSize = True
        Me.chkTlb.Location = New System.Drawing.Point(13, 61)
        Me.chkTlb.Name = StringTable.Strings2.GetString(36528)
        Me.chkTlb.Size = New System.Drawing.Size(48, 19)
        Me.chkTlb.TabIndex = 19
        Me.chkTlb.Text = StringTable.Strings2.GetString(36544)
        Me.ToolTip1.SetToolTip(Me.chkTlb, StringTable.Strings2.GetString(36554))
        Me.chkTlb.UseVisualStyleBackColor = True
        '
        'cmbHeadingStatus
        '
        Me.cmbHeadingStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmbHeadingStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbHeadingStatus.FormattingEnabled = True
        Me.cmbHeadingStatus.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
        Me.cmbHeadingStatus.Location = New System.Drawing.Point(85, 103)
        Me.cmbHeadingStatus.Name = StringTable.Strings2.GetString(36596)
        Me.cmbHeadingStatus.Size = New System.Drawing.Size(32, 23)
        Me.cmbHeadingStatus.TabIndex = 18
        Me.cmbHeadingStatus.Text = StringTable.Strings2.GetString(124)
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(13, 106)
        Me.lblStatus.Name = StringTable.Strings2.GetString(11024)
        Me.lblStatus.Size = New System.Drawing.Size(74, 15)
        Me.lblStatus.TabIndex = 17
        Me.lblStatus.Text = StringTable.Strings2.GetString(36632)
        '
        'chkOsd
        '
        Me.chkOsd.AutoSize = True
        Me.chkOsd.Location = New System.Drawing.Point(13, 83)
        Me.chkOsd.Name = StringTable.Strings2.GetString(36658)
        Me.chkOsd.Size = New System.Drawing.Size(52, 19)
        Me.chkOsd.TabIndex = 3
        Me.chkOsd.Text = StringTable.Strings2.GetString(36674)
        Me.ToolTip1.SetToolTip(Me.chkOsd, StringTable.Strings2.GetString(36684))
        Me.chkOsd.UseVisualStyleBackColor = True
        '
        'udOwnHeading
        '
        Me.udOwnHeading.DecimalPlaces = 1
        Me.udOwnHeading.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udOwnHeading.Location = New System.Drawing.Point(67, 82)
        Me.udOwnHeading.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udOwnHeading.Name = "udOwnHeading"
        Me.udOwnHeading.Size = New System.Drawing.Size(55, 21)
        Me.udOwnHeading.TabIndex = 4
        Me.udOwnHeading.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkTtm
        '
        Me.chkTtm.AutoSize = True
        Me.chkTtm.Location = New System.Drawing.Point(13, 39)
        Me.chkTtm.Name = StringTable.Strings2.GetString(36714)
        Me.chkTtm.Size = New System.Drawing.Size(51, 19)
        Me.chkTtm.TabIndex = 2
        Me.chkTtm.Text = StringTable.Strings2.GetString(36730)
        Me.ToolTip1.SetToolTip(Me.chkTtm, StringTable.Strings2.GetString(36740))
        Me.chkTtm.UseVisualStyleBackColor = True
        '
        'chkTll
        '
        Me.chkTll.AutoSize = True
        Me.chkTll.Checked = True
        Me.chkTll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTll.Location = New System.Drawing.Point(13, 17)
        Me.chkTll.Name = StringTable.Strings2.GetString(36788)
        Me.chkTll.Size = New System.Drawing.Size(47, 19)
        Me.chkTll.TabIndex = 1
        Me.chkTll.Text = StringTable.Strings2.GetString(36804)
        Me.ToolTip1.SetToolTip(Me.chkTll, StringTable.Strings2.GetString(36814))
        Me.chkTll.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.tbStrP)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 26)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(129, 95)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(14874)
        '
        'tbStrP
        '
        Me.tbStrP.Enabled = False
        Me.tbStrP.Location = New System.Drawing.Point(50, 65)
        Me.tbStrP.Name = StringTable.Strings2.GetString(10238)
        Me.tbStrP.Size = New System.Drawing.Size(54, 21)
        Me.tbStrP.TabIndex = 9
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(13, 65)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(36, 19)
        Me.optP.TabIndex = 8
        Me.optP.Text = StringTable.Strings2.GetString(10262)
        Me.ToolTip1.SetToolTip(Me.optP, StringTable.Strings2.GetString(34736))
        Me.optP.UseVisualStyleBackColor = True
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(13, 19)
        Me.optII.Name = StringTable.Strings2.GetString(34784)
        Me.optII.Size = New System.Drawing.Size(38, 19)
        Me.optII.TabIndex = 3
        Me.optII.Text = StringTable.Strings2.GetString(34798)
        Me.optII.UseVisualStyleBackColor = True
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(13, 42)
        Me.optNative.Name = StringTable.Strings2.GetString(10270)
        Me.optNative.Size = New System.Drawing.Size(48, 19)
        Me.optNative.TabIndex = 2
        Me.optNative.TabStop = True
        Me.optNative.Text = StringTable.Strings2.GetString(36846)
        Me.optNative.UseVisualStyleBackColor = True
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(12, 300)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(450, 356)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 57
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(210, 358)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(328, 356)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(52, 21)
        Me.tbInterval.TabIndex = 52
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(61, 360)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 55
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(93, 379)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 54
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(542, 356)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 53
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(96, 355)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpOwnVessel)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(442, 346)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(36856)
        '
        'grpOwnVessel
        '
        Me.grpOwnVessel.Controls.Add(Me.Label25)
        Me.grpOwnVessel.Controls.Add(Me.udOwnDrift)
        Me.grpOwnVessel.Controls.Add(Me.Label24)
        Me.grpOwnVessel.Controls.Add(Me.udOwnSet)
        Me.grpOwnVessel.Controls.Add(Me.Label23)
        Me.grpOwnVessel.Controls.Add(Me.Label22)
        Me.grpOwnVessel.Controls.Add(Me.cmbOwnVesselSpeedRef)
        Me.grpOwnVessel.Controls.Add(Me.cmbOwnVesselCourseRef)
        Me.grpOwnVessel.Controls.Add(Me.cmbOwnVesselGps)
        Me.grpOwnVessel.Controls.Add(Me.chkOwnVesselLinkGps)
        Me.grpOwnVessel.Controls.Add(Me.Label21)
        Me.grpOwnVessel.Controls.Add(Me.udOwnSpeed)
        Me.grpOwnVessel.Controls.Add(Me.Label20)
        Me.grpOwnVessel.Controls.Add(Me.udOwnCourse)
        Me.grpOwnVessel.Controls.Add(Me.OwnVesselDegreesInputBox2)
        Me.grpOwnVessel.Controls.Add(Me.OwnVesselDegreesInputBox1)
        Me.grpOwnVessel.Controls.Add(Me.Label12)
        Me.grpOwnVessel.Controls.Add(Me.Label19)
        Me.grpOwnVessel.Location = New System.Drawing.Point(7, 241)
        Me.grpOwnVessel.Name = StringTable.Strings2.GetString(36870)
        Me.grpOwnVessel.Size = New System.Drawing.Size(428, 97)
        Me.grpOwnVessel.TabIndex = 1
        Me.grpOwnVessel.TabStop = False
        Me.grpOwnVessel.Text = StringTable.Strings2.GetString(36898)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(366, 53)
        Me.Label25.Name = StringTable.Strings2.GetString(29918)
        Me.Label25.Size = New System.Drawing.Size(29, 15)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = StringTable.Strings2.GetString(36980)
        '
        'udOwnDrift
        '
        Me.udOwnDrift.DecimalPlaces = 1
        Me.udOwnDrift.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udOwnDrift.Location = New System.Drawing.Point(369, 69)
        Me.udOwnDrift.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udOwnDrift.Name = StringTable.Strings2.GetString(36994)
        Me.udOwnDrift.Size = New System.Drawing.Size(51, 21)
        Me.udOwnDrift.TabIndex = 62
        Me.udOwnDrift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(297, 53)
        Me.Label24.Name = StringTable.Strings2.GetString(29948)
        Me.Label24.Size = New System.Drawing.Size(25, 15)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = StringTable.Strings2.GetString(37018)
        '
        'udOwnSet
        '
        Me.udOwnSet.DecimalPlaces = 1
        Me.udOwnSet.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udOwnSet.Location = New System.Drawing.Point(298, 69)
        Me.udOwnSet.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udOwnSet.Name = StringTable.Strings2.GetString(37028)
        Me.udOwnSet.Size = New System.Drawing.Size(53, 21)
        Me.udOwnSet.TabIndex = 60
        Me.udOwnSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(209, 53)
        Me.Label23.Name = StringTable.Strings2.GetString(29826)
        Me.Label23.Size = New System.Drawing.Size(26, 15)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = StringTable.Strings2.GetString(37048)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(91, 54)
        Me.Label22.Name = StringTable.Strings2.GetString(1750)
        Me.Label22.Size = New System.Drawing.Size(26, 15)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = StringTable.Strings2.GetString(37048)
        '
        'cmbOwnVesselSpeedRef
        '
        Me.cmbOwnVesselSpeedRef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOwnVesselSpeedRef.FormattingEnabled = True
        Me.cmbOwnVesselSpeedRef.Items.AddRange(New Object() {StringTable.Strings2.GetString(7402), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(26258), StringTable.Strings2.GetString(21200), StringTable.Strings2.GetString(31836)})
        Me.cmbOwnVesselSpeedRef.Location = New System.Drawing.Point(204, 69)
        Me.cmbOwnVesselSpeedRef.Name = StringTable.Strings2.GetString(37058)
        Me.cmbOwnVesselSpeedRef.Size = New System.Drawing.Size(41, 23)
        Me.cmbOwnVesselSpeedRef.TabIndex = 57
        '
        'cmbOwnVesselCourseRef
        '
        Me.cmbOwnVesselCourseRef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOwnVesselCourseRef.FormattingEnabled = True
        Me.cmbOwnVesselCourseRef.Items.AddRange(New Object() {StringTable.Strings2.GetString(7402), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(26258), StringTable.Strings2.GetString(21200), StringTable.Strings2.GetString(31836)})
        Me.cmbOwnVesselCourseRef.Location = New System.Drawing.Point(85, 69)
        Me.cmbOwnVesselCourseRef.Name = StringTable.Strings2.GetString(37102)
        Me.cmbOwnVesselCourseRef.Size = New System.Drawing.Size(40, 23)
        Me.cmbOwnVesselCourseRef.TabIndex = 56
        '
        'cmbOwnVesselGps
        '
        Me.cmbOwnVesselGps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOwnVesselGps.FormattingEnabled = True
        Me.cmbOwnVesselGps.Location = New System.Drawing.Point(340, 30)
        Me.cmbOwnVesselGps.Name = StringTable.Strings2.GetString(37148)
        Me.cmbOwnVesselGps.Size = New System.Drawing.Size(80, 23)
        Me.cmbOwnVesselGps.TabIndex = 55
        Me.cmbOwnVesselGps.Visible = False
        '
        'chkOwnVesselLinkGps
        '
        Me.chkOwnVesselLinkGps.AutoSize = True
        Me.chkOwnVesselLinkGps.Location = New System.Drawing.Point(242, 32)
        Me.chkOwnVesselLinkGps.Name = StringTable.Strings2.GetString(37182)
        Me.chkOwnVesselLinkGps.Size = New System.Drawing.Size(165, 19)
        Me.chkOwnVesselLinkGps.TabIndex = 54
        Me.chkOwnVesselLinkGps.Text = StringTable.Strings2.GetString(37224)
        Me.ToolTip1.SetToolTip(Me.chkOwnVesselLinkGps, StringTable.Strings2.GetString(37280))
        Me.chkOwnVesselLinkGps.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(129, 54)
        Me.Label21.Name = StringTable.Strings2.GetString(25902)
        Me.Label21.Size = New System.Drawing.Size(71, 15)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = StringTable.Strings2.GetString(37450)
        '
        'udOwnSpeed
        '
        Me.udOwnSpeed.DecimalPlaces = 1
        Me.udOwnSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udOwnSpeed.Location = New System.Drawing.Point(139, 70)
        Me.udOwnSpeed.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udOwnSpeed.Name = StringTable.Strings2.GetString(37472)
        Me.udOwnSpeed.Size = New System.Drawing.Size(59, 21)
        Me.udOwnSpeed.TabIndex = 41
        Me.udOwnSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 54)
        Me.Label20.Name = StringTable.Strings2.GetString(25958)
        Me.Label20.Size = New System.Drawing.Size(74, 15)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = StringTable.Strings2.GetString(37496)
        '
        'udOwnCourse
        '
        Me.udOwnCourse.DecimalPlaces = 1
        Me.udOwnCourse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udOwnCourse.Location = New System.Drawing.Point(10, 70)
        Me.udOwnCourse.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udOwnCourse.Name = StringTable.Strings2.GetString(37520)
        Me.udOwnCourse.Size = New System.Drawing.Size(67, 21)
        Me.udOwnCourse.TabIndex = 37
        Me.udOwnCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OwnVesselDegreesInputBox2
        '
        Me.OwnVesselDegreesInputBox2.Culture = New System.Globalization.CultureInfo("")
        Me.OwnVesselDegreesInputBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.OwnVesselDegreesInputBox2.Location = New System.Drawing.Point(127, 32)
        Me.OwnVesselDegreesInputBox2.Name = StringTable.Strings2.GetString(37546)
        Me.OwnVesselDegreesInputBox2.Size = New System.Drawing.Size(110, 21)
        Me.OwnVesselDegreesInputBox2.TabIndex = 19
        Me.OwnVesselDegreesInputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OwnVesselDegreesInputBox1
        '
        Me.OwnVesselDegreesInputBox1.Culture = New System.Globalization.CultureInfo("")
        Me.OwnVesselDegreesInputBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.OwnVesselDegreesInputBox1.Location = New System.Drawing.Point(8, 31)
        Me.OwnVesselDegreesInputBox1.Name = StringTable.Strings2.GetString(37600)
        Me.OwnVesselDegreesInputBox1.Size = New System.Drawing.Size(110, 21)
        Me.OwnVesselDegreesInputBox1.TabIndex = 18
        Me.OwnVesselDegreesInputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(125, 15)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(90, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = StringTable.Strings2.GetString(37654)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 15)
        Me.Label19.Name = StringTable.Strings2.GetString(15516)
        Me.Label19.Size = New System.Drawing.Size(79, 15)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = StringTable.Strings2.GetString(37684)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tbLabel)
        Me.GroupBox3.Controls.Add(Me.cmbGps)
        Me.GroupBox3.Controls.Add(Me.chkLinkGps)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.cmbStatus)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.cmbType)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.cmbCourse)
        Me.GroupBox3.Controls.Add(Me.cmbBearing)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.udSpeed)
        Me.GroupBox3.Controls.Add(Me.udDistance)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.udCourse)
        Me.GroupBox3.Controls.Add(Me.udBearing)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.udCpaTime)
        Me.GroupBox3.Controls.Add(Me.udCpaDistance)
        Me.GroupBox3.Controls.Add(Me.chkReferenceTarget)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.tbName)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.udTargetNumber)
        Me.GroupBox3.Controls.Add(Me.DegreesInputBox2)
        Me.GroupBox3.Controls.Add(Me.DegreesInputBox1)
        Me.GroupBox3.Controls.Add(Me.udUtcOffset)
        Me.GroupBox3.Controls.Add(Me.dtpUtc)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(428, 217)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(37712)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(242, 14)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(148, 15)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = StringTable.Strings2.GetString(37740)
        '
        'tbLabel
        '
        Me.tbLabel.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbLabel.Enabled = False
        Me.tbLabel.Location = New System.Drawing.Point(245, 33)
        Me.tbLabel.Name = StringTable.Strings2.GetString(37794)
        Me.tbLabel.Size = New System.Drawing.Size(177, 21)
        Me.tbLabel.TabIndex = 54
        '
        'cmbGps
        '
        Me.cmbGps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGps.FormattingEnabled = True
        Me.cmbGps.Location = New System.Drawing.Point(337, 72)
        Me.cmbGps.Name = StringTable.Strings2.GetString(348)
        Me.cmbGps.Size = New System.Drawing.Size(85, 23)
        Me.cmbGps.TabIndex = 53
        Me.cmbGps.Visible = False
        '
        'chkLinkGps
        '
        Me.chkLinkGps.AutoSize = True
        Me.chkLinkGps.Location = New System.Drawing.Point(245, 74)
        Me.chkLinkGps.Name = StringTable.Strings2.GetString(364)
        Me.chkLinkGps.Size = New System.Drawing.Size(159, 19)
        Me.chkLinkGps.TabIndex = 52
        Me.chkLinkGps.Text = StringTable.Strings2.GetString(37812)
        Me.ToolTip1.SetToolTip(Me.chkLinkGps, StringTable.Strings2.GetString(37280))
        Me.chkLinkGps.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(240, 135)
        Me.Label7.Name = StringTable.Strings2.GetString(14334)
        Me.Label7.Size = New System.Drawing.Size(102, 15)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = StringTable.Strings2.GetString(37866)
        '
        'cmbStatus
        '
        Me.cmbStatus.DisplayMember = StringTable.Strings2.GetString(11214)
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Items.AddRange(New Object() {StringTable.Strings2.GetString(37906), StringTable.Strings2.GetString(37934), StringTable.Strings2.GetString(37956)})
        Me.cmbStatus.Location = New System.Drawing.Point(244, 111)
        Me.cmbStatus.Name = StringTable.Strings2.GetString(11088)
        Me.cmbStatus.Size = New System.Drawing.Size(104, 23)
        Me.cmbStatus.TabIndex = 27
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(241, 94)
        Me.Label18.Name = StringTable.Strings2.GetString(11556)
        Me.Label18.Size = New System.Drawing.Size(79, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = StringTable.Strings2.GetString(37974)
        '
        'cmbType
        '
        Me.cmbType.DisplayMember = StringTable.Strings2.GetString(11214)
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Items.AddRange(New Object() {StringTable.Strings2.GetString(38004), StringTable.Strings2.GetString(38034)})
        Me.cmbType.Location = New System.Drawing.Point(244, 150)
        Me.cmbType.Name = StringTable.Strings2.GetString(38058)
        Me.cmbType.Size = New System.Drawing.Size(104, 23)
        Me.cmbType.TabIndex = 45
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(106, 93)
        Me.Label17.Name = StringTable.Strings2.GetString(14660)
        Me.Label17.Size = New System.Drawing.Size(26, 15)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = StringTable.Strings2.GetString(38076)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(106, 133)
        Me.Label16.Name = StringTable.Strings2.GetString(14606)
        Me.Label16.Size = New System.Drawing.Size(26, 15)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = StringTable.Strings2.GetString(38076)
        '
        'cmbCourse
        '
        Me.cmbCourse.DisplayMember = StringTable.Strings2.GetString(11214)
        Me.cmbCourse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCourse.FormattingEnabled = True
        Me.cmbCourse.Items.AddRange(New Object() {StringTable.Strings2.GetString(21164), StringTable.Strings2.GetString(21200)})
        Me.cmbCourse.Location = New System.Drawing.Point(107, 109)
        Me.cmbCourse.Name = StringTable.Strings2.GetString(38086)
        Me.cmbCourse.Size = New System.Drawing.Size(47, 23)
        Me.cmbCourse.TabIndex = 42
        '
        'cmbBearing
        '
        Me.cmbBearing.DisplayMember = StringTable.Strings2.GetString(11214)
        Me.cmbBearing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBearing.FormattingEnabled = True
        Me.cmbBearing.Items.AddRange(New Object() {StringTable.Strings2.GetString(21164), StringTable.Strings2.GetString(21200)})
        Me.cmbBearing.Location = New System.Drawing.Point(107, 148)
        Me.cmbBearing.Name = StringTable.Strings2.GetString(38108)
        Me.cmbBearing.Size = New System.Drawing.Size(47, 23)
        Me.cmbBearing.TabIndex = 41
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(157, 94)
        Me.Label14.Name = StringTable.Strings2.GetString(14512)
        Me.Label14.Size = New System.Drawing.Size(63, 15)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = StringTable.Strings2.GetString(38132)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(157, 134)
        Me.Label15.Name = StringTable.Strings2.GetString(14556)
        Me.Label15.Size = New System.Drawing.Size(75, 15)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = StringTable.Strings2.GetString(38154)
        '
        'udSpeed
        '
        Me.udSpeed.DecimalPlaces = 1
        Me.udSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSpeed.Location = New System.Drawing.Point(160, 111)
        Me.udSpeed.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udSpeed.Name = StringTable.Strings2.GetString(38182)
        Me.udSpeed.Size = New System.Drawing.Size(75, 21)
        Me.udSpeed.TabIndex = 38
        Me.udSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udDistance
        '
        Me.udDistance.DecimalPlaces = 2
        Me.udDistance.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udDistance.Location = New System.Drawing.Point(160, 150)
        Me.udDistance.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udDistance.Name = StringTable.Strings2.GetString(38200)
        Me.udDistance.Size = New System.Drawing.Size(75, 21)
        Me.udDistance.TabIndex = 37
        Me.udDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 93)
        Me.Label13.Name = StringTable.Strings2.GetString(11674)
        Me.Label13.Size = New System.Drawing.Size(84, 15)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = StringTable.Strings2.GetString(38224)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 133)
        Me.Label10.Name = StringTable.Strings2.GetString(11692)
        Me.Label10.Size = New System.Drawing.Size(88, 15)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = StringTable.Strings2.GetString(38254)
        '
        'udCourse
        '
        Me.udCourse.DecimalPlaces = 1
        Me.udCourse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udCourse.Location = New System.Drawing.Point(8, 109)
        Me.udCourse.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udCourse.Name = StringTable.Strings2.GetString(38286)
        Me.udCourse.Size = New System.Drawing.Size(93, 21)
        Me.udCourse.TabIndex = 34
        Me.udCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udBearing
        '
        Me.udBearing.DecimalPlaces = 1
        Me.udBearing.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udBearing.Location = New System.Drawing.Point(8, 150)
        Me.udBearing.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udBearing.Name = StringTable.Strings2.GetString(38306)
        Me.udBearing.Size = New System.Drawing.Size(93, 21)
        Me.udBearing.TabIndex = 33
        Me.udBearing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(113, 173)
        Me.Label9.Name = StringTable.Strings2.GetString(14776)
        Me.Label9.Size = New System.Drawing.Size(74, 15)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = StringTable.Strings2.GetString(38328)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 173)
        Me.Label8.Name = StringTable.Strings2.GetString(11762)
        Me.Label8.Size = New System.Drawing.Size(94, 15)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = StringTable.Strings2.GetString(38354)
        '
        'udCpaTime
        '
        Me.udCpaTime.DecimalPlaces = 2
        Me.udCpaTime.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udCpaTime.Location = New System.Drawing.Point(116, 189)
        Me.udCpaTime.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udCpaTime.Minimum = New Decimal(New Integer() {99999, 0, 0, -2147483648})
        Me.udCpaTime.Name = StringTable.Strings2.GetString(38388)
        Me.udCpaTime.Size = New System.Drawing.Size(119, 21)
        Me.udCpaTime.TabIndex = 30
        Me.udCpaTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udCpaDistance
        '
        Me.udCpaDistance.DecimalPlaces = 2
        Me.udCpaDistance.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udCpaDistance.Location = New System.Drawing.Point(8, 189)
        Me.udCpaDistance.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.udCpaDistance.Name = StringTable.Strings2.GetString(38410)
        Me.udCpaDistance.Size = New System.Drawing.Size(101, 21)
        Me.udCpaDistance.TabIndex = 29
        Me.udCpaDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkReferenceTarget
        '
        Me.chkReferenceTarget.AutoSize = True
        Me.chkReferenceTarget.Location = New System.Drawing.Point(244, 189)
        Me.chkReferenceTarget.Name = StringTable.Strings2.GetString(38440)
        Me.chkReferenceTarget.Size = New System.Drawing.Size(115, 19)
        Me.chkReferenceTarget.TabIndex = 26
        Me.chkReferenceTarget.Text = StringTable.Strings2.GetString(38480)
        Me.chkReferenceTarget.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(69, 14)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(79, 15)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = StringTable.Strings2.GetString(38516)
        '
        'tbName
        '
        Me.tbName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbName.Location = New System.Drawing.Point(72, 32)
        Me.tbName.Name = StringTable.Strings2.GetString(5766)
        Me.tbName.Size = New System.Drawing.Size(165, 21)
        Me.tbName.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 14)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(59, 15)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = StringTable.Strings2.GetString(38542)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'udTargetNumber
        '
        Me.udTargetNumber.Location = New System.Drawing.Point(9, 33)
        Me.udTargetNumber.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udTargetNumber.Name = StringTable.Strings2.GetString(38564)
        Me.udTargetNumber.Size = New System.Drawing.Size(57, 21)
        Me.udTargetNumber.TabIndex = 22
        Me.udTargetNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udTargetNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DegreesInputBox2
        '
        Me.DegreesInputBox2.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox2.Location = New System.Drawing.Point(127, 70)
        Me.DegreesInputBox2.Name = StringTable.Strings2.GetString(1638)
        Me.DegreesInputBox2.Size = New System.Drawing.Size(110, 21)
        Me.DegreesInputBox2.TabIndex = 15
        Me.DegreesInputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DegreesInputBox1
        '
        Me.DegreesInputBox1.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox1.Location = New System.Drawing.Point(9, 71)
        Me.DegreesInputBox1.Name = StringTable.Strings2.GetString(1674)
        Me.DegreesInputBox1.Size = New System.Drawing.Size(110, 21)
        Me.DegreesInputBox1.TabIndex = 14
        Me.DegreesInputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udUtcOffset
        '
        Me.udUtcOffset.DecimalPlaces = 1
        Me.udUtcOffset.Location = New System.Drawing.Point(371, 66)
        Me.udUtcOffset.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.udUtcOffset.Minimum = New Decimal(New Integer() {24, 0, 0, -2147483648})
        Me.udUtcOffset.Name = StringTable.Strings2.GetString(30150)
        Me.udUtcOffset.Size = New System.Drawing.Size(51, 21)
        Me.udUtcOffset.TabIndex = 19
        Me.udUtcOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udUtcOffset.Visible = False
        '
        'dtpUtc
        '
        Me.dtpUtc.CustomFormat = ""
        Me.dtpUtc.Enabled = False
        Me.dtpUtc.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpUtc.Location = New System.Drawing.Point(267, 66)
        Me.dtpUtc.Name = StringTable.Strings2.GetString(38596)
        Me.dtpUtc.ShowUpDown = True
        Me.dtpUtc.Size = New System.Drawing.Size(97, 21)
        Me.dtpUtc.TabIndex = 18
        Me.dtpUtc.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(115, 54)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(100, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = StringTable.Strings2.GetString(38612)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 54)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(89, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = StringTable.Strings2.GetString(38648)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = StringTable.Strings2.GetString(6178)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = StringTable.Strings2.GetString(6216)
        Me.tsFloat.Size = New System.Drawing.Size(148, 22)
        Me.tsFloat.Text = StringTable.Strings2.GetString(6234)
        '
        'tsDock
        '
        Me.tsDock.Name = StringTable.Strings2.GetString(6262)
        Me.tsDock.Size = New System.Drawing.Size(148, 22)
        Me.tsDock.Text = StringTable.Strings2.GetString(6278)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.Strings2.GetString(6304)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = StringTable.Strings2.GetString(6346)
        Me.tsClose.Size = New System.Drawing.Size(148, 22)
        Me.tsClose.Text = StringTable.Strings2.GetString(6364)
        '
        'BaseRadar
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.GroupBox1)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(38682)
        Me.Size = New System.Drawing.Size(614, 400)
        Me.Text = StringTable.Strings2.GetString(36856)
        Me.Tag = StringTable.Strings2.GetString(36856)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.udOwnHeading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.grpOwnVessel.ResumeLayout(False)
        Me.grpOwnVessel.PerformLayout()
        CType(Me.udOwnDrift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udOwnSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udOwnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udOwnCourse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.udSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCourse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udBearing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCpaTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCpaDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udTargetNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udUtcOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
