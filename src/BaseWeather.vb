Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpLinkToHeading = New System.Windows.Forms.GroupBox()
        Me.cmbAvailableHeading = New System.Windows.Forms.ComboBox()
        Me.chkDynamic = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCelsius = New System.Windows.Forms.Label()
        Me.udWaterTemperature = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblWindAngleShift = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.udRandomWindShift = New System.Windows.Forms.NumericUpDown()
        Me.udWindAngle = New System.Windows.Forms.NumericUpDown()
        Me.optWindAngleTrue = New System.Windows.Forms.RadioButton()
        Me.optWindAngleRelative = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblWindSpeedVar = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown()
        Me.optKM = New System.Windows.Forms.RadioButton()
        Me.optMeters = New System.Windows.Forms.RadioButton()
        Me.optKnots = New System.Windows.Forms.RadioButton()
        Me.udWindSpeed = New System.Windows.Forms.NumericUpDown()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.tbDesc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkMTW = New System.Windows.Forms.CheckBox()
        Me.chkVWT = New System.Windows.Forms.CheckBox()
        Me.chkVWR = New System.Windows.Forms.CheckBox()
        Me.chkMWV = New System.Windows.Forms.CheckBox()
        Me.chkMWD = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.strP2 = New System.Windows.Forms.TextBox()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optWI = New System.Windows.Forms.RadioButton()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.timerWeather = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout
        Me.grpLinkToHeading.SuspendLayout
        Me.GroupBox5.SuspendLayout
        CType(Me.udWaterTemperature,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox4.SuspendLayout
        CType(Me.udRandomWindShift,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.udWindAngle,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox3.SuspendLayout
        CType(Me.udRandomVar,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.udWindSpeed,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.tbInterval,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox2.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.ContextMenuStrip1.SuspendLayout
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpLinkToHeading)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 22)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(385, 323)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
        '
        'grpLinkToHeading
        '
        Me.grpLinkToHeading.Controls.Add(Me.cmbAvailableHeading)
        Me.grpLinkToHeading.Controls.Add(Me.chkDynamic)
        Me.grpLinkToHeading.Location = New System.Drawing.Point(7, 273)
        Me.grpLinkToHeading.Name = StringTable.Strings2.GetString(41016)
        Me.grpLinkToHeading.Size = New System.Drawing.Size(372, 47)
        Me.grpLinkToHeading.TabIndex = 24
        Me.grpLinkToHeading.TabStop = false
        Me.grpLinkToHeading.Text = StringTable.Strings2.GetString(42424)
        Me.grpLinkToHeading.Visible = false
        '
        'cmbAvailableHeading
        '
        Me.cmbAvailableHeading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailableHeading.FormattingEnabled = true
        Me.cmbAvailableHeading.Location = New System.Drawing.Point(221, 17)
        Me.cmbAvailableHeading.Name = StringTable.Strings2.GetString(41092)
        Me.cmbAvailableHeading.Size = New System.Drawing.Size(119, 23)
        Me.cmbAvailableHeading.TabIndex = 18
        Me.ToolTip4.SetToolTip(Me.cmbAvailableHeading, StringTable.Strings2.GetString(41134))
        Me.cmbAvailableHeading.Visible = false
        '
        'chkDynamic
        '
        Me.chkDynamic.AutoSize = true
        Me.chkDynamic.Location = New System.Drawing.Point(160, 19)
        Me.chkDynamic.Name = StringTable.Strings2.GetString(10552)
        Me.chkDynamic.Size = New System.Drawing.Size(62, 19)
        Me.chkDynamic.TabIndex = 17
        Me.chkDynamic.Text = StringTable.Strings2.GetString(10576)
        Me.ToolTip4.SetToolTip(Me.chkDynamic, StringTable.Strings2.GetString(42500))
        Me.chkDynamic.UseVisualStyleBackColor = true
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.lblCelsius)
        Me.GroupBox5.Controls.Add(Me.udWaterTemperature)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 200)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
        Me.GroupBox5.Size = New System.Drawing.Size(372, 70)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = false
        Me.GroupBox5.Text = StringTable.Strings2.GetString(42654)
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(7, 22)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = StringTable.Strings2.GetString(42692)
        '
        'lblCelsius
        '
        Me.lblCelsius.AutoSize = true
        Me.lblCelsius.Location = New System.Drawing.Point(92, 40)
        Me.lblCelsius.Name = StringTable.Strings2.GetString(39878)
        Me.lblCelsius.Size = New System.Drawing.Size(97, 15)
        Me.lblCelsius.TabIndex = 6
        Me.lblCelsius.Text = StringTable.Strings2.GetString(42718)
        '
        'udWaterTemperature
        '
        Me.udWaterTemperature.DecimalPlaces = 1
        Me.udWaterTemperature.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udWaterTemperature.Location = New System.Drawing.Point(10, 38)
        Me.udWaterTemperature.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udWaterTemperature.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.udWaterTemperature.Name = StringTable.Strings2.GetString(42752)
        Me.udWaterTemperature.Size = New System.Drawing.Size(67, 21)
        Me.udWaterTemperature.TabIndex = 4
        Me.udWaterTemperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udWaterTemperature.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblWindAngleShift)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.udRandomWindShift)
        Me.GroupBox4.Controls.Add(Me.udWindAngle)
        Me.GroupBox4.Controls.Add(Me.optWindAngleTrue)
        Me.GroupBox4.Controls.Add(Me.optWindAngleRelative)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 135)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(372, 63)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = StringTable.Strings2.GetString(42792)
        '
        'lblWindAngleShift
        '
        Me.lblWindAngleShift.AutoSize = true
        Me.lblWindAngleShift.Location = New System.Drawing.Point(7, 67)
        Me.lblWindAngleShift.Name = StringTable.Strings2.GetString(42816)
        Me.lblWindAngleShift.Size = New System.Drawing.Size(0, 15)
        Me.lblWindAngleShift.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(207, 16)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(113, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = StringTable.Strings2.GetString(42854)
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(7, 16)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(38, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = StringTable.Strings2.GetString(42892)
        '
        'udRandomWindShift
        '
        Me.udRandomWindShift.Location = New System.Drawing.Point(249, 32)
        Me.udRandomWindShift.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udRandomWindShift.Name = StringTable.Strings2.GetString(42906)
        Me.udRandomWindShift.Size = New System.Drawing.Size(67, 21)
        Me.udRandomWindShift.TabIndex = 3
        Me.udRandomWindShift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udWindAngle
        '
        Me.udWindAngle.DecimalPlaces = 1
        Me.udWindAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udWindAngle.Location = New System.Drawing.Point(10, 32)
        Me.udWindAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udWindAngle.Name = StringTable.Strings2.GetString(42944)
        Me.udWindAngle.Size = New System.Drawing.Size(67, 21)
        Me.udWindAngle.TabIndex = 1
        Me.udWindAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'optWindAngleTrue
        '
        Me.optWindAngleTrue.AutoSize = true
        Me.optWindAngleTrue.Checked = true
        Me.optWindAngleTrue.Location = New System.Drawing.Point(95, 16)
        Me.optWindAngleTrue.Name = StringTable.Strings2.GetString(42970)
        Me.optWindAngleTrue.Size = New System.Drawing.Size(86, 19)
        Me.optWindAngleTrue.TabIndex = 1
        Me.optWindAngleTrue.TabStop = true
        Me.optWindAngleTrue.Text = StringTable.Strings2.GetString(43006)
        Me.optWindAngleTrue.UseVisualStyleBackColor = true
        '
        'optWindAngleRelative
        '
        Me.optWindAngleRelative.AutoSize = true
        Me.optWindAngleRelative.Location = New System.Drawing.Point(95, 39)
        Me.optWindAngleRelative.Name = StringTable.Strings2.GetString(43032)
        Me.optWindAngleRelative.Size = New System.Drawing.Size(69, 19)
        Me.optWindAngleRelative.TabIndex = 2
        Me.optWindAngleRelative.Text = StringTable.Strings2.GetString(43076)
        Me.optWindAngleRelative.UseVisualStyleBackColor = true
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblWindSpeedVar)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.udRandomVar)
        Me.GroupBox3.Controls.Add(Me.optKM)
        Me.GroupBox3.Controls.Add(Me.optMeters)
        Me.GroupBox3.Controls.Add(Me.optKnots)
        Me.GroupBox3.Controls.Add(Me.udWindSpeed)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 17)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(372, 115)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = StringTable.Strings2.GetString(43096)
        '
        'lblWindSpeedVar
        '
        Me.lblWindSpeedVar.AutoSize = true
        Me.lblWindSpeedVar.Location = New System.Drawing.Point(5, 92)
        Me.lblWindSpeedVar.Name = StringTable.Strings2.GetString(43120)
        Me.lblWindSpeedVar.Size = New System.Drawing.Size(0, 15)
        Me.lblWindSpeedVar.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(4, 16)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = StringTable.Strings2.GetString(43154)
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(6, 65)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(247, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = StringTable.Strings2.GetString(43168)
        '
        'udRandomVar
        '
        Me.udRandomVar.Location = New System.Drawing.Point(259, 63)
        Me.udRandomVar.Name = StringTable.Strings2.GetString(40056)
        Me.udRandomVar.Size = New System.Drawing.Size(49, 21)
        Me.udRandomVar.TabIndex = 4
        Me.udRandomVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'optKM
        '
        Me.optKM.AutoSize = true
        Me.optKM.Location = New System.Drawing.Point(251, 35)
        Me.optKM.Name = StringTable.Strings2.GetString(43256)
        Me.optKM.Size = New System.Drawing.Size(58, 19)
        Me.optKM.TabIndex = 3
        Me.optKM.Text = StringTable.Strings2.GetString(43270)
        Me.optKM.UseVisualStyleBackColor = true
        '
        'optMeters
        '
        Me.optMeters.AutoSize = true
        Me.optMeters.Location = New System.Drawing.Point(154, 35)
        Me.optMeters.Name = StringTable.Strings2.GetString(40124)
        Me.optMeters.Size = New System.Drawing.Size(85, 19)
        Me.optMeters.TabIndex = 2
        Me.optMeters.Text = StringTable.Strings2.GetString(43284)
        Me.optMeters.UseVisualStyleBackColor = true
        '
        'optKnots
        '
        Me.optKnots.AutoSize = true
        Me.optKnots.Checked = true
        Me.optKnots.Location = New System.Drawing.Point(85, 35)
        Me.optKnots.Name = StringTable.Strings2.GetString(43308)
        Me.optKnots.Size = New System.Drawing.Size(56, 19)
        Me.optKnots.TabIndex = 1
        Me.optKnots.TabStop = true
        Me.optKnots.Text = StringTable.Strings2.GetString(43328)
        Me.optKnots.UseVisualStyleBackColor = true
        '
        'udWindSpeed
        '
        Me.udWindSpeed.DecimalPlaces = 1
        Me.udWindSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udWindSpeed.Location = New System.Drawing.Point(7, 32)
        Me.udWindSpeed.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.udWindSpeed.Name = StringTable.Strings2.GetString(43342)
        Me.udWindSpeed.Size = New System.Drawing.Size(67, 21)
        Me.udWindSpeed.TabIndex = 0
        Me.udWindSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnStop
        '
        Me.btnStop.Enabled = false
        Me.btnStop.Location = New System.Drawing.Point(377, 362)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 18
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = true
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Location = New System.Drawing.Point(204, 366)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(310, 363)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(56, 21)
        Me.tbInterval.TabIndex = 13
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = true
        Me.Label100.Location = New System.Drawing.Point(55, 367)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 16
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = true
        Me.lblPortParameters.Location = New System.Drawing.Point(64, 388)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 15
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(469, 362)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 14
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = true
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = true
        Me.cmbSelectedPort.Location = New System.Drawing.Point(90, 362)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 12
        '
        'tbDesc
        '
        Me.tbDesc.Location = New System.Drawing.Point(156, 3)
        Me.tbDesc.Name = StringTable.Strings2.GetString(13996)
        Me.tbDesc.Size = New System.Drawing.Size(219, 21)
        Me.tbDesc.TabIndex = 36
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Location = New System.Drawing.Point(118, 6)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Location = New System.Drawing.Point(394, 6)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(142, 339)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = StringTable.Strings2.GetString(34696)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkMTW)
        Me.GroupBox7.Controls.Add(Me.chkVWT)
        Me.GroupBox7.Controls.Add(Me.chkVWR)
        Me.GroupBox7.Controls.Add(Me.chkMWV)
        Me.GroupBox7.Controls.Add(Me.chkMWD)
        Me.GroupBox7.Location = New System.Drawing.Point(15, 120)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(126, 165)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = false
        Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
        '
        'chkMTW
        '
        Me.chkMTW.AutoSize = true
        Me.chkMTW.Location = New System.Drawing.Point(21, 129)
        Me.chkMTW.Name = StringTable.Strings2.GetString(43368)
        Me.chkMTW.Size = New System.Drawing.Size(55, 19)
        Me.chkMTW.TabIndex = 5
        Me.chkMTW.Text = StringTable.Strings2.GetString(43384)
        Me.chkMTW.UseVisualStyleBackColor = true
        '
        'chkVWT
        '
        Me.chkVWT.AutoSize = true
        Me.chkVWT.Location = New System.Drawing.Point(21, 93)
        Me.chkVWT.Name = StringTable.Strings2.GetString(43394)
        Me.chkVWT.Size = New System.Drawing.Size(51, 19)
        Me.chkVWT.TabIndex = 4
        Me.chkVWT.Text = StringTable.Strings2.GetString(43410)
        Me.chkVWT.UseVisualStyleBackColor = true
        '
        'chkVWR
        '
        Me.chkVWR.AutoSize = true
        Me.chkVWR.Location = New System.Drawing.Point(21, 69)
        Me.chkVWR.Name = StringTable.Strings2.GetString(43420)
        Me.chkVWR.Size = New System.Drawing.Size(53, 19)
        Me.chkVWR.TabIndex = 3
        Me.chkVWR.Text = StringTable.Strings2.GetString(43436)
        Me.chkVWR.UseVisualStyleBackColor = true
        '
        'chkMWV
        '
        Me.chkMWV.AutoSize = true
        Me.chkMWV.Location = New System.Drawing.Point(21, 45)
        Me.chkMWV.Name = StringTable.Strings2.GetString(43446)
        Me.chkMWV.Size = New System.Drawing.Size(55, 19)
        Me.chkMWV.TabIndex = 2
        Me.chkMWV.Text = StringTable.Strings2.GetString(43462)
        Me.chkMWV.UseVisualStyleBackColor = true
        '
        'chkMWD
        '
        Me.chkMWD.AutoSize = true
        Me.chkMWD.Checked = true
        Me.chkMWD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMWD.Location = New System.Drawing.Point(21, 21)
        Me.chkMWD.Name = StringTable.Strings2.GetString(43472)
        Me.chkMWD.Size = New System.Drawing.Size(57, 19)
        Me.chkMWD.TabIndex = 1
        Me.chkMWD.Text = StringTable.Strings2.GetString(43488)
        Me.chkMWD.UseVisualStyleBackColor = true
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.strP2)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optWI)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 19)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(126, 95)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = false
        Me.GroupBox6.Text = StringTable.Strings2.GetString(14874)
        '
        'strP2
        '
        Me.strP2.Enabled = false
        Me.strP2.Location = New System.Drawing.Point(63, 65)
        Me.strP2.Name = StringTable.Strings2.GetString(10238)
        Me.strP2.Size = New System.Drawing.Size(57, 21)
        Me.strP2.TabIndex = 5
        '
        'optP
        '
        Me.optP.AutoSize = true
        Me.optP.Location = New System.Drawing.Point(21, 65)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(36, 19)
        Me.optP.TabIndex = 4
        Me.optP.Text = StringTable.Strings2.GetString(10262)
        Me.ToolTip4.SetToolTip(Me.optP, StringTable.Strings2.GetString(34736))
        Me.optP.UseVisualStyleBackColor = true
        '
        'optII
        '
        Me.optII.AutoSize = true
        Me.optII.Location = New System.Drawing.Point(21, 19)
        Me.optII.Name = StringTable.Strings2.GetString(34784)
        Me.optII.Size = New System.Drawing.Size(38, 19)
        Me.optII.TabIndex = 3
        Me.optII.Text = StringTable.Strings2.GetString(34798)
        Me.optII.UseVisualStyleBackColor = true
        '
        'optWI
        '
        Me.optWI.AutoSize = true
        Me.optWI.Checked = true
        Me.optWI.Location = New System.Drawing.Point(21, 42)
        Me.optWI.Name = StringTable.Strings2.GetString(43498)
        Me.optWI.Size = New System.Drawing.Size(46, 19)
        Me.optWI.TabIndex = 2
        Me.optWI.TabStop = true
        Me.optWI.Text = StringTable.Strings2.GetString(43512)
        Me.optWI.UseVisualStyleBackColor = true
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = true
        Me.chkChecksum.Checked = true
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(25, 303)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = true
        '
        'ToolTip4
        '
        Me.ToolTip4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip4.UseAnimation = false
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
        'BaseWeather
        '
        Me.AutoScroll = true
        Me.ContextMenuStrip = Me.ContextMenuStrip1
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
        Me.Controls.Add(Me.GroupBox2)
        DockingRules1.AllowDockBottom = false
        DockingRules1.AllowDockLeft = false
        DockingRules1.AllowDockRight = false
        DockingRules1.AllowDockTop = false
        DockingRules1.AllowFloat = true
        DockingRules1.AllowTab = true
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Name = StringTable.Strings2.GetString(43522)
        Me.Size = New System.Drawing.Size(625, 422)
        Me.Text = StringTable.Strings2.GetString(43548)
        Me.Tag = StringTable.Strings2.GetString(43548)
        Me.GroupBox1.ResumeLayout(false)
        Me.grpLinkToHeading.ResumeLayout(false)
        Me.grpLinkToHeading.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        CType(Me.udWaterTemperature,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        CType(Me.udRandomWindShift,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.udWindAngle,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.udRandomVar,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.udWindSpeed,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tbInterval,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
