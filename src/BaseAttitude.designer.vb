Partial Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grpUpdateRate = New System.Windows.Forms.GroupBox()
        Me.lblHeaveUpdate = New System.Windows.Forms.Label()
        Me.lblPitchUpdate = New System.Windows.Forms.Label()
        Me.lblRollUpdate = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.tbTag = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpHeading = New System.Windows.Forms.GroupBox()
        Me.cmbAvailableHeadings = New System.Windows.Forms.ComboBox()
        Me.chkDynamic = New System.Windows.Forms.CheckBox()
        Me.grpManufacturer = New System.Windows.Forms.GroupBox()
        Me.cmbManufacturer = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udHeading = New System.Windows.Forms.NumericUpDown()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.lblGPSposmode = New System.Windows.Forms.Label()
        Me.cmbGPSPosMode = New System.Windows.Forms.ComboBox()
        Me.lblIMOstatus = New System.Windows.Forms.Label()
        Me.cmbIMUStatus = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkSimHeave = New System.Windows.Forms.CheckBox()
        Me.chkSimPitch = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkSimRoll = New System.Windows.Forms.CheckBox()
        Me.udSimHeaveMeters = New System.Windows.Forms.NumericUpDown()
        Me.udSimHeave = New System.Windows.Forms.NumericUpDown()
        Me.udSimPitchTime = New System.Windows.Forms.NumericUpDown()
        Me.udSimPitch = New System.Windows.Forms.NumericUpDown()
        Me.udSimRollTime = New System.Windows.Forms.NumericUpDown()
        Me.udSimRoll = New System.Windows.Forms.NumericUpDown()
        Me.lblHeadingVar = New System.Windows.Forms.Label()
        Me.udHeaveAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchVar = New System.Windows.Forms.Label()
        Me.udPitchAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.lblRollVar = New System.Windows.Forms.Label()
        Me.udRollAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.lblHeave = New System.Windows.Forms.Label()
        Me.udHeave = New System.Windows.Forms.NumericUpDown()
        Me.lblPitch = New System.Windows.Forms.Label()
        Me.udPitch = New System.Windows.Forms.NumericUpDown()
        Me.lblRoll = New System.Windows.Forms.Label()
        Me.udRoll = New System.Windows.Forms.NumericUpDown()
        Me.lblHeadingRate = New System.Windows.Forms.Label()
        Me.udHeadingRate = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2.SuspendLayout()
        Me.grpUpdateRate.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpHeading.SuspendLayout()
        Me.grpManufacturer.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.udSimHeaveMeters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSimHeave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSimPitchTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSimPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSimRollTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSimRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udHeaveAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udPitchAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRollAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udHeave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udHeadingRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.grpUpdateRate)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Location = New System.Drawing.Point(393, 12)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(188, 337)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(9948)
        '
        'grpUpdateRate
        '
        Me.grpUpdateRate.Controls.Add(Me.lblHeaveUpdate)
        Me.grpUpdateRate.Controls.Add(Me.lblPitchUpdate)
        Me.grpUpdateRate.Controls.Add(Me.lblRollUpdate)
        Me.grpUpdateRate.Location = New System.Drawing.Point(7, 131)
        Me.grpUpdateRate.Name = StringTable.Strings2.GetString(9984)
        Me.grpUpdateRate.Size = New System.Drawing.Size(168, 100)
        Me.grpUpdateRate.TabIndex = 24
        Me.grpUpdateRate.TabStop = False
        Me.grpUpdateRate.Text = StringTable.Strings2.GetString(10014)
        Me.grpUpdateRate.Visible = False
        '
        'lblHeaveUpdate
        '
        Me.lblHeaveUpdate.AutoSize = True
        Me.lblHeaveUpdate.Location = New System.Drawing.Point(9, 73)
        Me.lblHeaveUpdate.Name = StringTable.Strings2.GetString(10068)
        Me.lblHeaveUpdate.Size = New System.Drawing.Size(0, 13)
        Me.lblHeaveUpdate.TabIndex = 2
        '
        'lblPitchUpdate
        '
        Me.lblPitchUpdate.AutoSize = True
        Me.lblPitchUpdate.Location = New System.Drawing.Point(9, 51)
        Me.lblPitchUpdate.Name = StringTable.Strings2.GetString(10100)
        Me.lblPitchUpdate.Size = New System.Drawing.Size(0, 13)
        Me.lblPitchUpdate.TabIndex = 1
        '
        'lblRollUpdate
        '
        Me.lblRollUpdate.AutoSize = True
        Me.lblRollUpdate.Location = New System.Drawing.Point(9, 29)
        Me.lblRollUpdate.Name = StringTable.Strings2.GetString(10132)
        Me.lblRollUpdate.Size = New System.Drawing.Size(0, 13)
        Me.lblRollUpdate.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 28)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(168, 94)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(10184)
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(54, 44)
        Me.strP.Name = StringTable.Strings2.GetString(10238)
        Me.strP.Size = New System.Drawing.Size(57, 20)
        Me.strP.TabIndex = 7
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(12, 44)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(35, 17)
        Me.optP.TabIndex = 6
        Me.optP.Text = StringTable.Strings2.GetString(10262)
        Me.optP.UseVisualStyleBackColor = True
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(12, 22)
        Me.optNative.Name = StringTable.Strings2.GetString(10270)
        Me.optNative.Size = New System.Drawing.Size(56, 17)
        Me.optNative.TabIndex = 2
        Me.optNative.TabStop = True
        Me.optNative.Text = StringTable.Strings2.GetString(10292)
        Me.optNative.UseVisualStyleBackColor = True
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(25, 309)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(97, 17)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'tbTag
        '
        Me.tbTag.Location = New System.Drawing.Point(142, 9)
        Me.tbTag.Name = StringTable.Strings2.GetString(6442)
        Me.tbTag.Size = New System.Drawing.Size(219, 20)
        Me.tbTag.TabIndex = 59
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(104, 12)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(363, 355)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 58
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(181, 358)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(298, 356)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(54, 20)
        Me.tbInterval.TabIndex = 53
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(73, 379)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 13)
        Me.lblPortParameters.TabIndex = 55
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(41, 360)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(29, 13)
        Me.Label100.TabIndex = 56
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(455, 355)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 54
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(76, 355)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 21)
        Me.cmbSelectedPort.TabIndex = 52
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpHeading)
        Me.GroupBox1.Controls.Add(Me.grpManufacturer)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(373, 320)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
        '
        'grpHeading
        '
        Me.grpHeading.Controls.Add(Me.cmbAvailableHeadings)
        Me.grpHeading.Controls.Add(Me.chkDynamic)
        Me.grpHeading.Location = New System.Drawing.Point(164, 28)
        Me.grpHeading.Name = StringTable.Strings2.GetString(10410)
        Me.grpHeading.Size = New System.Drawing.Size(201, 48)
        Me.grpHeading.TabIndex = 6
        Me.grpHeading.TabStop = False
        Me.grpHeading.Text = StringTable.Strings2.GetString(10434)
        '
        'cmbAvailableHeadings
        '
        Me.cmbAvailableHeadings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailableHeadings.FormattingEnabled = True
        Me.cmbAvailableHeadings.Location = New System.Drawing.Point(71, 17)
        Me.cmbAvailableHeadings.Name = StringTable.Strings2.GetString(10508)
        Me.cmbAvailableHeadings.Size = New System.Drawing.Size(121, 21)
        Me.cmbAvailableHeadings.TabIndex = 5
        Me.cmbAvailableHeadings.Visible = False
        '
        'chkDynamic
        '
        Me.chkDynamic.AutoSize = True
        Me.chkDynamic.Location = New System.Drawing.Point(10, 19)
        Me.chkDynamic.Name = StringTable.Strings2.GetString(10552)
        Me.chkDynamic.Size = New System.Drawing.Size(58, 17)
        Me.chkDynamic.TabIndex = 18
        Me.chkDynamic.Text = StringTable.Strings2.GetString(10576)
        Me.ToolTip1.SetToolTip(Me.chkDynamic, StringTable.Strings2.GetString(10594))
        Me.chkDynamic.UseVisualStyleBackColor = True
        '
        'grpManufacturer
        '
        Me.grpManufacturer.Controls.Add(Me.cmbManufacturer)
        Me.grpManufacturer.Location = New System.Drawing.Point(12, 28)
        Me.grpManufacturer.Name = StringTable.Strings2.GetString(10734)
        Me.grpManufacturer.Size = New System.Drawing.Size(146, 48)
        Me.grpManufacturer.TabIndex = 5
        Me.grpManufacturer.TabStop = False
        Me.grpManufacturer.Text = StringTable.Strings2.GetString(10768)
        '
        'cmbManufacturer
        '
        Me.cmbManufacturer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbManufacturer.FormattingEnabled = True
        Me.cmbManufacturer.Items.AddRange(New Object() {StringTable.Strings2.GetString(10796), StringTable.Strings2.GetString(10814), StringTable.Strings2.GetString(10830)})
        Me.cmbManufacturer.Location = New System.Drawing.Point(15, 17)
        Me.cmbManufacturer.Name = StringTable.Strings2.GetString(10876)
        Me.cmbManufacturer.Size = New System.Drawing.Size(122, 21)
        Me.cmbManufacturer.TabIndex = 3
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.udHeading)
        Me.GroupBox9.Controls.Add(Me.lblIMOstatus)
        Me.GroupBox9.Controls.Add(Me.cmbIMUStatus)
        Me.GroupBox9.Controls.Add(Me.lblStatus)
        Me.GroupBox9.Controls.Add(Me.cmbStatus)
        Me.GroupBox9.Controls.Add(Me.lblGPSposmode)
        Me.GroupBox9.Controls.Add(Me.cmbGPSPosMode)
        Me.GroupBox9.Controls.Add(Me.lblHeadingRate)
        Me.GroupBox9.Controls.Add(Me.udHeadingRate)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 241)
        Me.GroupBox9.Name = StringTable.Strings2.GetString(10910)
        Me.GroupBox9.Size = New System.Drawing.Size(362, 70)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(175, 44)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = StringTable.Strings2.GetString(10932)
        '
        'udHeading
        '
        Me.udHeading.DecimalPlaces = 2
        Me.udHeading.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udHeading.Location = New System.Drawing.Point(228, 41)
        Me.udHeading.Maximum = New Decimal(New Integer() {35999, 0, 0, 131072})
        Me.udHeading.Name = StringTable.Strings2.GetString(10952)
        Me.udHeading.Size = New System.Drawing.Size(60, 20)
        Me.udHeading.TabIndex = 59
        Me.udHeading.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udHeading, StringTable.Strings2.GetString(10974))
        '
        'lblIMOstatus
        '
        Me.lblIMOstatus.AutoSize = True
        Me.lblIMOstatus.Location = New System.Drawing.Point(175, 17)
        Me.lblIMOstatus.Name = StringTable.Strings2.GetString(11024)
        Me.lblIMOstatus.Size = New System.Drawing.Size(40, 13)
        Me.lblIMOstatus.TabIndex = 58
        Me.lblIMOstatus.Text = StringTable.Strings2.GetString(11046)
        '
        'cmbIMUStatus
        '
        Me.cmbIMUStatus.FormattingEnabled = True
        Me.cmbIMUStatus.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11082)})
        Me.cmbIMUStatus.Location = New System.Drawing.Point(254, 14)
        Me.cmbIMUStatus.Name = StringTable.Strings2.GetString(11088)
        Me.cmbIMUStatus.Size = New System.Drawing.Size(34, 21)
        Me.cmbIMUStatus.TabIndex = 57
        Me.cmbIMUStatus.Text = StringTable.Strings2.GetString(124)
        Me.ToolTip1.SetToolTip(Me.cmbIMUStatus, StringTable.Strings2.GetString(11110))
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(13, 17)
        Me.lblStatus.Name = StringTable.Strings2.GetString(11154)
        Me.lblStatus.Size = New System.Drawing.Size(83, 13)
        Me.lblStatus.TabIndex = 54
        Me.lblStatus.Text = StringTable.Strings2.GetString(11184)
        '
        'cmbStatus
        '
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Items.AddRange(New Object() {StringTable.Strings2.GetString(7006), StringTable.Strings2.GetString(11214), StringTable.Strings2.GetString(11220)})
        Me.cmbStatus.Location = New System.Drawing.Point(118, 14)
        Me.cmbStatus.Name = StringTable.Strings2.GetString(11226)
        Me.cmbStatus.Size = New System.Drawing.Size(37, 21)
        Me.cmbStatus.TabIndex = 53
        Me.cmbStatus.Text = StringTable.Strings2.GetString(11214)
        Me.ToolTip1.SetToolTip(Me.cmbStatus, StringTable.Strings2.GetString(11256))
        '
        'lblGPSposmode
        '
        Me.lblGPSposmode.AutoSize = True
        Me.lblGPSposmode.Location = New System.Drawing.Point(13, 44)
        Me.lblGPSposmode.Name = StringTable.Strings2.GetString(11302)
        Me.lblGPSposmode.Size = New System.Drawing.Size(63, 13)
        Me.lblGPSposmode.TabIndex = 56
        Me.lblGPSposmode.Text = StringTable.Strings2.GetString(11330)
        '
        'cmbGPSPosMode
        '
        Me.cmbGPSPosMode.FormattingEnabled = True
        Me.cmbGPSPosMode.Items.AddRange(New Object() {StringTable.Strings2.GetString(7006), StringTable.Strings2.GetString(11214)})
        Me.cmbGPSPosMode.Location = New System.Drawing.Point(118, 41)
        Me.cmbGPSPosMode.Name = StringTable.Strings2.GetString(11356)
        Me.cmbGPSPosMode.Size = New System.Drawing.Size(37, 21)
        Me.cmbGPSPosMode.TabIndex = 55
        Me.cmbGPSPosMode.Text = StringTable.Strings2.GetString(7006)
        Me.ToolTip1.SetToolTip(Me.cmbGPSPosMode, StringTable.Strings2.GetString(11384))
        '
        'lblHeadingRate
        '
        Me.lblHeadingRate.AutoSize = True
        Me.lblHeadingRate.Location = New System.Drawing.Point(175, 17)
        Me.lblHeadingRate.Size = New System.Drawing.Size(0, 13)
        Me.lblHeadingRate.Visible = False
        '
        'udHeadingRate
        '
        Me.udHeadingRate.DecimalPlaces = 2
        Me.udHeadingRate.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udHeadingRate.Location = New System.Drawing.Point(254, 14)
        Me.udHeadingRate.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udHeadingRate.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.udHeadingRate.Name = StringTable.Strings2.GetString(74992)
        Me.udHeadingRate.Size = New System.Drawing.Size(60, 20)
        Me.udHeadingRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udHeadingRate.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.lblHeadingVar)
        Me.GroupBox10.Controls.Add(Me.udHeaveAccuracy)
        Me.GroupBox10.Controls.Add(Me.lblPitchVar)
        Me.GroupBox10.Controls.Add(Me.udPitchAccuracy)
        Me.GroupBox10.Controls.Add(Me.lblRollVar)
        Me.GroupBox10.Controls.Add(Me.udRollAccuracy)
        Me.GroupBox10.Controls.Add(Me.lblHeave)
        Me.GroupBox10.Controls.Add(Me.udHeave)
        Me.GroupBox10.Controls.Add(Me.lblPitch)
        Me.GroupBox10.Controls.Add(Me.udPitch)
        Me.GroupBox10.Controls.Add(Me.lblRoll)
        Me.GroupBox10.Controls.Add(Me.udRoll)
        Me.GroupBox10.Location = New System.Drawing.Point(11, 81)
        Me.GroupBox10.Name = StringTable.Strings2.GetString(11420)
        Me.GroupBox10.Size = New System.Drawing.Size(362, 154)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = StringTable.Strings2.GetString(11444)
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.Label4)
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.chkSimHeave)
        Me.GroupBox11.Controls.Add(Me.chkSimPitch)
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Controls.Add(Me.chkSimRoll)
        Me.GroupBox11.Controls.Add(Me.udSimHeaveMeters)
        Me.GroupBox11.Controls.Add(Me.udSimHeave)
        Me.GroupBox11.Controls.Add(Me.udSimPitchTime)
        Me.GroupBox11.Controls.Add(Me.udSimPitch)
        Me.GroupBox11.Controls.Add(Me.udSimRollTime)
        Me.GroupBox11.Controls.Add(Me.udSimRoll)
        Me.GroupBox11.Location = New System.Drawing.Point(161, 1)
        Me.GroupBox11.Name = StringTable.Strings2.GetString(11494)
        Me.GroupBox11.Size = New System.Drawing.Size(194, 147)
        Me.GroupBox11.TabIndex = 33
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = StringTable.Strings2.GetString(11518)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 104)
        Me.Label7.Name = StringTable.Strings2.GetString(11556)
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = StringTable.Strings2.GetString(11572)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 63)
        Me.Label6.Name = StringTable.Strings2.GetString(9116)
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = StringTable.Strings2.GetString(11572)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(57, 104)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = StringTable.Strings2.GetString(11600)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(129, 104)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = StringTable.Strings2.GetString(11640)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(129, 63)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = StringTable.Strings2.GetString(11640)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(57, 63)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = StringTable.Strings2.GetString(11652)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(129, 23)
        Me.Label13.Name = StringTable.Strings2.GetString(11674)
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = StringTable.Strings2.GetString(11640)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(57, 23)
        Me.Label10.Name = StringTable.Strings2.GetString(11692)
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = StringTable.Strings2.GetString(11652)
        '
        'chkSimHeave
        '
        Me.chkSimHeave.AutoSize = True
        Me.chkSimHeave.Location = New System.Drawing.Point(30, 123)
        Me.chkSimHeave.Name = StringTable.Strings2.GetString(11710)
        Me.chkSimHeave.Size = New System.Drawing.Size(15, 14)
        Me.chkSimHeave.TabIndex = 63
        Me.chkSimHeave.UseVisualStyleBackColor = True
        '
        'chkSimPitch
        '
        Me.chkSimPitch.AutoSize = True
        Me.chkSimPitch.Location = New System.Drawing.Point(30, 82)
        Me.chkSimPitch.Name = StringTable.Strings2.GetString(11736)
        Me.chkSimPitch.Size = New System.Drawing.Size(15, 14)
        Me.chkSimPitch.TabIndex = 62
        Me.chkSimPitch.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 23)
        Me.Label8.Name = StringTable.Strings2.GetString(11762)
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = StringTable.Strings2.GetString(11572)
        '
        'chkSimRoll
        '
        Me.chkSimRoll.AutoSize = True
        Me.chkSimRoll.Location = New System.Drawing.Point(30, 41)
        Me.chkSimRoll.Name = StringTable.Strings2.GetString(11778)
        Me.chkSimRoll.Size = New System.Drawing.Size(15, 14)
        Me.chkSimRoll.TabIndex = 60
        Me.chkSimRoll.UseVisualStyleBackColor = True
        '
        'udSimHeaveMeters
        '
        Me.udSimHeaveMeters.DecimalPlaces = 2
        Me.udSimHeaveMeters.Enabled = False
        Me.udSimHeaveMeters.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSimHeaveMeters.Location = New System.Drawing.Point(119, 120)
        Me.udSimHeaveMeters.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.udSimHeaveMeters.Name = StringTable.Strings2.GetString(11802)
        Me.udSimHeaveMeters.Size = New System.Drawing.Size(60, 20)
        Me.udSimHeaveMeters.TabIndex = 59
        Me.udSimHeaveMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimHeaveMeters, StringTable.Strings2.GetString(11838))
        '
        'udSimHeave
        '
        Me.udSimHeave.DecimalPlaces = 2
        Me.udSimHeave.Enabled = False
        Me.udSimHeave.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udSimHeave.Location = New System.Drawing.Point(53, 120)
        Me.udSimHeave.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udSimHeave.Name = StringTable.Strings2.GetString(11894)
        Me.udSimHeave.Size = New System.Drawing.Size(60, 20)
        Me.udSimHeave.TabIndex = 58
        Me.udSimHeave.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimHeave, StringTable.Strings2.GetString(11918))
        '
        'udSimPitchTime
        '
        Me.udSimPitchTime.DecimalPlaces = 2
        Me.udSimPitchTime.Enabled = False
        Me.udSimPitchTime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSimPitchTime.Location = New System.Drawing.Point(119, 79)
        Me.udSimPitchTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.udSimPitchTime.Name = StringTable.Strings2.GetString(11960)
        Me.udSimPitchTime.Size = New System.Drawing.Size(60, 20)
        Me.udSimPitchTime.TabIndex = 57
        Me.udSimPitchTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimPitchTime, StringTable.Strings2.GetString(11992))
        '
        'udSimPitch
        '
        Me.udSimPitch.DecimalPlaces = 2
        Me.udSimPitch.Enabled = False
        Me.udSimPitch.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udSimPitch.Location = New System.Drawing.Point(53, 79)
        Me.udSimPitch.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udSimPitch.Name = StringTable.Strings2.GetString(12084)
        Me.udSimPitch.Size = New System.Drawing.Size(60, 20)
        Me.udSimPitch.TabIndex = 56
        Me.udSimPitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimPitch, StringTable.Strings2.GetString(12108))
        '
        'udSimRollTime
        '
        Me.udSimRollTime.DecimalPlaces = 2
        Me.udSimRollTime.Enabled = False
        Me.udSimRollTime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSimRollTime.Location = New System.Drawing.Point(119, 38)
        Me.udSimRollTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.udSimRollTime.Name = StringTable.Strings2.GetString(12152)
        Me.udSimRollTime.Size = New System.Drawing.Size(60, 20)
        Me.udSimRollTime.TabIndex = 55
        Me.udSimRollTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimRollTime, StringTable.Strings2.GetString(12182))
        '
        'udSimRoll
        '
        Me.udSimRoll.DecimalPlaces = 2
        Me.udSimRoll.Enabled = False
        Me.udSimRoll.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udSimRoll.Location = New System.Drawing.Point(53, 38)
        Me.udSimRoll.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udSimRoll.Name = StringTable.Strings2.GetString(12266)
        Me.udSimRoll.Size = New System.Drawing.Size(60, 20)
        Me.udSimRoll.TabIndex = 54
        Me.udSimRoll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udSimRoll, StringTable.Strings2.GetString(12288))
        '
        'lblHeadingVar
        '
        Me.lblHeadingVar.AutoSize = True
        Me.lblHeadingVar.Location = New System.Drawing.Point(79, 104)
        Me.lblHeadingVar.Name = StringTable.Strings2.GetString(12342)
        Me.lblHeadingVar.Size = New System.Drawing.Size(52, 13)
        Me.lblHeadingVar.TabIndex = 32
        Me.lblHeadingVar.Text = StringTable.Strings2.GetString(12372)
        '
        'udHeaveAccuracy
        '
        Me.udHeaveAccuracy.DecimalPlaces = 3
        Me.udHeaveAccuracy.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.udHeaveAccuracy.Location = New System.Drawing.Point(82, 120)
        Me.udHeaveAccuracy.Maximum = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.udHeaveAccuracy.Name = StringTable.Strings2.GetString(12392)
        Me.udHeaveAccuracy.Size = New System.Drawing.Size(65, 20)
        Me.udHeaveAccuracy.TabIndex = 31
        Me.udHeaveAccuracy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchVar
        '
        Me.lblPitchVar.AutoSize = True
        Me.lblPitchVar.Location = New System.Drawing.Point(79, 63)
        Me.lblPitchVar.Name = StringTable.Strings2.GetString(12426)
        Me.lblPitchVar.Size = New System.Drawing.Size(52, 13)
        Me.lblPitchVar.TabIndex = 30
        Me.lblPitchVar.Text = StringTable.Strings2.GetString(12372)
        '
        'udPitchAccuracy
        '
        Me.udPitchAccuracy.DecimalPlaces = 3
        Me.udPitchAccuracy.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.udPitchAccuracy.Location = New System.Drawing.Point(82, 79)
        Me.udPitchAccuracy.Maximum = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.udPitchAccuracy.Name = StringTable.Strings2.GetString(12452)
        Me.udPitchAccuracy.Size = New System.Drawing.Size(65, 20)
        Me.udPitchAccuracy.TabIndex = 29
        Me.udPitchAccuracy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRollVar
        '
        Me.lblRollVar.AutoSize = True
        Me.lblRollVar.Location = New System.Drawing.Point(79, 22)
        Me.lblRollVar.Name = StringTable.Strings2.GetString(12486)
        Me.lblRollVar.Size = New System.Drawing.Size(52, 13)
        Me.lblRollVar.TabIndex = 28
        Me.lblRollVar.Text = StringTable.Strings2.GetString(12372)
        '
        'udRollAccuracy
        '
        Me.udRollAccuracy.DecimalPlaces = 3
        Me.udRollAccuracy.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.udRollAccuracy.Location = New System.Drawing.Point(82, 38)
        Me.udRollAccuracy.Maximum = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.udRollAccuracy.Name = StringTable.Strings2.GetString(12510)
        Me.udRollAccuracy.Size = New System.Drawing.Size(65, 20)
        Me.udRollAccuracy.TabIndex = 27
        Me.udRollAccuracy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHeave
        '
        Me.lblHeave.AutoSize = True
        Me.lblHeave.Location = New System.Drawing.Point(11, 104)
        Me.lblHeave.Name = StringTable.Strings2.GetString(12542)
        Me.lblHeave.Size = New System.Drawing.Size(39, 13)
        Me.lblHeave.TabIndex = 24
        Me.lblHeave.Text = StringTable.Strings2.GetString(12562)
        '
        'udHeave
        '
        Me.udHeave.DecimalPlaces = 2
        Me.udHeave.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udHeave.Location = New System.Drawing.Point(14, 120)
        Me.udHeave.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udHeave.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.udHeave.Name = StringTable.Strings2.GetString(12576)
        Me.udHeave.Size = New System.Drawing.Size(60, 20)
        Me.udHeave.TabIndex = 23
        Me.udHeave.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udHeave, StringTable.Strings2.GetString(12594))
        '
        'lblPitch
        '
        Me.lblPitch.AutoSize = True
        Me.lblPitch.Location = New System.Drawing.Point(13, 63)
        Me.lblPitch.Name = StringTable.Strings2.GetString(12652)
        Me.lblPitch.Size = New System.Drawing.Size(31, 13)
        Me.lblPitch.TabIndex = 22
        Me.lblPitch.Text = StringTable.Strings2.GetString(12672)
        '
        'udPitch
        '
        Me.udPitch.DecimalPlaces = 2
        Me.udPitch.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udPitch.Location = New System.Drawing.Point(14, 79)
        Me.udPitch.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udPitch.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.udPitch.Name = StringTable.Strings2.GetString(12686)
        Me.udPitch.Size = New System.Drawing.Size(60, 20)
        Me.udPitch.TabIndex = 21
        Me.udPitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udPitch, StringTable.Strings2.GetString(12704))
        '
        'lblRoll
        '
        Me.lblRoll.AutoSize = True
        Me.lblRoll.Location = New System.Drawing.Point(13, 22)
        Me.lblRoll.Name = StringTable.Strings2.GetString(12748)
        Me.lblRoll.Size = New System.Drawing.Size(25, 13)
        Me.lblRoll.TabIndex = 20
        Me.lblRoll.Text = StringTable.Strings2.GetString(12766)
        '
        'udRoll
        '
        Me.udRoll.DecimalPlaces = 2
        Me.udRoll.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udRoll.Location = New System.Drawing.Point(14, 38)
        Me.udRoll.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udRoll.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.udRoll.Name = StringTable.Strings2.GetString(12778)
        Me.udRoll.Size = New System.Drawing.Size(60, 20)
        Me.udRoll.TabIndex = 19
        Me.udRoll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udRoll, StringTable.Strings2.GetString(12794))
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
        'BaseAttitude
        '
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tbTag)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.GroupBox1)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Name = StringTable.Strings2.GetString(12836)
        Me.Size = New System.Drawing.Size(593, 400)
        Me.TabText = StringTable.Strings2.GetString(12864)
        Me.Text = StringTable.Strings2.GetString(12898)
        Me.ToolTipText = StringTable.Strings2.GetString(12918)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpUpdateRate.ResumeLayout(False)
        Me.grpUpdateRate.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.grpHeading.ResumeLayout(False)
        Me.grpHeading.PerformLayout()
        Me.grpManufacturer.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.udSimHeaveMeters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSimHeave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSimPitchTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSimPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSimRollTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSimRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udHeaveAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udPitchAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRollAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udHeave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udHeadingRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
