Partial Class AIS_Aid_To_Navigation
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DockingRules1 As TD.SandDock.DockingRules
        Me.components = New System.ComponentModel.Container
        DockingRules1 = New TD.SandDock.DockingRules
        Me.grpMessageData = New System.Windows.Forms.GroupBox
        Me.grpMessage5 = New System.Windows.Forms.GroupBox
        Me.grpShipData = New System.Windows.Forms.GroupBox
        Me.lblMMSI = New System.Windows.Forms.Label
        Me.tbMMSI = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.tbName = New System.Windows.Forms.TextBox
        Me.lblTypeOfShip = New System.Windows.Forms.Label
        Me.cmbTypeOfShip = New System.Windows.Forms.ComboBox
        Me.lblPositionDevice = New System.Windows.Forms.Label
        Me.cmbPositionDevice = New System.Windows.Forms.ComboBox
        Me.lblPositionAccuracy = New System.Windows.Forms.Label
        Me.cmbPositionAccuracy = New System.Windows.Forms.ComboBox
        Me.lblDimA = New System.Windows.Forms.Label
        Me.tbDimA = New System.Windows.Forms.TextBox
        Me.lblDimB = New System.Windows.Forms.Label
        Me.tbDimB = New System.Windows.Forms.TextBox
        Me.lblDimC = New System.Windows.Forms.Label
        Me.tbDimC = New System.Windows.Forms.TextBox
        Me.lblDimD = New System.Windows.Forms.Label
        Me.tbDimD = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbTag = New System.Windows.Forms.TextBox
        Me.chkRAIM = New System.Windows.Forms.CheckBox
        Me.chkAssignedModeFlag = New System.Windows.Forms.CheckBox
        Me.chkVirtualAtonFlag = New System.Windows.Forms.CheckBox
        Me.chkOffPositionInd = New System.Windows.Forms.CheckBox
        Me.grpMessage1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox
        Me.chkChecksum = New System.Windows.Forms.CheckBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbInterval = New System.Windows.Forms.NumericUpDown
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.lblPortParameters = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
        Me.timerMessage21 = New System.Windows.Forms.Timer(Me.components)
        Me.grpMessageData.SuspendLayout()
        Me.grpMessage5.SuspendLayout()
        Me.grpShipData.SuspendLayout()
        Me.grpMessage1.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMessageData
        '
        Me.grpMessageData.Controls.Add(Me.grpMessage5)
        Me.grpMessageData.Controls.Add(Me.grpMessage1)
        Me.grpMessageData.Location = New System.Drawing.Point(3, 3)
        Me.grpMessageData.Name = StringTable.Strings2.GetString(130)
        Me.grpMessageData.Size = New System.Drawing.Size(624, 328)
        Me.grpMessageData.TabIndex = 0
        Me.grpMessageData.TabStop = False
        Me.grpMessageData.Text = "Aid to navigation (message 21)"
        '
        'grpMessage5
        '
        Me.grpMessage5.Controls.Add(Me.grpShipData)
        Me.grpMessage5.Location = New System.Drawing.Point(6, 19)
        Me.grpMessage5.Name = StringTable.Strings2.GetString(2028)
        Me.grpMessage5.Size = New System.Drawing.Size(612, 204)
        Me.grpMessage5.TabIndex = 1
        Me.grpMessage5.TabStop = False
        Me.grpMessage5.Text = "Static data"
        '
        'grpShipData
        '
        Me.grpShipData.Controls.Add(Me.lblMMSI)
        Me.grpShipData.Controls.Add(Me.tbMMSI)
        Me.grpShipData.Controls.Add(Me.lblName)
        Me.grpShipData.Controls.Add(Me.tbName)
        Me.grpShipData.Controls.Add(Me.lblTypeOfShip)
        Me.grpShipData.Controls.Add(Me.cmbTypeOfShip)
        Me.grpShipData.Controls.Add(Me.lblPositionDevice)
        Me.grpShipData.Controls.Add(Me.cmbPositionDevice)
        Me.grpShipData.Controls.Add(Me.lblPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.cmbPositionAccuracy)
        Me.grpShipData.Controls.Add(Me.lblDimA)
        Me.grpShipData.Controls.Add(Me.tbDimA)
        Me.grpShipData.Controls.Add(Me.lblDimB)
        Me.grpShipData.Controls.Add(Me.tbDimB)
        Me.grpShipData.Controls.Add(Me.lblDimC)
        Me.grpShipData.Controls.Add(Me.tbDimC)
        Me.grpShipData.Controls.Add(Me.lblDimD)
        Me.grpShipData.Controls.Add(Me.tbDimD)
        Me.grpShipData.Controls.Add(Me.Label12)
        Me.grpShipData.Controls.Add(Me.tbTag)
        Me.grpShipData.Controls.Add(Me.chkRAIM)
        Me.grpShipData.Controls.Add(Me.chkAssignedModeFlag)
        Me.grpShipData.Controls.Add(Me.chkVirtualAtonFlag)
        Me.grpShipData.Controls.Add(Me.chkOffPositionInd)
        Me.grpShipData.Location = New System.Drawing.Point(7, 19)
        Me.grpShipData.Name = StringTable.Strings2.GetString(2610)
        Me.grpShipData.Size = New System.Drawing.Size(593, 175)
        Me.grpShipData.TabIndex = 2
        Me.grpShipData.TabStop = False
        Me.grpShipData.Text = StringTable.Strings2.GetString(2636)
        '
        'lblMMSI
        '
        Me.lblMMSI.AutoSize = True
        Me.lblMMSI.Location = New System.Drawing.Point(6, 17)
        Me.lblMMSI.Name = StringTable.Strings2.GetString(5812)
        Me.lblMMSI.Size = New System.Drawing.Size(86, 15)
        Me.lblMMSI.TabIndex = 3
        Me.lblMMSI.Text = StringTable.Strings2.GetString(5830)
        '
        'tbMMSI
        '
        Me.tbMMSI.Location = New System.Drawing.Point(9, 34)
        Me.tbMMSI.Name = StringTable.Strings2.GetString(5856)
        Me.tbMMSI.Size = New System.Drawing.Size(70, 21)
        Me.tbMMSI.TabIndex = 4
        Me.tbMMSI.MaxLength = 9
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(89, 17)
        Me.lblName.Name = StringTable.Strings2.GetString(5716)
        Me.lblName.Size = New System.Drawing.Size(93, 15)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = StringTable.Strings2.GetString(5734)
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(92, 33)
        Me.tbName.Name = StringTable.Strings2.GetString(5766)
        Me.tbName.Size = New System.Drawing.Size(214, 21)
        Me.tbName.TabIndex = 6
        '
        'lblTypeOfShip
        '
        Me.lblTypeOfShip.AutoSize = True
        Me.lblTypeOfShip.Location = New System.Drawing.Point(6, 60)
        Me.lblTypeOfShip.Name = StringTable.Strings2.GetString(3830)
        Me.lblTypeOfShip.Size = New System.Drawing.Size(74, 15)
        Me.lblTypeOfShip.TabIndex = 7
        Me.lblTypeOfShip.Text = StringTable.Strings2.GetString(3860)
        '
        'cmbTypeOfShip
        '
        Me.cmbTypeOfShip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypeOfShip.FormattingEnabled = True
        Me.cmbTypeOfShip.Items.AddRange(New Object() {StringTable.Strings2.GetString(4296), StringTable.Strings2.GetString(4326), StringTable.Strings2.GetString(4356), StringTable.Strings2.GetString(4410), StringTable.Strings2.GetString(4456), StringTable.Strings2.GetString(4500), StringTable.Strings2.GetString(4574), StringTable.Strings2.GetString(4644), StringTable.Strings2.GetString(4730), StringTable.Strings2.GetString(4798), StringTable.Strings2.GetString(4844), StringTable.Strings2.GetString(4892), StringTable.Strings2.GetString(4938), StringTable.Strings2.GetString(4984), StringTable.Strings2.GetString(5004), StringTable.Strings2.GetString(5042), StringTable.Strings2.GetString(5062), StringTable.Strings2.GetString(5082), StringTable.Strings2.GetString(5118), StringTable.Strings2.GetString(5194), StringTable.Strings2.GetString(5256), StringTable.Strings2.GetString(5284), StringTable.Strings2.GetString(5312), StringTable.Strings2.GetString(5360), StringTable.Strings2.GetString(5410), StringTable.Strings2.GetString(5452), StringTable.Strings2.GetString(5486), StringTable.Strings2.GetString(5512), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cmbTypeOfShip.Location = New System.Drawing.Point(9, 76)
        Me.cmbTypeOfShip.Name = StringTable.Strings2.GetString(5536)
        Me.cmbTypeOfShip.Size = New System.Drawing.Size(297, 23)
        Me.cmbTypeOfShip.TabIndex = 8
        '
        'lblPositionDevice
        '
        Me.lblPositionDevice.AutoSize = True
        Me.lblPositionDevice.Location = New System.Drawing.Point(6, 103)
        Me.lblPositionDevice.Name = StringTable.Strings2.GetString(3768)
        Me.lblPositionDevice.Size = New System.Drawing.Size(82, 15)
        Me.lblPositionDevice.TabIndex = 9
        Me.lblPositionDevice.Text = StringTable.Strings2.GetString(3800)
        '
        'cmbPositionDevice
        '
        Me.cmbPositionDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionDevice.FormattingEnabled = True
        Me.cmbPositionDevice.Items.AddRange(New Object() {StringTable.Strings2.GetString(3326), StringTable.Strings2.GetString(3888), StringTable.Strings2.GetString(3954), StringTable.Strings2.GetString(4020), StringTable.Strings2.GetString(4086), StringTable.Strings2.GetString(4152), StringTable.Strings2.GetString(4180), StringTable.Strings2.GetString(4208), StringTable.Strings2.GetString(4236), StringTable.Strings2.GetString(3588)})
        Me.cmbPositionDevice.Location = New System.Drawing.Point(9, 119)
        Me.cmbPositionDevice.Name = StringTable.Strings2.GetString(4264)
        Me.cmbPositionDevice.Size = New System.Drawing.Size(146, 23)
        Me.cmbPositionDevice.TabIndex = 10
        '
        'lblPositionAccuracy
        '
        Me.lblPositionAccuracy.AutoSize = True
        Me.lblPositionAccuracy.Location = New System.Drawing.Point(168, 103)
        Me.lblPositionAccuracy.Name = StringTable.Strings2.GetString(3174)
        Me.lblPositionAccuracy.Size = New System.Drawing.Size(102, 15)
        Me.lblPositionAccuracy.TabIndex = 11
        Me.lblPositionAccuracy.Text = StringTable.Strings2.GetString(3216)
        '
        'cmbPositionAccuracy
        '
        Me.cmbPositionAccuracy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPositionAccuracy.FormattingEnabled = True
        Me.cmbPositionAccuracy.Items.AddRange(New Object() {StringTable.Strings2.GetString(3654), StringTable.Strings2.GetString(3690)})
        Me.cmbPositionAccuracy.Location = New System.Drawing.Point(171, 119)
        Me.cmbPositionAccuracy.Name = StringTable.Strings2.GetString(3726)
        Me.cmbPositionAccuracy.Size = New System.Drawing.Size(135, 23)
        Me.cmbPositionAccuracy.TabIndex = 12
        '
        'lblDimA
        '
        Me.lblDimA.AutoSize = True
        Me.lblDimA.Location = New System.Drawing.Point(318, 17)
        Me.lblDimA.Name = StringTable.Strings2.GetString(3010)
        Me.lblDimA.Size = New System.Drawing.Size(65, 15)
        Me.lblDimA.TabIndex = 13
        Me.lblDimA.Text = StringTable.Strings2.GetString(3028)
        '
        'tbDimA
        '
        Me.tbDimA.Location = New System.Drawing.Point(321, 33)
        Me.tbDimA.Name = StringTable.Strings2.GetString(3080)
        Me.tbDimA.Size = New System.Drawing.Size(50, 21)
        Me.tbDimA.TabIndex = 14
        '
        'lblDimB
        '
        Me.lblDimB.AutoSize = True
        Me.lblDimB.Location = New System.Drawing.Point(380, 17)
        Me.lblDimB.Name = StringTable.Strings2.GetString(2968)
        Me.lblDimB.Size = New System.Drawing.Size(66, 15)
        Me.lblDimB.TabIndex = 15
        Me.lblDimB.Text = StringTable.Strings2.GetString(2986)
        '
        'tbDimB
        '
        Me.tbDimB.Location = New System.Drawing.Point(383, 33)
        Me.tbDimB.Name = StringTable.Strings2.GetString(3144)
        Me.tbDimB.Size = New System.Drawing.Size(50, 21)
        Me.tbDimB.TabIndex = 16
        '
        'lblDimC
        '
        Me.lblDimC.AutoSize = True
        Me.lblDimC.Location = New System.Drawing.Point(318, 60)
        Me.lblDimC.Name = StringTable.Strings2.GetString(2926)
        Me.lblDimC.Size = New System.Drawing.Size(66, 15)
        Me.lblDimC.TabIndex = 17
        Me.lblDimC.Text = StringTable.Strings2.GetString(2944)
        '
        'tbDimC
        '
        Me.tbDimC.Location = New System.Drawing.Point(321, 76)
        Me.tbDimC.Name = StringTable.Strings2.GetString(3052)
        Me.tbDimC.Size = New System.Drawing.Size(50, 21)
        Me.tbDimC.TabIndex = 18
        '
        'lblDimD
        '
        Me.lblDimD.AutoSize = True
        Me.lblDimD.Location = New System.Drawing.Point(380, 60)
        Me.lblDimD.Name = StringTable.Strings2.GetString(2884)
        Me.lblDimD.Size = New System.Drawing.Size(67, 15)
        Me.lblDimD.TabIndex = 19
        Me.lblDimD.Text = StringTable.Strings2.GetString(2902)
        '
        'tbDimD
        '
        Me.tbDimD.Location = New System.Drawing.Point(383, 76)
        Me.tbDimD.Name = StringTable.Strings2.GetString(3106)
        Me.tbDimD.Size = New System.Drawing.Size(50, 21)
        Me.tbDimD.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(318, 103)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'tbTag
        '
        Me.tbTag.Location = New System.Drawing.Point(321, 119)
        Me.tbTag.Name = StringTable.Strings2.GetString(6442)
        Me.tbTag.Size = New System.Drawing.Size(112, 21)
        Me.tbTag.TabIndex = 22
        '
        'chkRAIM
        '
        Me.chkRAIM.AutoSize = True
        Me.chkRAIM.Location = New System.Drawing.Point(450, 33)
        Me.chkRAIM.Name = StringTable.Strings2.GetString(2714)
        Me.chkRAIM.Size = New System.Drawing.Size(56, 19)
        Me.chkRAIM.TabIndex = 23
        Me.chkRAIM.Text = StringTable.Strings2.GetString(2732)
        Me.chkRAIM.UseVisualStyleBackColor = True
        '
        'chkAssignedModeFlag
        '
        Me.chkAssignedModeFlag.AutoSize = True
        Me.chkAssignedModeFlag.Location = New System.Drawing.Point(450, 56)
        Me.chkAssignedModeFlag.Name = StringTable.Strings2.GetString(9218)
        Me.chkAssignedModeFlag.Size = New System.Drawing.Size(134, 19)
        Me.chkAssignedModeFlag.TabIndex = 24
        Me.chkAssignedModeFlag.Text = StringTable.Strings2.GetString(9260)
        Me.chkAssignedModeFlag.UseVisualStyleBackColor = True
        '
        'chkVirtualAtonFlag
        '
        Me.chkVirtualAtonFlag.AutoSize = True
        Me.chkVirtualAtonFlag.Location = New System.Drawing.Point(450, 79)
        Me.chkVirtualAtonFlag.Name = StringTable.Strings2.GetString(74250)
        Me.chkVirtualAtonFlag.Size = New System.Drawing.Size(100, 19)
        Me.chkVirtualAtonFlag.TabIndex = 25
        Me.chkVirtualAtonFlag.Text = "Virtual AtoN"
        Me.chkVirtualAtonFlag.UseVisualStyleBackColor = True
        '
        'chkOffPositionInd
        '
        Me.chkOffPositionInd.AutoSize = True
        Me.chkOffPositionInd.Location = New System.Drawing.Point(450, 102)
        Me.chkOffPositionInd.Name = StringTable.Strings2.GetString(74222)
        Me.chkOffPositionInd.Size = New System.Drawing.Size(100, 19)
        Me.chkOffPositionInd.TabIndex = 26
        Me.chkOffPositionInd.Text = "Off position"
        Me.chkOffPositionInd.UseVisualStyleBackColor = True
        '
        'grpMessage1
        '
        Me.grpMessage1.Controls.Add(Me.Label1)
        Me.grpMessage1.Controls.Add(Me.DegreesInputBox1)
        Me.grpMessage1.Controls.Add(Me.Label2)
        Me.grpMessage1.Controls.Add(Me.DegreesInputBox2)
        Me.grpMessage1.Controls.Add(Me.chkChecksum)
        Me.grpMessage1.Location = New System.Drawing.Point(6, 223)
        Me.grpMessage1.Name = StringTable.Strings2.GetString(202)
        Me.grpMessage1.Size = New System.Drawing.Size(612, 94)
        Me.grpMessage1.TabIndex = 27
        Me.grpMessage1.TabStop = False
        Me.grpMessage1.Text = "Position"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 24)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = StringTable.Strings2.GetString(2008)
        '
        'DegreesInputBox1
        '
        Me.DegreesInputBox1.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox1.Location = New System.Drawing.Point(7, 40)
        Me.DegreesInputBox1.Name = StringTable.Strings2.GetString(1674)
        Me.DegreesInputBox1.Size = New System.Drawing.Size(110, 21)
        Me.DegreesInputBox1.TabIndex = 29
        Me.DegreesInputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(121, 24)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = StringTable.Strings2.GetString(1970)
        '
        'DegreesInputBox2
        '
        Me.DegreesInputBox2.Culture = New System.Globalization.CultureInfo("")
        Me.DegreesInputBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.DegreesInputBox2.Location = New System.Drawing.Point(123, 40)
        Me.DegreesInputBox2.Name = StringTable.Strings2.GetString(1638)
        Me.DegreesInputBox2.Size = New System.Drawing.Size(110, 21)
        Me.DegreesInputBox2.TabIndex = 31
        Me.DegreesInputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Location = New System.Drawing.Point(472, 68)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 32
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(35, 345)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 33
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(93, 341)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 34
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(187, 343)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(300, 341)
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(52, 21)
        Me.tbInterval.TabIndex = 36
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(379, 341)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 37
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(468, 342)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 38
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(93, 369)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 39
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
        'AIS_Aid_To_Navigation
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.grpMessageData)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblPortParameters)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "AIS_Aid_To_Navigation"
        Me.Size = New System.Drawing.Size(639, 393)
        Me.grpMessageData.ResumeLayout(False)
        Me.grpMessageData.PerformLayout()
        Me.grpMessage5.ResumeLayout(False)
        Me.grpMessage5.PerformLayout()
        Me.grpShipData.ResumeLayout(False)
        Me.grpShipData.PerformLayout()
        Me.grpMessage1.ResumeLayout(False)
        Me.grpMessage1.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
