Partial Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIS_ClassB_Vessel))
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpVessel = New System.Windows.Forms.GroupBox()
        Me.grpDynamic = New System.Windows.Forms.GroupBox()
        Me.cmbMode = New System.Windows.Forms.ComboBox()
        Me.chkAuto = New System.Windows.Forms.CheckBox()
        Me.chkMessage1 = New System.Windows.Forms.CheckBox()
        Me.chkMessage2 = New System.Windows.Forms.CheckBox()
        Me.chkMessage3 = New System.Windows.Forms.CheckBox()
        Me.chkMessage4 = New System.Windows.Forms.CheckBox()
        Me.nudInterval1 = New System.Windows.Forms.NumericUpDown()
        Me.nudInterval2 = New System.Windows.Forms.NumericUpDown()
        Me.nudInterval3 = New System.Windows.Forms.NumericUpDown()
        Me.mtbLatitude = New System.Windows.Forms.MaskedTextBox()
        Me.mtbLongitude = New System.Windows.Forms.MaskedTextBox()
        Me.nudInterval4 = New System.Windows.Forms.NumericUpDown()
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.txtSpeed = New System.Windows.Forms.TextBox()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.txtCourse = New System.Windows.Forms.TextBox()
        Me.txtHeading = New System.Windows.Forms.TextBox()
        Me.lblCourse = New System.Windows.Forms.Label()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.grpStatic = New System.Windows.Forms.GroupBox()
        Me.grpStaticData = New System.Windows.Forms.GroupBox()
        Me.lblMmsi = New System.Windows.Forms.Label()
        Me.txtMmsi = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblCallSign = New System.Windows.Forms.Label()
        Me.txtCallSign = New System.Windows.Forms.TextBox()
        Me.chkFlag1 = New System.Windows.Forms.CheckBox()
        Me.chkFlag2 = New System.Windows.Forms.CheckBox()
        Me.chkFlag3 = New System.Windows.Forms.CheckBox()
        Me.chkFlag4 = New System.Windows.Forms.CheckBox()
        Me.chkFlag5 = New System.Windows.Forms.CheckBox()
        Me.chkFlag6 = New System.Windows.Forms.CheckBox()
        Me.chkFlag7 = New System.Windows.Forms.CheckBox()
        Me.chkFlag8 = New System.Windows.Forms.CheckBox()
        Me.cmbFixType = New System.Windows.Forms.ComboBox()
        Me.lblShipType = New System.Windows.Forms.Label()
        Me.chkOption = New System.Windows.Forms.CheckBox()
        Me.pnlShipDiagram = New System.Windows.Forms.Panel()
        Me.cmbDeviceType = New System.Windows.Forms.ComboBox()
        Me.lblFixType = New System.Windows.Forms.Label()
        Me.lblDeviceType = New System.Windows.Forms.Label()
        Me.lblUnitType = New System.Windows.Forms.Label()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblVendorId = New System.Windows.Forms.Label()
        Me.txtText = New System.Windows.Forms.TextBox()
        Me.txtVendorId = New System.Windows.Forms.TextBox()
        Me.txtDimensionA = New System.Windows.Forms.TextBox()
        Me.txtDimensionB = New System.Windows.Forms.TextBox()
        Me.lblDimensionA = New System.Windows.Forms.Label()
        Me.lblDimensionB = New System.Windows.Forms.Label()
        Me.cmbShipType = New System.Windows.Forms.ComboBox()
        Me.cmbUnitType = New System.Windows.Forms.ComboBox()
        Me.lblDimensionC = New System.Windows.Forms.Label()
        Me.txtDimensionC = New System.Windows.Forms.TextBox()
        Me.lblDimensionD = New System.Windows.Forms.Label()
        Me.txtDimensionD = New System.Windows.Forms.TextBox()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSentence = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.cmsDocument = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.txtSentence = New System.Windows.Forms.TextBox()
        Me.grpVessel.SuspendLayout()
        Me.grpDynamic.SuspendLayout()
        CType(Me.nudInterval4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStatic.SuspendLayout()
        Me.grpStaticData.SuspendLayout()
        Me.cmsDocument.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpVessel
        '
        Me.grpVessel.Controls.Add(Me.lblSentence)
        Me.grpVessel.Controls.Add(Me.txtSentence)
        Me.grpVessel.Controls.Add(Me.grpDynamic)
        Me.grpVessel.Controls.Add(Me.grpStatic)
        Me.grpVessel.Location = New System.Drawing.Point(3, 3)
        Me.grpVessel.Name = StringTable.Strings2.GetString(56914)
        Me.grpVessel.Size = New System.Drawing.Size(624, 359)
        Me.grpVessel.TabIndex = 18
        Me.grpVessel.TabStop = False
        Me.grpVessel.Text = StringTable.Strings2.GetString(8406)
        '
        'grpDynamic
        '
        Me.grpDynamic.Controls.Add(Me.cmbMode)
        Me.grpDynamic.Controls.Add(Me.chkAuto)
        Me.grpDynamic.Controls.Add(Me.chkMessage1)
        Me.grpDynamic.Controls.Add(Me.chkMessage4)
        Me.grpDynamic.Controls.Add(Me.chkMessage3)
        Me.grpDynamic.Controls.Add(Me.chkMessage2)
        Me.grpDynamic.Controls.Add(Me.nudInterval4)
        Me.grpDynamic.Controls.Add(Me.nudInterval1)
        Me.grpDynamic.Controls.Add(Me.nudInterval2)
        Me.grpDynamic.Controls.Add(Me.mtbLongitude)
        Me.grpDynamic.Controls.Add(Me.mtbLatitude)
        Me.grpDynamic.Controls.Add(Me.nudInterval3)
        Me.grpDynamic.Controls.Add(Me.lblHeading)
        Me.grpDynamic.Controls.Add(Me.txtHeading)
        Me.grpDynamic.Controls.Add(Me.lblCourse)
        Me.grpDynamic.Controls.Add(Me.lblSpeed)
        Me.grpDynamic.Controls.Add(Me.txtCourse)
        Me.grpDynamic.Controls.Add(Me.txtSpeed)
        Me.grpDynamic.Controls.Add(Me.lblLongitude)
        Me.grpDynamic.Controls.Add(Me.lblLatitude)
        Me.grpDynamic.Location = New System.Drawing.Point(6, 246)
        Me.grpDynamic.Name = StringTable.Strings2.GetString(8446)
        Me.grpDynamic.Size = New System.Drawing.Size(612, 105)
        Me.grpDynamic.TabIndex = 20
        Me.grpDynamic.TabStop = False
        Me.grpDynamic.Text = StringTable.Strings2.GetString(8484)
        '
        'cmbMode
        '
        Me.cmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Location = New System.Drawing.Point(276, 67)
        Me.cmbMode.Name = StringTable.Strings2.GetString(348)
        Me.cmbMode.Size = New System.Drawing.Size(94, 23)
        Me.cmbMode.TabIndex = 57
        Me.cmbMode.Visible = False
        '
        'chkAuto
        '
        Me.chkAuto.AutoSize = True
        Me.chkAuto.Location = New System.Drawing.Point(187, 71)
        Me.chkAuto.Name = StringTable.Strings2.GetString(364)
        Me.chkAuto.Size = New System.Drawing.Size(90, 19)
        Me.chkAuto.TabIndex = 56
        Me.chkAuto.Text = StringTable.Strings2.GetString(388)
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'chkMessage1
        '
        Me.chkMessage1.AutoSize = True
        Me.chkMessage1.Location = New System.Drawing.Point(437, 15)
        Me.chkMessage1.Name = StringTable.Strings2.GetString(8518)
        Me.chkMessage1.Size = New System.Drawing.Size(95, 19)
        Me.chkMessage1.TabIndex = 55
        Me.chkMessage1.Text = StringTable.Strings2.GetString(8546)
        Me.chkMessage1.UseVisualStyleBackColor = True
        '
        'chkMessage4
        '
        Me.chkMessage4.AutoSize = True
        Me.chkMessage4.Location = New System.Drawing.Point(437, 78)
        Me.chkMessage4.Name = StringTable.Strings2.GetString(8574)
        Me.chkMessage4.Size = New System.Drawing.Size(95, 19)
        Me.chkMessage4.TabIndex = 54
        Me.chkMessage4.Text = StringTable.Strings2.GetString(8602)
        Me.chkMessage4.UseVisualStyleBackColor = True
        '
        'chkMessage3
        '
        Me.chkMessage3.AutoSize = True
        Me.chkMessage3.Location = New System.Drawing.Point(437, 57)
        Me.chkMessage3.Name = StringTable.Strings2.GetString(8630)
        Me.chkMessage3.Size = New System.Drawing.Size(95, 19)
        Me.chkMessage3.TabIndex = 53
        Me.chkMessage3.Text = StringTable.Strings2.GetString(8658)
        Me.chkMessage3.UseVisualStyleBackColor = True
        '
        'chkMessage2
        '
        Me.chkMessage2.AutoSize = True
        Me.chkMessage2.Checked = True
        Me.chkMessage2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMessage2.Location = New System.Drawing.Point(437, 36)
        Me.chkMessage2.Name = StringTable.Strings2.GetString(8686)
        Me.chkMessage2.Size = New System.Drawing.Size(95, 19)
        Me.chkMessage2.TabIndex = 52
        Me.chkMessage2.Text = StringTable.Strings2.GetString(8714)
        Me.chkMessage2.UseVisualStyleBackColor = True
        '
        'nudInterval4
        '
        Me.nudInterval4.DecimalPlaces = 2
        Me.nudInterval4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudInterval4.Location = New System.Drawing.Point(538, 77)
        Me.nudInterval4.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.nudInterval4.Name = StringTable.Strings2.GetString(8742)
        Me.nudInterval4.Size = New System.Drawing.Size(60, 21)
        Me.nudInterval4.TabIndex = 51
        Me.nudInterval4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval4.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudInterval1
        '
        Me.nudInterval1.DecimalPlaces = 2
        Me.nudInterval1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudInterval1.Location = New System.Drawing.Point(538, 14)
        Me.nudInterval1.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.nudInterval1.Name = StringTable.Strings2.GetString(8784)
        Me.nudInterval1.Size = New System.Drawing.Size(60, 21)
        Me.nudInterval1.TabIndex = 49
        Me.nudInterval1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudInterval2
        '
        Me.nudInterval2.DecimalPlaces = 2
        Me.nudInterval2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudInterval2.Location = New System.Drawing.Point(538, 35)
        Me.nudInterval2.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.nudInterval2.Name = StringTable.Strings2.GetString(8826)
        Me.nudInterval2.Size = New System.Drawing.Size(60, 21)
        Me.nudInterval2.TabIndex = 47
        Me.nudInterval2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'mtbLongitude
        '
        Me.mtbLongitude.Culture = New System.Globalization.CultureInfo("")
        Me.mtbLongitude.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mtbLongitude.Location = New System.Drawing.Point(7, 68)
        Me.mtbLongitude.Name = StringTable.Strings2.GetString(1638)
        Me.mtbLongitude.Size = New System.Drawing.Size(110, 21)
        Me.mtbLongitude.TabIndex = 32
        Me.mtbLongitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbLatitude
        '
        Me.mtbLatitude.Culture = New System.Globalization.CultureInfo("")
        Me.mtbLatitude.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mtbLatitude.Location = New System.Drawing.Point(7, 30)
        Me.mtbLatitude.Name = StringTable.Strings2.GetString(1674)
        Me.mtbLatitude.Size = New System.Drawing.Size(110, 21)
        Me.mtbLatitude.TabIndex = 31
        Me.mtbLatitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudInterval3
        '
        Me.nudInterval3.DecimalPlaces = 2
        Me.nudInterval3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudInterval3.Location = New System.Drawing.Point(538, 56)
        Me.nudInterval3.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.nudInterval3.Name = StringTable.Strings2.GetString(8868)
        Me.nudInterval3.Size = New System.Drawing.Size(60, 21)
        Me.nudInterval3.TabIndex = 20
        Me.nudInterval3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.Location = New System.Drawing.Point(120, 52)
        Me.lblHeading.Name = StringTable.Strings2.GetString(1710)
        Me.lblHeading.Size = New System.Drawing.Size(34, 15)
        Me.lblHeading.TabIndex = 42
        Me.lblHeading.Text = StringTable.Strings2.GetString(1726)
        '
        'txtHeading
        '
        Me.txtHeading.Location = New System.Drawing.Point(123, 68)
        Me.txtHeading.Name = StringTable.Strings2.GetString(1736)
        Me.txtHeading.Size = New System.Drawing.Size(59, 21)
        Me.txtHeading.TabIndex = 39
        Me.txtHeading.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCourse
        '
        Me.lblCourse.AutoSize = True
        Me.lblCourse.Location = New System.Drawing.Point(185, 14)
        Me.lblCourse.Name = StringTable.Strings2.GetString(1796)
        Me.lblCourse.Size = New System.Drawing.Size(33, 15)
        Me.lblCourse.TabIndex = 40
        Me.lblCourse.Text = StringTable.Strings2.GetString(1812)
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.Location = New System.Drawing.Point(120, 14)
        Me.lblSpeed.Name = StringTable.Strings2.GetString(1822)
        Me.lblSpeed.Size = New System.Drawing.Size(33, 15)
        Me.lblSpeed.TabIndex = 38
        Me.lblSpeed.Text = StringTable.Strings2.GetString(1838)
        '
        'txtCourse
        '
        Me.txtCourse.BackColor = System.Drawing.SystemColors.Window
        Me.txtCourse.Location = New System.Drawing.Point(188, 30)
        Me.txtCourse.Name = StringTable.Strings2.GetString(1848)
        Me.txtCourse.ReadOnly = True
        Me.txtCourse.Size = New System.Drawing.Size(59, 21)
        Me.txtCourse.TabIndex = 35
        Me.txtCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtCourse, StringTable.Strings2.GetString(1862))
        '
        'txtSpeed
        '
        Me.txtSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpeed.Location = New System.Drawing.Point(123, 30)
        Me.txtSpeed.Name = StringTable.Strings2.GetString(1900)
        Me.txtSpeed.ReadOnly = True
        Me.txtSpeed.Size = New System.Drawing.Size(59, 21)
        Me.txtSpeed.TabIndex = 34
        Me.txtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSpeed, StringTable.Strings2.GetString(1914))
        '
        'lblLongitude
        '
        Me.lblLongitude.AutoSize = True
        Me.lblLongitude.Location = New System.Drawing.Point(5, 52)
        Me.lblLongitude.Name = StringTable.Strings2.GetString(1954)
        Me.lblLongitude.Size = New System.Drawing.Size(62, 15)
        Me.lblLongitude.TabIndex = 36
        Me.lblLongitude.Text = StringTable.Strings2.GetString(1970)
        '
        'lblLatitude
        '
        Me.lblLatitude.AutoSize = True
        Me.lblLatitude.Location = New System.Drawing.Point(7, 14)
        Me.lblLatitude.Name = StringTable.Strings2.GetString(1992)
        Me.lblLatitude.Size = New System.Drawing.Size(51, 15)
        Me.lblLatitude.TabIndex = 33
        Me.lblLatitude.Text = StringTable.Strings2.GetString(2008)
        '
        'grpStatic
        '
        Me.grpStatic.Controls.Add(Me.grpStaticData)
        Me.grpStatic.Location = New System.Drawing.Point(6, 34)
        Me.grpStatic.Name = StringTable.Strings2.GetString(2028)
        Me.grpStatic.Size = New System.Drawing.Size(612, 208)
        Me.grpStatic.TabIndex = 19
        Me.grpStatic.TabStop = False
        Me.grpStatic.Text = StringTable.Strings2.GetString(8910)
        '
        'grpStaticData
        '
        Me.grpStaticData.Controls.Add(Me.lblVendorId)
        Me.grpStaticData.Controls.Add(Me.txtVendorId)
        Me.grpStaticData.Controls.Add(Me.lblCallSign)
        Me.grpStaticData.Controls.Add(Me.txtCallSign)
        Me.grpStaticData.Controls.Add(Me.lblText)
        Me.grpStaticData.Controls.Add(Me.txtText)
        Me.grpStaticData.Controls.Add(Me.chkFlag6)
        Me.grpStaticData.Controls.Add(Me.chkFlag7)
        Me.grpStaticData.Controls.Add(Me.chkFlag5)
        Me.grpStaticData.Controls.Add(Me.chkFlag4)
        Me.grpStaticData.Controls.Add(Me.chkFlag3)
        Me.grpStaticData.Controls.Add(Me.chkFlag2)
        Me.grpStaticData.Controls.Add(Me.chkFlag1)
        Me.grpStaticData.Controls.Add(Me.chkOption)
        Me.grpStaticData.Controls.Add(Me.cmbUnitType)
        Me.grpStaticData.Controls.Add(Me.lblUnitType)
        Me.grpStaticData.Controls.Add(Me.chkFlag8)
        Me.grpStaticData.Controls.Add(Me.pnlShipDiagram)
        Me.grpStaticData.Controls.Add(Me.cmbFixType)
        Me.grpStaticData.Controls.Add(Me.lblFixType)
        Me.grpStaticData.Controls.Add(Me.lblDimensionD)
        Me.grpStaticData.Controls.Add(Me.lblDimensionC)
        Me.grpStaticData.Controls.Add(Me.lblDimensionB)
        Me.grpStaticData.Controls.Add(Me.lblDimensionA)
        Me.grpStaticData.Controls.Add(Me.txtDimensionD)
        Me.grpStaticData.Controls.Add(Me.txtDimensionC)
        Me.grpStaticData.Controls.Add(Me.txtDimensionA)
        Me.grpStaticData.Controls.Add(Me.txtDimensionB)
        Me.grpStaticData.Controls.Add(Me.lblDeviceType)
        Me.grpStaticData.Controls.Add(Me.lblShipType)
        Me.grpStaticData.Controls.Add(Me.cmbDeviceType)
        Me.grpStaticData.Controls.Add(Me.cmbShipType)
        Me.grpStaticData.Controls.Add(Me.lblName)
        Me.grpStaticData.Controls.Add(Me.txtName)
        Me.grpStaticData.Controls.Add(Me.lblMmsi)
        Me.grpStaticData.Controls.Add(Me.txtMmsi)
        Me.grpStaticData.Location = New System.Drawing.Point(7, 20)
        Me.grpStaticData.Name = StringTable.Strings2.GetString(2610)
        Me.grpStaticData.Size = New System.Drawing.Size(599, 183)
        Me.grpStaticData.TabIndex = 0
        Me.grpStaticData.TabStop = False
        Me.grpStaticData.Text = StringTable.Strings2.GetString(2636)
        '
        'lblVendorId
        '
        Me.lblVendorId.AutoSize = True
        Me.lblVendorId.Location = New System.Drawing.Point(453, 136)
        Me.lblVendorId.Name = StringTable.Strings2.GetString(8964)
        Me.lblVendorId.Size = New System.Drawing.Size(87, 15)
        Me.lblVendorId.TabIndex = 39
        Me.lblVendorId.Text = StringTable.Strings2.GetString(8980)
        '
        'txtVendorId
        '
        Me.txtVendorId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVendorId.Location = New System.Drawing.Point(456, 154)
        Me.txtVendorId.MaxLength = 7
        Me.txtVendorId.Name = StringTable.Strings2.GetString(9014)
        Me.txtVendorId.Size = New System.Drawing.Size(80, 21)
        Me.txtVendorId.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.txtVendorId, StringTable.Strings2.GetString(9038))
        '
        'lblCallSign
        '
        Me.lblCallSign.AutoSize = True
        Me.lblCallSign.Location = New System.Drawing.Point(3, 56)
        Me.lblCallSign.Name = StringTable.Strings2.GetString(5644)
        Me.lblCallSign.Size = New System.Drawing.Size(56, 15)
        Me.lblCallSign.TabIndex = 37
        Me.lblCallSign.Text = StringTable.Strings2.GetString(5670)
        '
        'txtCallSign
        '
        Me.txtCallSign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCallSign.Location = New System.Drawing.Point(6, 73)
        Me.txtCallSign.MaxLength = 7
        Me.txtCallSign.Name = StringTable.Strings2.GetString(5692)
        Me.txtCallSign.Size = New System.Drawing.Size(81, 21)
        Me.txtCallSign.TabIndex = 36
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Location = New System.Drawing.Point(132, 138)
        Me.lblText.Name = StringTable.Strings2.GetString(9116)
        Me.lblText.Size = New System.Drawing.Size(149, 15)
        Me.lblText.TabIndex = 35
        Me.lblText.Text = StringTable.Strings2.GetString(9132)
        '
        'txtText
        '
        Me.txtText.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtText.Location = New System.Drawing.Point(135, 154)
        Me.txtText.MaxLength = 160
        Me.txtText.Name = StringTable.Strings2.GetString(9184)
        Me.txtText.Size = New System.Drawing.Size(288, 21)
        Me.txtText.TabIndex = 34
        '
        'chkFlag6
        '
        Me.chkFlag6.AutoSize = True
        Me.chkFlag6.Location = New System.Drawing.Point(456, 100)
        Me.chkFlag6.Name = StringTable.Strings2.GetString(9218)
        Me.chkFlag6.Size = New System.Drawing.Size(134, 19)
        Me.chkFlag6.TabIndex = 33
        Me.chkFlag6.Text = StringTable.Strings2.GetString(9260)
        Me.chkFlag6.UseVisualStyleBackColor = True
        '
        'chkFlag7
        '
        Me.chkFlag7.AutoSize = True
        Me.chkFlag7.Location = New System.Drawing.Point(456, 117)
        Me.chkFlag7.Name = StringTable.Strings2.GetString(9300)
        Me.chkFlag7.Size = New System.Drawing.Size(50, 19)
        Me.chkFlag7.TabIndex = 32
        Me.chkFlag7.Text = StringTable.Strings2.GetString(9316)
        Me.chkFlag7.UseVisualStyleBackColor = True
        '
        'chkFlag5
        '
        Me.chkFlag5.AutoSize = True
        Me.chkFlag5.Location = New System.Drawing.Point(456, 83)
        Me.chkFlag5.Name = StringTable.Strings2.GetString(9326)
        Me.chkFlag5.Size = New System.Drawing.Size(131, 19)
        Me.chkFlag5.TabIndex = 29
        Me.chkFlag5.Text = StringTable.Strings2.GetString(9354)
        Me.chkFlag5.UseVisualStyleBackColor = True
        '
        'chkFlag4
        '
        Me.chkFlag4.AutoSize = True
        Me.chkFlag4.Location = New System.Drawing.Point(456, 66)
        Me.chkFlag4.Name = StringTable.Strings2.GetString(9394)
        Me.chkFlag4.Size = New System.Drawing.Size(121, 19)
        Me.chkFlag4.TabIndex = 28
        Me.chkFlag4.Text = StringTable.Strings2.GetString(9420)
        Me.chkFlag4.UseVisualStyleBackColor = True
        '
        'chkFlag3
        '
        Me.chkFlag3.AutoSize = True
        Me.chkFlag3.Location = New System.Drawing.Point(456, 49)
        Me.chkFlag3.Name = StringTable.Strings2.GetString(9458)
        Me.chkFlag3.Size = New System.Drawing.Size(118, 19)
        Me.chkFlag3.TabIndex = 27
        Me.chkFlag3.Text = StringTable.Strings2.GetString(9482)
        Me.chkFlag3.UseVisualStyleBackColor = True
        '
        'chkFlag2
        '
        Me.chkFlag2.AutoSize = True
        Me.chkFlag2.Location = New System.Drawing.Point(456, 32)
        Me.chkFlag2.Name = StringTable.Strings2.GetString(9518)
        Me.chkFlag2.Size = New System.Drawing.Size(131, 19)
        Me.chkFlag2.TabIndex = 26
        Me.chkFlag2.Text = StringTable.Strings2.GetString(9550)
        Me.chkFlag2.UseVisualStyleBackColor = True
        '
        'chkFlag1
        '
        Me.chkFlag1.AutoSize = True
        Me.chkFlag1.Location = New System.Drawing.Point(456, 15)
        Me.chkFlag1.Name = StringTable.Strings2.GetString(9594)
        Me.chkFlag1.Size = New System.Drawing.Size(113, 19)
        Me.chkFlag1.TabIndex = 25
        Me.chkFlag1.Text = StringTable.Strings2.GetString(9620)
        Me.chkFlag1.UseVisualStyleBackColor = True
        '
        'chkOption
        '
        Me.chkOption.AutoSize = True
        Me.chkOption.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOption.Location = New System.Drawing.Point(201, 12)
        Me.chkOption.Name = StringTable.Strings2.GetString(2658)
        Me.chkOption.Size = New System.Drawing.Size(113, 19)
        Me.chkOption.TabIndex = 2
        Me.chkOption.Text = StringTable.Strings2.GetString(2682)
        Me.chkOption.UseVisualStyleBackColor = True
        '
        'cmbUnitType
        '
        Me.cmbUnitType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUnitType.FormattingEnabled = True
        Me.cmbUnitType.Items.AddRange(New Object() {StringTable.Strings2.GetString(3654), StringTable.Strings2.GetString(3690)})
        Me.cmbUnitType.Location = New System.Drawing.Point(6, 154)
        Me.cmbUnitType.Name = StringTable.Strings2.GetString(3726)
        Me.cmbUnitType.Size = New System.Drawing.Size(116, 23)
        Me.cmbUnitType.TabIndex = 12
        '
        'lblUnitType
        '
        Me.lblUnitType.AutoSize = True
        Me.lblUnitType.Location = New System.Drawing.Point(3, 139)
        Me.lblUnitType.Name = StringTable.Strings2.GetString(3174)
        Me.lblUnitType.Size = New System.Drawing.Size(102, 15)
        Me.lblUnitType.TabIndex = 15
        Me.lblUnitType.Text = StringTable.Strings2.GetString(3216)
        '
        'chkFlag8
        '
        Me.chkFlag8.AutoSize = True
        Me.chkFlag8.Location = New System.Drawing.Point(519, 117)
        Me.chkFlag8.Name = StringTable.Strings2.GetString(2714)
        Me.chkFlag8.Size = New System.Drawing.Size(56, 19)
        Me.chkFlag8.TabIndex = 24
        Me.chkFlag8.Text = StringTable.Strings2.GetString(2732)
        Me.chkFlag8.UseVisualStyleBackColor = True
        '
        'pnlShipDiagram
        '
        Me.pnlShipDiagram.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShipDiagram.Location = New System.Drawing.Point(383, 17)
        Me.pnlShipDiagram.Name = StringTable.Strings2.GetString(2806)
        Me.pnlShipDiagram.Size = New System.Drawing.Size(55, 80)
        Me.pnlShipDiagram.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.pnlShipDiagram, StringTable.Strings2.GetString(2836))
        '
        'cmbFixType
        '
        Me.cmbFixType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFixType.FormattingEnabled = True
        Me.cmbFixType.Items.AddRange(New Object() {StringTable.Strings2.GetString(3326), StringTable.Strings2.GetString(3360), StringTable.Strings2.GetString(3378), StringTable.Strings2.GetString(3404), StringTable.Strings2.GetString(3438), StringTable.Strings2.GetString(3464), StringTable.Strings2.GetString(3488), StringTable.Strings2.GetString(3534), StringTable.Strings2.GetString(3562), StringTable.Strings2.GetString(3588), "", ""})
        Me.cmbFixType.Location = New System.Drawing.Point(6, 112)
        Me.cmbFixType.Name = StringTable.Strings2.GetString(3616)
        Me.cmbFixType.Size = New System.Drawing.Size(116, 23)
        Me.cmbFixType.TabIndex = 13
        '
        'lblFixType
        '
        Me.lblFixType.AutoSize = True
        Me.lblFixType.Location = New System.Drawing.Point(2, 95)
        Me.lblFixType.Name = StringTable.Strings2.GetString(3254)
        Me.lblFixType.Size = New System.Drawing.Size(91, 15)
        Me.lblFixType.TabIndex = 14
        Me.lblFixType.Text = StringTable.Strings2.GetString(3292)
        '
        'lblDimensionD
        '
        Me.lblDimensionD.AutoSize = True
        Me.lblDimensionD.Location = New System.Drawing.Point(380, 100)
        Me.lblDimensionD.Name = StringTable.Strings2.GetString(2884)
        Me.lblDimensionD.Size = New System.Drawing.Size(67, 15)
        Me.lblDimensionD.TabIndex = 23
        Me.lblDimensionD.Text = StringTable.Strings2.GetString(2902)
        '
        'lblDimensionC
        '
        Me.lblDimensionC.AutoSize = True
        Me.lblDimensionC.Location = New System.Drawing.Point(317, 100)
        Me.lblDimensionC.Name = StringTable.Strings2.GetString(2926)
        Me.lblDimensionC.Size = New System.Drawing.Size(66, 15)
        Me.lblDimensionC.TabIndex = 22
        Me.lblDimensionC.Text = StringTable.Strings2.GetString(2944)
        '
        'lblDimensionB
        '
        Me.lblDimensionB.AutoSize = True
        Me.lblDimensionB.Location = New System.Drawing.Point(317, 55)
        Me.lblDimensionB.Name = StringTable.Strings2.GetString(2968)
        Me.lblDimensionB.Size = New System.Drawing.Size(66, 15)
        Me.lblDimensionB.TabIndex = 21
        Me.lblDimensionB.Text = StringTable.Strings2.GetString(2986)
        '
        'lblDimensionA
        '
        Me.lblDimensionA.AutoSize = True
        Me.lblDimensionA.Location = New System.Drawing.Point(318, 16)
        Me.lblDimensionA.Name = StringTable.Strings2.GetString(3010)
        Me.lblDimensionA.Size = New System.Drawing.Size(65, 15)
        Me.lblDimensionA.TabIndex = 20
        Me.lblDimensionA.Text = StringTable.Strings2.GetString(3028)
        '
        'txtDimensionD
        '
        Me.txtDimensionD.Location = New System.Drawing.Point(381, 115)
        Me.txtDimensionD.Name = StringTable.Strings2.GetString(3106)
        Me.txtDimensionD.Size = New System.Drawing.Size(54, 21)
        Me.txtDimensionD.TabIndex = 17
        Me.txtDimensionD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDimensionC
        '
        Me.txtDimensionC.Location = New System.Drawing.Point(321, 115)
        Me.txtDimensionC.Name = StringTable.Strings2.GetString(3052)
        Me.txtDimensionC.Size = New System.Drawing.Size(54, 21)
        Me.txtDimensionC.TabIndex = 19
        Me.txtDimensionC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDimensionA
        '
        Me.txtDimensionA.Location = New System.Drawing.Point(321, 31)
        Me.txtDimensionA.Name = StringTable.Strings2.GetString(3080)
        Me.txtDimensionA.Size = New System.Drawing.Size(54, 21)
        Me.txtDimensionA.TabIndex = 18
        Me.txtDimensionA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDimensionB
        '
        Me.txtDimensionB.Location = New System.Drawing.Point(320, 72)
        Me.txtDimensionB.Name = StringTable.Strings2.GetString(3144)
        Me.txtDimensionB.Size = New System.Drawing.Size(54, 21)
        Me.txtDimensionB.TabIndex = 16
        Me.txtDimensionB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDeviceType
        '
        Me.lblDeviceType.AutoSize = True
        Me.lblDeviceType.Location = New System.Drawing.Point(132, 96)
        Me.lblDeviceType.Name = StringTable.Strings2.GetString(3768)
        Me.lblDeviceType.Size = New System.Drawing.Size(82, 15)
        Me.lblDeviceType.TabIndex = 11
        Me.lblDeviceType.Text = StringTable.Strings2.GetString(3800)
        '
        'lblShipType
        '
        Me.lblShipType.AutoSize = True
        Me.lblShipType.Location = New System.Drawing.Point(90, 55)
        Me.lblShipType.Name = StringTable.Strings2.GetString(3830)
        Me.lblShipType.Size = New System.Drawing.Size(74, 15)
        Me.lblShipType.TabIndex = 10
        Me.lblShipType.Text = StringTable.Strings2.GetString(3860)
        '
        'cmbDeviceType
        '
        Me.cmbDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDeviceType.FormattingEnabled = True
        Me.cmbDeviceType.Items.AddRange(New Object() {StringTable.Strings2.GetString(3326), StringTable.Strings2.GetString(3888), StringTable.Strings2.GetString(3954), StringTable.Strings2.GetString(4020), StringTable.Strings2.GetString(4086), StringTable.Strings2.GetString(4152), StringTable.Strings2.GetString(4180), StringTable.Strings2.GetString(4208), StringTable.Strings2.GetString(4236), StringTable.Strings2.GetString(3588)})
        Me.cmbDeviceType.Location = New System.Drawing.Point(135, 112)
        Me.cmbDeviceType.Name = StringTable.Strings2.GetString(4264)
        Me.cmbDeviceType.Size = New System.Drawing.Size(168, 23)
        Me.cmbDeviceType.TabIndex = 9
        '
        'cmbShipType
        '
        Me.cmbShipType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShipType.FormattingEnabled = True
        Me.cmbShipType.Items.AddRange(New Object() {StringTable.Strings2.GetString(4296), StringTable.Strings2.GetString(4326), StringTable.Strings2.GetString(4356), StringTable.Strings2.GetString(4410), StringTable.Strings2.GetString(4456), StringTable.Strings2.GetString(4500), StringTable.Strings2.GetString(4574), StringTable.Strings2.GetString(4644), StringTable.Strings2.GetString(4730), StringTable.Strings2.GetString(4798), StringTable.Strings2.GetString(4844), StringTable.Strings2.GetString(4892), StringTable.Strings2.GetString(4938), StringTable.Strings2.GetString(4984), StringTable.Strings2.GetString(5004), StringTable.Strings2.GetString(5042), StringTable.Strings2.GetString(5062), StringTable.Strings2.GetString(5082), StringTable.Strings2.GetString(5118), StringTable.Strings2.GetString(5194), StringTable.Strings2.GetString(5256), StringTable.Strings2.GetString(5284), StringTable.Strings2.GetString(5312), StringTable.Strings2.GetString(5360), StringTable.Strings2.GetString(5410), StringTable.Strings2.GetString(5452), StringTable.Strings2.GetString(5486), StringTable.Strings2.GetString(5512), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cmbShipType.Location = New System.Drawing.Point(93, 72)
        Me.cmbShipType.Name = StringTable.Strings2.GetString(5536)
        Me.cmbShipType.Size = New System.Drawing.Size(210, 23)
        Me.cmbShipType.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(90, 16)
        Me.lblName.Name = StringTable.Strings2.GetString(5716)
        Me.lblName.Size = New System.Drawing.Size(93, 15)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = StringTable.Strings2.GetString(5734)
        '
        'txtName
        '
        Me.txtName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtName.Location = New System.Drawing.Point(93, 32)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = StringTable.Strings2.GetString(5766)
        Me.txtName.Size = New System.Drawing.Size(210, 21)
        Me.txtName.TabIndex = 2
        '
        'lblMmsi
        '
        Me.lblMmsi.AutoSize = True
        Me.lblMmsi.Location = New System.Drawing.Point(3, 16)
        Me.lblMmsi.Name = StringTable.Strings2.GetString(5812)
        Me.lblMmsi.Size = New System.Drawing.Size(86, 15)
        Me.lblMmsi.TabIndex = 1
        Me.lblMmsi.Text = StringTable.Strings2.GetString(5830)
        '
        'txtMmsi
        '
        Me.txtMmsi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMmsi.Location = New System.Drawing.Point(6, 33)
        Me.txtMmsi.MaxLength = 9
        Me.txtMmsi.Name = StringTable.Strings2.GetString(5856)
        Me.txtMmsi.Size = New System.Drawing.Size(81, 21)
        Me.txtMmsi.TabIndex = 0
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(353, 371)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 46
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(469, 369)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 24
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(58, 373)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 22
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(558, 370)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 21
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(96, 370)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 19
        '
        'cmsDocument
        '
        Me.cmsDocument.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.cmsDocument.Name = StringTable.Strings2.GetString(6178)
        Me.cmsDocument.Size = New System.Drawing.Size(149, 76)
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
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(95, 394)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 25
        '
        'lblSentence
        '
        Me.lblSentence.AutoSize = True
        Me.lblSentence.Location = New System.Drawing.Point(365, 18)
        Me.lblSentence.Name = StringTable.Strings2.GetString(6412)
        Me.lblSentence.Size = New System.Drawing.Size(31, 15)
        Me.lblSentence.TabIndex = 39
        Me.lblSentence.Text = StringTable.Strings2.GetString(6430)
        '
        'txtSentence
        '
        Me.txtSentence.Location = New System.Drawing.Point(399, 16)
        Me.txtSentence.Name = StringTable.Strings2.GetString(6442)
        Me.txtSentence.Size = New System.Drawing.Size(219, 21)
        Me.txtSentence.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.txtSentence, StringTable.Strings2.GetString(6456))
        '
        'AIS_ClassB_Vessel
        '
        Me.ContextMenuStrip = Me.cmsDocument
        Me.Controls.Add(Me.grpVessel)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.chkChecksum)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.cmbSelectedPort)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(9658)
        Me.Size = New System.Drawing.Size(639, 431)
        Me.Tag = StringTable.Strings2.GetString(9696)
        Me.grpVessel.ResumeLayout(False)
        Me.grpVessel.PerformLayout()
        Me.grpDynamic.ResumeLayout(False)
        Me.grpDynamic.PerformLayout()
        CType(Me.nudInterval4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterval3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStatic.ResumeLayout(False)
        Me.grpStaticData.ResumeLayout(False)
        Me.grpStaticData.PerformLayout()
        Me.cmsDocument.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
