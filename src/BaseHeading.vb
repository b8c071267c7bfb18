Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblRSArudder = New System.Windows.Forms.Label()
        Me.cmbRSArudder = New System.Windows.Forms.ComboBox()
        Me.chkRSA = New System.Windows.Forms.CheckBox()
        Me.lblTHSmode = New System.Windows.Forms.Label()
        Me.cmbTHSmode = New System.Windows.Forms.ComboBox()
        Me.chkTHS = New System.Windows.Forms.CheckBox()
        Me.chkROT = New System.Windows.Forms.CheckBox()
        Me.chkHDM = New System.Windows.Forms.CheckBox()
        Me.chkHDT = New System.Windows.Forms.CheckBox()
        Me.chkHDG = New System.Windows.Forms.CheckBox()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.tbDesc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpBoxROT = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.udROT = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkCopyFromSU = New System.Windows.Forms.CheckBox()
        Me.optWestVar = New System.Windows.Forms.RadioButton()
        Me.optEastVar = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.udMagVar = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCopyCourseMagnetic = New System.Windows.Forms.Label()
        Me.cmbAvailableGPSMagnetic = New System.Windows.Forms.ComboBox()
        Me.chkDynamicMagnetic = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.udHeadingMagnetic = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCopyCourse = New System.Windows.Forms.Label()
        Me.cmbAvailableGPS = New System.Windows.Forms.ComboBox()
        Me.chkDynamic = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udHeading = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optWestDev = New System.Windows.Forms.RadioButton()
        Me.optEastDev = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udMagDev = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.timerHeading = New System.Windows.Forms.Timer(Me.components)
        Me.timerROT = New System.Windows.Forms.Timer(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbRudder = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpBoxROT.SuspendLayout()
        CType(Me.udROT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udHeadingMagnetic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.udMagDev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Location = New System.Drawing.Point(387, 12)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(194, 337)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(34696)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 28)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(174, 94)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(14874)
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(54, 64)
        Me.strP.Name = StringTable.Strings2.GetString(10238)
        Me.strP.Size = New System.Drawing.Size(57, 21)
        Me.strP.TabIndex = 7
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(12, 64)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(36, 19)
        Me.optP.TabIndex = 6
        Me.optP.Text = StringTable.Strings2.GetString(10262)
        Me.ToolTip1.SetToolTip(Me.optP, StringTable.Strings2.GetString(34736))
        Me.optP.UseVisualStyleBackColor = True
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(12, 19)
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
        Me.optNative.Location = New System.Drawing.Point(12, 42)
        Me.optNative.Name = StringTable.Strings2.GetString(10270)
        Me.optNative.Size = New System.Drawing.Size(59, 19)
        Me.optNative.TabIndex = 2
        Me.optNative.TabStop = True
        Me.optNative.Text = StringTable.Strings2.GetString(10292)
        Me.optNative.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblRSArudder)
        Me.GroupBox7.Controls.Add(Me.cmbRSArudder)
        Me.GroupBox7.Controls.Add(Me.chkRSA)
        Me.GroupBox7.Controls.Add(Me.lblTHSmode)
        Me.GroupBox7.Controls.Add(Me.cmbTHSmode)
        Me.GroupBox7.Controls.Add(Me.chkTHS)
        Me.GroupBox7.Controls.Add(Me.chkROT)
        Me.GroupBox7.Controls.Add(Me.chkHDM)
        Me.GroupBox7.Controls.Add(Me.chkHDT)
        Me.GroupBox7.Controls.Add(Me.chkHDG)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 128)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(174, 175)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
        '
        'lblRSArudder
        '
        Me.lblRSArudder.AutoSize = True
        Me.lblRSArudder.Location = New System.Drawing.Point(83, 126)
        Me.lblRSArudder.Name = StringTable.Strings2.GetString(34808)
        Me.lblRSArudder.Size = New System.Drawing.Size(68, 15)
        Me.lblRSArudder.TabIndex = 48
        Me.lblRSArudder.Text = StringTable.Strings2.GetString(34836)
        Me.lblRSArudder.Visible = False
        '
        'cmbRSArudder
        '
        Me.cmbRSArudder.BackColor = GetControlColor()
        Me.cmbRSArudder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRSArudder.FormattingEnabled = True
        Me.cmbRSArudder.Items.AddRange(New Object() {StringTable.Strings2.GetString(34862), StringTable.Strings2.GetString(3068)})
        Me.cmbRSArudder.Location = New System.Drawing.Point(86, 143)
        Me.cmbRSArudder.Name = StringTable.Strings2.GetString(34884)
        Me.cmbRSArudder.Size = New System.Drawing.Size(82, 23)
        Me.cmbRSArudder.TabIndex = 47
        Me.cmbRSArudder.Text = StringTable.Strings2.GetString(34862)
        Me.ToolTip1.SetToolTip(Me.cmbRSArudder, StringTable.Strings2.GetString(34912))
        Me.cmbRSArudder.Visible = False
        '
        'chkRSA
        '
        Me.chkRSA.AutoSize = True
        Me.chkRSA.Location = New System.Drawing.Point(21, 145)
        Me.chkRSA.Name = StringTable.Strings2.GetString(34974)
        Me.chkRSA.Size = New System.Drawing.Size(50, 19)
        Me.chkRSA.TabIndex = 46
        Me.chkRSA.Text = StringTable.Strings2.GetString(34990)
        Me.ToolTip1.SetToolTip(Me.chkRSA, StringTable.Strings2.GetString(35000))
        Me.chkRSA.UseVisualStyleBackColor = True
        '
        'lblTHSmode
        '
        Me.lblTHSmode.AutoSize = True
        Me.lblTHSmode.Location = New System.Drawing.Point(83, 79)
        Me.lblTHSmode.Name = StringTable.Strings2.GetString(35042)
        Me.lblTHSmode.Size = New System.Drawing.Size(39, 15)
        Me.lblTHSmode.TabIndex = 45
        Me.lblTHSmode.Text = StringTable.Strings2.GetString(35066)
        '
        'cmbTHSmode
        '
        Me.cmbTHSmode.BackColor = GetControlColor()
        Me.cmbTHSmode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTHSmode.FormattingEnabled = True
        Me.cmbTHSmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbTHSmode.Location = New System.Drawing.Point(89, 94)
        Me.cmbTHSmode.Name = StringTable.Strings2.GetString(35078)
        Me.cmbTHSmode.Size = New System.Drawing.Size(32, 23)
        Me.cmbTHSmode.TabIndex = 13
        Me.cmbTHSmode.Text = StringTable.Strings2.GetString(124)
        '
        'chkTHS
        '
        Me.chkTHS.AutoSize = True
        Me.chkTHS.Location = New System.Drawing.Point(21, 96)
        Me.chkTHS.Name = StringTable.Strings2.GetString(35102)
        Me.chkTHS.Size = New System.Drawing.Size(50, 19)
        Me.chkTHS.TabIndex = 12
        Me.chkTHS.Text = StringTable.Strings2.GetString(35118)
        Me.chkTHS.UseVisualStyleBackColor = True
        '
        'chkROT
        '
        Me.chkROT.AutoSize = True
        Me.chkROT.Location = New System.Drawing.Point(21, 121)
        Me.chkROT.Name = StringTable.Strings2.GetString(35128)
        Me.chkROT.Size = New System.Drawing.Size(51, 19)
        Me.chkROT.TabIndex = 4
        Me.chkROT.Text = StringTable.Strings2.GetString(35144)
        Me.chkROT.UseVisualStyleBackColor = True
        '
        'chkHDM
        '
        Me.chkHDM.AutoSize = True
        Me.chkHDM.Location = New System.Drawing.Point(21, 71)
        Me.chkHDM.Name = StringTable.Strings2.GetString(35154)
        Me.chkHDM.Size = New System.Drawing.Size(55, 19)
        Me.chkHDM.TabIndex = 3
        Me.chkHDM.Text = StringTable.Strings2.GetString(35170)
        Me.chkHDM.UseVisualStyleBackColor = True
        '
        'chkHDT
        '
        Me.chkHDT.AutoSize = True
        Me.chkHDT.Location = New System.Drawing.Point(21, 46)
        Me.chkHDT.Name = StringTable.Strings2.GetString(35180)
        Me.chkHDT.Size = New System.Drawing.Size(51, 19)
        Me.chkHDT.TabIndex = 2
        Me.chkHDT.Text = StringTable.Strings2.GetString(35196)
        Me.chkHDT.UseVisualStyleBackColor = True
        '
        'chkHDG
        '
        Me.chkHDG.AutoSize = True
        Me.chkHDG.Checked = True
        Me.chkHDG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHDG.Location = New System.Drawing.Point(21, 21)
        Me.chkHDG.Name = StringTable.Strings2.GetString(35206)
        Me.chkHDG.Size = New System.Drawing.Size(53, 19)
        Me.chkHDG.TabIndex = 1
        Me.chkHDG.Text = StringTable.Strings2.GetString(1726)
        Me.chkHDG.UseVisualStyleBackColor = True
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(25, 309)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'tbDesc
        '
        Me.tbDesc.Location = New System.Drawing.Point(162, 9)
        Me.tbDesc.Name = StringTable.Strings2.GetString(13996)
        Me.tbDesc.Size = New System.Drawing.Size(219, 21)
        Me.tbDesc.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(124, 12)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(383, 355)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 46
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(201, 358)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(318, 356)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(54, 21)
        Me.tbInterval.TabIndex = 41
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(61, 360)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 44
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(93, 379)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 43
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(475, 355)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 42
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(96, 355)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 40
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpBoxROT)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(372, 320)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
        '
        'grpBoxROT
        '
        Me.grpBoxROT.Controls.Add(Me.Label6)
        Me.grpBoxROT.Controls.Add(Me.udROT)
        Me.grpBoxROT.Location = New System.Drawing.Point(238, 238)
        Me.grpBoxROT.Name = StringTable.Strings2.GetString(35222)
        Me.grpBoxROT.Size = New System.Drawing.Size(125, 75)
        Me.grpBoxROT.TabIndex = 3
        Me.grpBoxROT.TabStop = False
        Me.grpBoxROT.Text = StringTable.Strings2.GetString(35244)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 23)
        Me.Label6.Name = StringTable.Strings2.GetString(9116)
        Me.Label6.Size = New System.Drawing.Size(95, 15)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = StringTable.Strings2.GetString(35272)
        '
        'udROT
        '
        Me.udROT.DecimalPlaces = 1
        Me.udROT.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udROT.Location = New System.Drawing.Point(20, 39)
        Me.udROT.Maximum = New Decimal(New Integer() {708, 0, 0, 0})
        Me.udROT.Minimum = New Decimal(New Integer() {708, 0, 0, -2147483648})
        Me.udROT.Name = StringTable.Strings2.GetString(35304)
        Me.udROT.Size = New System.Drawing.Size(87, 21)
        Me.udROT.TabIndex = 17
        Me.udROT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkCopyFromSU)
        Me.GroupBox5.Controls.Add(Me.optWestVar)
        Me.GroupBox5.Controls.Add(Me.optEastVar)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.udMagVar)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 155)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
        Me.GroupBox5.Size = New System.Drawing.Size(356, 77)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.Strings2.GetString(35318)
        '
        'chkCopyFromSU
        '
        Me.chkCopyFromSU.AutoSize = True
        Me.chkCopyFromSU.Location = New System.Drawing.Point(152, 13)
        Me.chkCopyFromSU.Name = StringTable.Strings2.GetString(35358)
        Me.chkCopyFromSU.Size = New System.Drawing.Size(114, 19)
        Me.chkCopyFromSU.TabIndex = 24
        Me.chkCopyFromSU.Tag = StringTable.Strings2.GetString(13288)
        Me.chkCopyFromSU.Text = StringTable.Strings2.GetString(35388)
        Me.chkCopyFromSU.UseVisualStyleBackColor = True
        '
        'optWestVar
        '
        Me.optWestVar.AutoSize = True
        Me.optWestVar.Location = New System.Drawing.Point(225, 36)
        Me.optWestVar.Name = StringTable.Strings2.GetString(35422)
        Me.optWestVar.Size = New System.Drawing.Size(52, 19)
        Me.optWestVar.TabIndex = 23
        Me.optWestVar.Text = StringTable.Strings2.GetString(27284)
        Me.optWestVar.UseVisualStyleBackColor = True
        '
        'optEastVar
        '
        Me.optEastVar.AutoSize = True
        Me.optEastVar.Checked = True
        Me.optEastVar.Location = New System.Drawing.Point(152, 36)
        Me.optEastVar.Name = StringTable.Strings2.GetString(35446)
        Me.optEastVar.Size = New System.Drawing.Size(49, 19)
        Me.optEastVar.TabIndex = 22
        Me.optEastVar.TabStop = True
        Me.optEastVar.Text = StringTable.Strings2.GetString(27324)
        Me.optEastVar.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 21)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = StringTable.Strings2.GetString(27238)
        '
        'udMagVar
        '
        Me.udMagVar.DecimalPlaces = 1
        Me.udMagVar.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udMagVar.Location = New System.Drawing.Point(14, 37)
        Me.udMagVar.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udMagVar.Minimum = New Decimal(New Integer() {1, 0, 0, -2147418112})
        Me.udMagVar.Name = StringTable.Strings2.GetString(28624)
        Me.udMagVar.Size = New System.Drawing.Size(87, 21)
        Me.udMagVar.TabIndex = 20
        Me.udMagVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.lblCopyCourseMagnetic)
        Me.GroupBox3.Controls.Add(Me.cmbAvailableGPSMagnetic)
        Me.GroupBox3.Controls.Add(Me.chkDynamicMagnetic)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.udHeadingMagnetic)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.lblCopyCourse)
        Me.GroupBox3.Controls.Add(Me.cmbAvailableGPS)
        Me.GroupBox3.Controls.Add(Me.chkDynamic)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.udHeading)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(356, 130)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(35470)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(125, 111)
        Me.Label7.Name = StringTable.Strings2.GetString(11556)
        Me.Label7.Size = New System.Drawing.Size(140, 15)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = StringTable.Strings2.GetString(35518)
        '
        'lblCopyCourseMagnetic
        '
        Me.lblCopyCourseMagnetic.AutoSize = True
        Me.lblCopyCourseMagnetic.Location = New System.Drawing.Point(270, 75)
        Me.lblCopyCourseMagnetic.Name = StringTable.Strings2.GetString(35568)
        Me.lblCopyCourseMagnetic.Size = New System.Drawing.Size(79, 15)
        Me.lblCopyCourseMagnetic.TabIndex = 24
        Me.lblCopyCourseMagnetic.Text = StringTable.Strings2.GetString(20082)
        Me.lblCopyCourseMagnetic.Visible = False
        '
        'cmbAvailableGPSMagnetic
        '
        Me.cmbAvailableGPSMagnetic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailableGPSMagnetic.FormattingEnabled = True
        Me.cmbAvailableGPSMagnetic.Location = New System.Drawing.Point(270, 92)
        Me.cmbAvailableGPSMagnetic.Name = StringTable.Strings2.GetString(35614)
        Me.cmbAvailableGPSMagnetic.Size = New System.Drawing.Size(75, 23)
        Me.cmbAvailableGPSMagnetic.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.cmbAvailableGPSMagnetic, StringTable.Strings2.GetString(35664))
        Me.cmbAvailableGPSMagnetic.Visible = False
        '
        'chkDynamicMagnetic
        '
        Me.chkDynamicMagnetic.AutoSize = True
        Me.chkDynamicMagnetic.Location = New System.Drawing.Point(110, 95)
        Me.chkDynamicMagnetic.Name = StringTable.Strings2.GetString(35756)
        Me.chkDynamicMagnetic.Size = New System.Drawing.Size(149, 19)
        Me.chkDynamicMagnetic.TabIndex = 22
        Me.chkDynamicMagnetic.Text = StringTable.Strings2.GetString(35796)
        Me.ToolTip1.SetToolTip(Me.chkDynamicMagnetic, StringTable.Strings2.GetString(19938))
        Me.chkDynamicMagnetic.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 77)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(146, 15)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = StringTable.Strings2.GetString(35840)
        '
        'udHeadingMagnetic
        '
        Me.udHeadingMagnetic.DecimalPlaces = 1
        Me.udHeadingMagnetic.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udHeadingMagnetic.Location = New System.Drawing.Point(14, 93)
        Me.udHeadingMagnetic.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udHeadingMagnetic.Minimum = New Decimal(New Integer() {1, 0, 0, -2147418112})
        Me.udHeadingMagnetic.Name = StringTable.Strings2.GetString(13328)
        Me.udHeadingMagnetic.Size = New System.Drawing.Size(87, 21)
        Me.udHeadingMagnetic.TabIndex = 20
        Me.udHeadingMagnetic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udHeadingMagnetic, StringTable.Strings2.GetString(35890))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(122, 56)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(140, 15)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = StringTable.Strings2.GetString(35518)
        '
        'lblCopyCourse
        '
        Me.lblCopyCourse.AutoSize = True
        Me.lblCopyCourse.Location = New System.Drawing.Point(267, 20)
        Me.lblCopyCourse.Name = StringTable.Strings2.GetString(36172)
        Me.lblCopyCourse.Size = New System.Drawing.Size(79, 15)
        Me.lblCopyCourse.TabIndex = 18
        Me.lblCopyCourse.Text = StringTable.Strings2.GetString(20082)
        Me.lblCopyCourse.Visible = False
        '
        'cmbAvailableGPS
        '
        Me.cmbAvailableGPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailableGPS.FormattingEnabled = True
        Me.cmbAvailableGPS.Location = New System.Drawing.Point(267, 37)
        Me.cmbAvailableGPS.Name = StringTable.Strings2.GetString(20110)
        Me.cmbAvailableGPS.Size = New System.Drawing.Size(75, 23)
        Me.cmbAvailableGPS.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.cmbAvailableGPS, StringTable.Strings2.GetString(35664))
        Me.cmbAvailableGPS.Visible = False
        '
        'chkDynamic
        '
        Me.chkDynamic.AutoSize = True
        Me.chkDynamic.Location = New System.Drawing.Point(107, 40)
        Me.chkDynamic.Name = StringTable.Strings2.GetString(10552)
        Me.chkDynamic.Size = New System.Drawing.Size(149, 19)
        Me.chkDynamic.TabIndex = 16
        Me.chkDynamic.Text = StringTable.Strings2.GetString(35796)
        Me.ToolTip1.SetToolTip(Me.chkDynamic, StringTable.Strings2.GetString(19938))
        Me.chkDynamic.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 24)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(120, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = StringTable.Strings2.GetString(36202)
        '
        'udHeading
        '
        Me.udHeading.DecimalPlaces = 1
        Me.udHeading.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udHeading.Location = New System.Drawing.Point(14, 40)
        Me.udHeading.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udHeading.Minimum = New Decimal(New Integer() {1, 0, 0, -2147418112})
        Me.udHeading.Name = StringTable.Strings2.GetString(10952)
        Me.udHeading.Size = New System.Drawing.Size(87, 21)
        Me.udHeading.TabIndex = 14
        Me.udHeading.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udHeading, StringTable.Strings2.GetString(35890))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.optWestDev)
        Me.GroupBox4.Controls.Add(Me.optEastDev)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.udMagDev)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 238)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(225, 75)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(36244)
        '
        'optWestDev
        '
        Me.optWestDev.AutoSize = True
        Me.optWestDev.Location = New System.Drawing.Point(152, 46)
        Me.optWestDev.Name = StringTable.Strings2.GetString(36284)
        Me.optWestDev.Size = New System.Drawing.Size(52, 19)
        Me.optWestDev.TabIndex = 19
        Me.optWestDev.Text = StringTable.Strings2.GetString(27284)
        Me.optWestDev.UseVisualStyleBackColor = True
        '
        'optEastDev
        '
        Me.optEastDev.AutoSize = True
        Me.optEastDev.Checked = True
        Me.optEastDev.Location = New System.Drawing.Point(152, 23)
        Me.optEastDev.Name = StringTable.Strings2.GetString(36308)
        Me.optEastDev.Size = New System.Drawing.Size(49, 19)
        Me.optEastDev.TabIndex = 18
        Me.optEastDev.TabStop = True
        Me.optEastDev.Text = StringTable.Strings2.GetString(27324)
        Me.optEastDev.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 23)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(54, 15)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = StringTable.Strings2.GetString(27238)
        '
        'udMagDev
        '
        Me.udMagDev.DecimalPlaces = 1
        Me.udMagDev.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udMagDev.Location = New System.Drawing.Point(14, 39)
        Me.udMagDev.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udMagDev.Minimum = New Decimal(New Integer() {1, 0, 0, -2147418112})
        Me.udMagDev.Name = StringTable.Strings2.GetString(36332)
        Me.udMagDev.Size = New System.Drawing.Size(87, 21)
        Me.udMagDev.TabIndex = 16
        Me.udMagDev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'tbRudder
        '
        Me.tbRudder.Location = New System.Drawing.Point(9, 356)
        Me.tbRudder.Name = StringTable.Strings2.GetString(6392)
        Me.tbRudder.Size = New System.Drawing.Size(26, 21)
        Me.tbRudder.TabIndex = 50
        Me.tbRudder.Visible = False
        '
        'BaseHeading
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.tbRudder)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tbDesc)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.GroupBox1)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(36352)
        Me.Size = New System.Drawing.Size(600, 400)
        Me.Tag = StringTable.Strings2.GetString(13288)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.grpBoxROT.ResumeLayout(False)
        Me.grpBoxROT.PerformLayout()
        CType(Me.udROT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.udHeadingMagnetic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.udMagDev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
