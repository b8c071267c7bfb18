<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
        _gpsLines = New ArrayList()
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BaseGpsTimer As System.Windows.Forms.Timer
    Friend WithEvents BaseUpdateTimer As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbDesc = New System.Windows.Forms.TextBox()
        Me.tbRudder = New System.Windows.Forms.TextBox()
        Me.lblHiddenWPLFilePath = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbCourse = New System.Windows.Forms.TextBox()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.tbVelocity = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbAltitude = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.udPosUpdate = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.udUTCOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.udMagVar = New System.Windows.Forms.NumericUpDown()
        Me.lblEW = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbNormal = New System.Windows.Forms.RadioButton()
        Me.rbAuto = New System.Windows.Forms.RadioButton()
        Me.rbNavigate = New System.Windows.Forms.RadioButton()
        Me.rbSync = New System.Windows.Forms.RadioButton()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbBearing = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tbBearingNextWPRhumbline = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.tbDist = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tbVMG = New System.Windows.Forms.TextBox()
        Me.lblXTE = New System.Windows.Forms.Label()
        Me.tbXTE = New System.Windows.Forms.TextBox()
        Me.lblSteer = New System.Windows.Forms.Label()
        Me.tbSteer = New System.Windows.Forms.TextBox()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.chkTrackBack = New System.Windows.Forms.CheckBox()
        Me.grpAltitudeSimulation = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.udAltIncreaseSeconds = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.udAltIncreaseMetersMinute = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.udAltLevelSeconds = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.udAltDecreaseSeconds = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.udAltDecreaseMetersMinute = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.chkAltLoop = New System.Windows.Forms.CheckBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.optFix0 = New System.Windows.Forms.RadioButton()
        Me.optFix1 = New System.Windows.Forms.RadioButton()
        Me.optFix2 = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.tabSatellites = New System.Windows.Forms.TabControl()
        Me.tabSatGPS = New System.Windows.Forms.TabPage()
        Me.chkGPS = New System.Windows.Forms.CheckedListBox()
        Me.tabSatWAAS = New System.Windows.Forms.TabPage()
        Me.chkWAAS = New System.Windows.Forms.CheckedListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbSats = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbPdop = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbHdop = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbVdop = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbHeight = New System.Windows.Forms.NumericUpDown()
        Me.gbSentences = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkGLL = New System.Windows.Forms.CheckBox()
        Me.cmbGLLmode = New System.Windows.Forms.ComboBox()
        Me.chkRMC = New System.Windows.Forms.CheckBox()
        Me.cmbRMCmode = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbNavStatRMC = New System.Windows.Forms.ComboBox()
        Me.chkVTG = New System.Windows.Forms.CheckBox()
        Me.cmbVTGmode = New System.Windows.Forms.ComboBox()
        Me.chkZDA = New System.Windows.Forms.CheckBox()
        Me.chkGGA = New System.Windows.Forms.CheckBox()
        Me.cmbGGAmode = New System.Windows.Forms.ComboBox()
        Me.chkGSA = New System.Windows.Forms.CheckBox()
        Me.chkGSV = New System.Windows.Forms.CheckBox()
        Me.chkDTM = New System.Windows.Forms.CheckBox()
        Me.chkRMB = New System.Windows.Forms.CheckBox()
        Me.cmbRMBmode = New System.Windows.Forms.ComboBox()
        Me.chkXTE = New System.Windows.Forms.CheckBox()
        Me.cmbXTEmode = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BaseGpsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BaseUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.grpAltitudeSimulation.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.tabSatellites.SuspendLayout()
        Me.tabSatGPS.SuspendLayout()
        Me.tabSatWAAS.SuspendLayout()
        Me.gbSentences.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.udPosUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udUTCOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAltIncreaseSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAltIncreaseMetersMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAltLevelSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAltDecreaseSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAltDecreaseMetersMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbPdop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbHdop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbVdop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Description"
        '
        'tbDesc
        '
        Me.tbDesc.Location = New System.Drawing.Point(90, 9)
        Me.tbDesc.Name = "tbDesc"
        Me.tbDesc.Size = New System.Drawing.Size(259, 21)
        Me.tbDesc.TabIndex = 1
        '
        'tbRudder
        '
        Me.tbRudder.Location = New System.Drawing.Point(600, 9)
        Me.tbRudder.Name = StringTable.Strings2.GetString(6392)
        Me.tbRudder.Size = New System.Drawing.Size(26, 21)
        Me.tbRudder.TabIndex = 60
        Me.tbRudder.Visible = False
        '
        'lblHiddenWPLFilePath
        '
        Me.lblHiddenWPLFilePath.AutoSize = True
        Me.lblHiddenWPLFilePath.Location = New System.Drawing.Point(640, 12)
        Me.lblHiddenWPLFilePath.Name = StringTable.Strings2.GetString(33024)
        Me.lblHiddenWPLFilePath.Size = New System.Drawing.Size(0, 15)
        Me.lblHiddenWPLFilePath.TabIndex = 61
        Me.lblHiddenWPLFilePath.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DegreesInputBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DegreesInputBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbCourse)
        Me.GroupBox1.Controls.Add(Me.lblSpeed)
        Me.GroupBox1.Controls.Add(Me.tbVelocity)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.tbAltitude)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.udPosUpdate)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.udUTCOffset)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.udMagVar)
        Me.GroupBox1.Controls.Add(Me.lblEW)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 36)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(340, 190)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Position"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Latitude"
        '
        'DegreesInputBox1
        '
        Me.DegreesInputBox1.Location = New System.Drawing.Point(90, 19)
        Me.DegreesInputBox1.Name = StringTable.Strings2.GetString(1674)
        Me.DegreesInputBox1.Size = New System.Drawing.Size(150, 21)
        Me.DegreesInputBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Longitude"
        '
        'DegreesInputBox2
        '
        Me.DegreesInputBox2.Location = New System.Drawing.Point(90, 46)
        Me.DegreesInputBox2.Name = StringTable.Strings2.GetString(1638)
        Me.DegreesInputBox2.Size = New System.Drawing.Size(150, 21)
        Me.DegreesInputBox2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Course"
        '
        'tbCourse
        '
        Me.tbCourse.Location = New System.Drawing.Point(90, 73)
        Me.tbCourse.Name = StringTable.Strings2.GetString(8362)
        Me.tbCourse.Size = New System.Drawing.Size(60, 21)
        Me.tbCourse.TabIndex = 5
        Me.tbCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.Location = New System.Drawing.Point(10, 103)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(40, 15)
        Me.lblSpeed.TabIndex = 6
        Me.lblSpeed.Text = "Speed"
        '
        'tbVelocity
        '
        Me.tbVelocity.Location = New System.Drawing.Point(90, 100)
        Me.tbVelocity.Name = StringTable.Strings2.GetString(8382)
        Me.tbVelocity.Size = New System.Drawing.Size(60, 21)
        Me.tbVelocity.TabIndex = 7
        Me.tbVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 130)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 15)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Altitude"
        '
        'tbAltitude
        '
        Me.tbAltitude.Location = New System.Drawing.Point(90, 127)
        Me.tbAltitude.Name = StringTable.Strings2.GetString(20978)
        Me.tbAltitude.Size = New System.Drawing.Size(60, 21)
        Me.tbAltitude.TabIndex = 9
        Me.tbAltitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 157)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 15)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Pos. update"
        '
        'udPosUpdate
        '
        Me.udPosUpdate.DecimalPlaces = 1
        Me.udPosUpdate.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udPosUpdate.Location = New System.Drawing.Point(90, 154)
        Me.udPosUpdate.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.udPosUpdate.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udPosUpdate.Name = "udPosUpdate"
        Me.udPosUpdate.Size = New System.Drawing.Size(60, 21)
        Me.udPosUpdate.TabIndex = 11
        Me.udPosUpdate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(153, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 15)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "s"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(232, 73)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(100, 21)
        Me.DateTimePicker2.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(165, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 15)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Time"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(232, 100)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 21)
        Me.DateTimePicker1.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(165, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 15)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "UTC offset"
        '
        'udUTCOffset
        '
        Me.udUTCOffset.DecimalPlaces = 2
        Me.udUTCOffset.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.udUTCOffset.Location = New System.Drawing.Point(232, 127)
        Me.udUTCOffset.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.udUTCOffset.Minimum = New Decimal(New Integer() {13, 0, 0, -2147483648})
        Me.udUTCOffset.Name = "udUTCOffset"
        Me.udUTCOffset.Size = New System.Drawing.Size(60, 21)
        Me.udUTCOffset.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(165, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 15)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Mag. var."
        '
        'udMagVar
        '
        Me.udMagVar.DecimalPlaces = 1
        Me.udMagVar.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udMagVar.Location = New System.Drawing.Point(232, 154)
        Me.udMagVar.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.udMagVar.Name = "udMagVar"
        Me.udMagVar.Size = New System.Drawing.Size(60, 21)
        Me.udMagVar.TabIndex = 20
        '
        'lblEW
        '
        Me.lblEW.AutoSize = True
        Me.lblEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEW.Location = New System.Drawing.Point(297, 157)
        Me.lblEW.Name = "lblEW"
        Me.lblEW.Size = New System.Drawing.Size(14, 15)
        Me.lblEW.TabIndex = 21
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbNormal)
        Me.GroupBox2.Controls.Add(Me.rbAuto)
        Me.GroupBox2.Controls.Add(Me.rbNavigate)
        Me.GroupBox2.Controls.Add(Me.rbSync)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 48)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mode"
        '
        'rbNormal
        '
        Me.rbNormal.AutoSize = True
        Me.rbNormal.Checked = True
        Me.rbNormal.Location = New System.Drawing.Point(10, 20)
        Me.rbNormal.Name = "rbNormal"
        Me.rbNormal.Size = New System.Drawing.Size(62, 19)
        Me.rbNormal.TabIndex = 0
        Me.rbNormal.TabStop = True
        Me.rbNormal.Text = "Normal"
        Me.rbNormal.UseVisualStyleBackColor = True
        '
        'rbAuto
        '
        Me.rbAuto.AutoSize = True
        Me.rbAuto.Location = New System.Drawing.Point(90, 20)
        Me.rbAuto.Name = "rbAuto"
        Me.rbAuto.Size = New System.Drawing.Size(49, 19)
        Me.rbAuto.TabIndex = 1
        Me.rbAuto.Text = "Auto"
        Me.rbAuto.UseVisualStyleBackColor = True
        '
        'rbNavigate
        '
        Me.rbNavigate.AutoSize = True
        Me.rbNavigate.Location = New System.Drawing.Point(160, 20)
        Me.rbNavigate.Name = "rbNavigate"
        Me.rbNavigate.Size = New System.Drawing.Size(71, 19)
        Me.rbNavigate.TabIndex = 2
        Me.rbNavigate.Text = "Navigate"
        Me.rbNavigate.UseVisualStyleBackColor = True
        '
        'rbSync
        '
        Me.rbSync.AutoSize = True
        Me.rbSync.Location = New System.Drawing.Point(250, 20)
        Me.rbSync.Name = "rbSync"
        Me.rbSync.Size = New System.Drawing.Size(50, 19)
        Me.rbSync.TabIndex = 3
        Me.rbSync.Text = "Sync"
        Me.rbSync.UseVisualStyleBackColor = True
        '
        'Frame4
        '
        Me.Frame4.Controls.Add(Me.Label9)
        Me.Frame4.Controls.Add(Me.tbBearing)
        Me.Frame4.Controls.Add(Me.Label28)
        Me.Frame4.Controls.Add(Me.tbBearingNextWPRhumbline)
        Me.Frame4.Controls.Add(Me.lblDist)
        Me.Frame4.Controls.Add(Me.tbDist)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.Controls.Add(Me.tbVMG)
        Me.Frame4.Controls.Add(Me.lblXTE)
        Me.Frame4.Controls.Add(Me.tbXTE)
        Me.Frame4.Controls.Add(Me.lblSteer)
        Me.Frame4.Controls.Add(Me.tbSteer)
        Me.Frame4.Controls.Add(Me.chkLoop)
        Me.Frame4.Controls.Add(Me.chkTrackBack)
        Me.Frame4.Enabled = False
        Me.Frame4.Location = New System.Drawing.Point(9, 282)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(340, 128)
        Me.Frame4.TabIndex = 4
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Navigation"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Bearing"
        '
        'tbBearing
        '
        Me.tbBearing.Location = New System.Drawing.Point(90, 19)
        Me.tbBearing.Name = "tbBearing"
        Me.tbBearing.ReadOnly = True
        Me.tbBearing.Size = New System.Drawing.Size(70, 21)
        Me.tbBearing.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(165, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 15)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Next bearing"
        '
        'tbBearingNextWPRhumbline
        '
        Me.tbBearingNextWPRhumbline.Location = New System.Drawing.Point(250, 19)
        Me.tbBearingNextWPRhumbline.Name = "tbBearingNextWPRhumbline"
        Me.tbBearingNextWPRhumbline.ReadOnly = True
        Me.tbBearingNextWPRhumbline.Size = New System.Drawing.Size(75, 21)
        Me.tbBearingNextWPRhumbline.TabIndex = 3
        '
        'lblDist
        '
        Me.lblDist.AutoSize = True
        Me.lblDist.Location = New System.Drawing.Point(10, 49)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(55, 15)
        Me.lblDist.TabIndex = 4
        Me.lblDist.Text = "Distance"
        '
        'tbDist
        '
        Me.tbDist.Location = New System.Drawing.Point(90, 46)
        Me.tbDist.Name = "tbDist"
        Me.tbDist.ReadOnly = True
        Me.tbDist.Size = New System.Drawing.Size(70, 21)
        Me.tbDist.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(165, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 15)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "VMG"
        '
        'tbVMG
        '
        Me.tbVMG.Location = New System.Drawing.Point(250, 46)
        Me.tbVMG.Name = "tbVMG"
        Me.tbVMG.ReadOnly = True
        Me.tbVMG.Size = New System.Drawing.Size(75, 21)
        Me.tbVMG.TabIndex = 7
        '
        'lblXTE
        '
        Me.lblXTE.AutoSize = True
        Me.lblXTE.Location = New System.Drawing.Point(10, 76)
        Me.lblXTE.Name = "lblXTE"
        Me.lblXTE.Size = New System.Drawing.Size(29, 15)
        Me.lblXTE.TabIndex = 8
        Me.lblXTE.Text = "XTE"
        '
        'tbXTE
        '
        Me.tbXTE.Location = New System.Drawing.Point(90, 73)
        Me.tbXTE.Name = "tbXTE"
        Me.tbXTE.ReadOnly = True
        Me.tbXTE.Size = New System.Drawing.Size(70, 21)
        Me.tbXTE.TabIndex = 9
        '
        'lblSteer
        '
        Me.lblSteer.AutoSize = True
        Me.lblSteer.Location = New System.Drawing.Point(165, 76)
        Me.lblSteer.Name = "lblSteer"
        Me.lblSteer.Size = New System.Drawing.Size(37, 15)
        Me.lblSteer.TabIndex = 10
        Me.lblSteer.Text = "Steer"
        '
        'tbSteer
        '
        Me.tbSteer.Location = New System.Drawing.Point(250, 73)
        Me.tbSteer.Name = "tbSteer"
        Me.tbSteer.ReadOnly = True
        Me.tbSteer.Size = New System.Drawing.Size(75, 21)
        Me.tbSteer.TabIndex = 11
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Location = New System.Drawing.Point(13, 101)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(52, 19)
        Me.chkLoop.TabIndex = 12
        Me.chkLoop.Text = "Loop"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'chkTrackBack
        '
        Me.chkTrackBack.AutoSize = True
        Me.chkTrackBack.Location = New System.Drawing.Point(93, 101)
        Me.chkTrackBack.Name = "chkTrackBack"
        Me.chkTrackBack.Size = New System.Drawing.Size(68, 19)
        Me.chkTrackBack.TabIndex = 13
        Me.chkTrackBack.Text = "Reverse"
        Me.chkTrackBack.UseVisualStyleBackColor = True
        '
        'grpAltitudeSimulation
        '
        Me.grpAltitudeSimulation.Controls.Add(Me.Label16)
        Me.grpAltitudeSimulation.Controls.Add(Me.udAltIncreaseSeconds)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label19)
        Me.grpAltitudeSimulation.Controls.Add(Me.udAltIncreaseMetersMinute)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label27)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label17)
        Me.grpAltitudeSimulation.Controls.Add(Me.udAltLevelSeconds)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label20)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label18)
        Me.grpAltitudeSimulation.Controls.Add(Me.udAltDecreaseSeconds)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label21)
        Me.grpAltitudeSimulation.Controls.Add(Me.udAltDecreaseMetersMinute)
        Me.grpAltitudeSimulation.Controls.Add(Me.Label29)
        Me.grpAltitudeSimulation.Controls.Add(Me.chkAltLoop)
        Me.grpAltitudeSimulation.Location = New System.Drawing.Point(9, 466)
        Me.grpAltitudeSimulation.Name = "grpAltitudeSimulation"
        Me.grpAltitudeSimulation.Size = New System.Drawing.Size(340, 106)
        Me.grpAltitudeSimulation.TabIndex = 5
        Me.grpAltitudeSimulation.TabStop = False
        Me.grpAltitudeSimulation.Text = "Altitude simulation"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Climb"
        '
        'udAltIncreaseSeconds
        '
        Me.udAltIncreaseSeconds.Location = New System.Drawing.Point(80, 19)
        Me.udAltIncreaseSeconds.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.udAltIncreaseSeconds.Name = "udAltIncreaseSeconds"
        Me.udAltIncreaseSeconds.Size = New System.Drawing.Size(55, 21)
        Me.udAltIncreaseSeconds.TabIndex = 1
        Me.udAltIncreaseSeconds.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(140, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "s at"
        '
        'udAltIncreaseMetersMinute
        '
        Me.udAltIncreaseMetersMinute.Location = New System.Drawing.Point(180, 19)
        Me.udAltIncreaseMetersMinute.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udAltIncreaseMetersMinute.Name = "udAltIncreaseMetersMinute"
        Me.udAltIncreaseMetersMinute.Size = New System.Drawing.Size(60, 21)
        Me.udAltIncreaseMetersMinute.TabIndex = 3
        Me.udAltIncreaseMetersMinute.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(245, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 15)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "m/min"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 15)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Level"
        '
        'udAltLevelSeconds
        '
        Me.udAltLevelSeconds.Location = New System.Drawing.Point(80, 46)
        Me.udAltLevelSeconds.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.udAltLevelSeconds.Name = "udAltLevelSeconds"
        Me.udAltLevelSeconds.Size = New System.Drawing.Size(55, 21)
        Me.udAltLevelSeconds.TabIndex = 6
        Me.udAltLevelSeconds.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(140, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 15)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "s"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 15)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Descend"
        '
        'udAltDecreaseSeconds
        '
        Me.udAltDecreaseSeconds.Location = New System.Drawing.Point(80, 73)
        Me.udAltDecreaseSeconds.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.udAltDecreaseSeconds.Name = "udAltDecreaseSeconds"
        Me.udAltDecreaseSeconds.Size = New System.Drawing.Size(55, 21)
        Me.udAltDecreaseSeconds.TabIndex = 9
        Me.udAltDecreaseSeconds.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(140, 76)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 15)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "s at"
        '
        'udAltDecreaseMetersMinute
        '
        Me.udAltDecreaseMetersMinute.Location = New System.Drawing.Point(180, 73)
        Me.udAltDecreaseMetersMinute.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udAltDecreaseMetersMinute.Name = "udAltDecreaseMetersMinute"
        Me.udAltDecreaseMetersMinute.Size = New System.Drawing.Size(60, 21)
        Me.udAltDecreaseMetersMinute.TabIndex = 11
        Me.udAltDecreaseMetersMinute.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(245, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 15)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "m/min"
        '
        'chkAltLoop
        '
        Me.chkAltLoop.AutoSize = True
        Me.chkAltLoop.Location = New System.Drawing.Point(285, 20)
        Me.chkAltLoop.Name = "chkAltLoop"
        Me.chkAltLoop.Size = New System.Drawing.Size(52, 19)
        Me.chkAltLoop.TabIndex = 13
        Me.chkAltLoop.Text = "Loop"
        Me.chkAltLoop.UseVisualStyleBackColor = True
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.optFix0)
        Me.Frame2.Controls.Add(Me.optFix1)
        Me.Frame2.Controls.Add(Me.optFix2)
        Me.Frame2.Location = New System.Drawing.Point(355, 36)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(165, 94)
        Me.Frame2.TabIndex = 6
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Fix quality"
        '
        'optFix0
        '
        Me.optFix0.AutoSize = True
        Me.optFix0.Location = New System.Drawing.Point(10, 20)
        Me.optFix0.Name = "optFix0"
        Me.optFix0.Size = New System.Drawing.Size(59, 19)
        Me.optFix0.TabIndex = 0
        Me.optFix0.Text = "No fix"
        Me.optFix0.UseVisualStyleBackColor = True
        '
        'optFix1
        '
        Me.optFix1.AutoSize = True
        Me.optFix1.Checked = True
        Me.optFix1.Location = New System.Drawing.Point(10, 43)
        Me.optFix1.Name = "optFix1"
        Me.optFix1.Size = New System.Drawing.Size(64, 19)
        Me.optFix1.TabIndex = 1
        Me.optFix1.TabStop = True
        Me.optFix1.Text = "GPS fix"
        Me.optFix1.UseVisualStyleBackColor = True
        '
        'optFix2
        '
        Me.optFix2.AutoSize = True
        Me.optFix2.Location = New System.Drawing.Point(10, 66)
        Me.optFix2.Name = "optFix2"
        Me.optFix2.Size = New System.Drawing.Size(72, 19)
        Me.optFix2.TabIndex = 2
        Me.optFix2.Text = "DGPS fix"
        Me.optFix2.UseVisualStyleBackColor = True
        '
        'Frame3
        '
        Me.Frame3.Controls.Add(Me.tabSatellites)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.tbSats)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.tbPdop)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Controls.Add(Me.tbHdop)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.tbVdop)
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Frame3.Controls.Add(Me.tbHeight)
        Me.Frame3.Location = New System.Drawing.Point(355, 134)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(165, 285)
        Me.Frame3.TabIndex = 7
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Satellites"
        '
        'tabSatellites
        '
        Me.tabSatellites.Controls.Add(Me.tabSatGPS)
        Me.tabSatellites.Controls.Add(Me.tabSatWAAS)
        Me.tabSatellites.Location = New System.Drawing.Point(6, 19)
        Me.tabSatellites.Name = "tabSatellites"
        Me.tabSatellites.SelectedIndex = 0
        Me.tabSatellites.Size = New System.Drawing.Size(153, 130)
        Me.tabSatellites.TabIndex = 0
        '
        'tabSatGPS
        '
        Me.tabSatGPS.Controls.Add(Me.chkGPS)
        Me.tabSatGPS.Location = New System.Drawing.Point(4, 24)
        Me.tabSatGPS.Name = "tabSatGPS"
        Me.tabSatGPS.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSatGPS.Size = New System.Drawing.Size(145, 102)
        Me.tabSatGPS.TabIndex = 0
        Me.tabSatGPS.Text = StringTable.Strings2.GetString(8330)
        Me.tabSatGPS.UseVisualStyleBackColor = True
        '
        'chkGPS
        '
        Me.chkGPS.CheckOnClick = True
        Me.chkGPS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkGPS.FormattingEnabled = True
        Me.chkGPS.Location = New System.Drawing.Point(3, 3)
        Me.chkGPS.Name = "chkGPS"
        Me.chkGPS.Size = New System.Drawing.Size(139, 96)
        Me.chkGPS.TabIndex = 0
        Me.chkGPS.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        '
        'tabSatWAAS
        '
        Me.tabSatWAAS.Controls.Add(Me.chkWAAS)
        Me.tabSatWAAS.Location = New System.Drawing.Point(4, 24)
        Me.tabSatWAAS.Name = "tabSatWAAS"
        Me.tabSatWAAS.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSatWAAS.Size = New System.Drawing.Size(145, 102)
        Me.tabSatWAAS.TabIndex = 1
        Me.tabSatWAAS.Text = "WAAS"
        Me.tabSatWAAS.UseVisualStyleBackColor = True
        '
        'chkWAAS
        '
        Me.chkWAAS.CheckOnClick = True
        Me.chkWAAS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWAAS.FormattingEnabled = True
        Me.chkWAAS.Location = New System.Drawing.Point(3, 3)
        Me.chkWAAS.Name = "chkWAAS"
        Me.chkWAAS.Size = New System.Drawing.Size(139, 96)
        Me.chkWAAS.TabIndex = 0
        Me.chkWAAS.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "In use"
        '
        'tbSats
        '
        Me.tbSats.Location = New System.Drawing.Point(95, 157)
        Me.tbSats.Name = "tbSats"
        Me.tbSats.Size = New System.Drawing.Size(60, 21)
        Me.tbSats.TabIndex = 2
        Me.tbSats.Text = "0"
        Me.tbSats.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 185)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 15)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "PDOP"
        '
        'tbPdop
        '
        Me.tbPdop.DecimalPlaces = 1
        Me.tbPdop.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.tbPdop.Location = New System.Drawing.Point(95, 182)
        Me.tbPdop.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.tbPdop.Name = "tbPdop"
        Me.tbPdop.Size = New System.Drawing.Size(60, 21)
        Me.tbPdop.TabIndex = 4
        Me.tbPdop.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 15)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "HDOP"
        '
        'tbHdop
        '
        Me.tbHdop.DecimalPlaces = 1
        Me.tbHdop.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.tbHdop.Location = New System.Drawing.Point(95, 207)
        Me.tbHdop.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.tbHdop.Name = "tbHdop"
        Me.tbHdop.Size = New System.Drawing.Size(60, 21)
        Me.tbHdop.TabIndex = 6
        Me.tbHdop.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 235)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 15)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "VDOP"
        '
        'tbVdop
        '
        Me.tbVdop.DecimalPlaces = 1
        Me.tbVdop.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.tbVdop.Location = New System.Drawing.Point(95, 232)
        Me.tbVdop.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.tbVdop.Name = "tbVdop"
        Me.tbVdop.Size = New System.Drawing.Size(60, 21)
        Me.tbVdop.TabIndex = 8
        Me.tbVdop.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 260)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 15)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Geoid height"
        '
        'tbHeight
        '
        Me.tbHeight.DecimalPlaces = 1
        Me.tbHeight.Location = New System.Drawing.Point(95, 257)
        Me.tbHeight.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.tbHeight.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.tbHeight.Name = "tbHeight"
        Me.tbHeight.Size = New System.Drawing.Size(60, 21)
        Me.tbHeight.TabIndex = 10
        '
        'gbSentences
        '
        Me.gbSentences.Controls.Add(Me.Label10)
        Me.gbSentences.Controls.Add(Me.chkGLL)
        Me.gbSentences.Controls.Add(Me.cmbGLLmode)
        Me.gbSentences.Controls.Add(Me.chkRMC)
        Me.gbSentences.Controls.Add(Me.cmbRMCmode)
        Me.gbSentences.Controls.Add(Me.Label31)
        Me.gbSentences.Controls.Add(Me.cmbNavStatRMC)
        Me.gbSentences.Controls.Add(Me.chkVTG)
        Me.gbSentences.Controls.Add(Me.cmbVTGmode)
        Me.gbSentences.Controls.Add(Me.chkZDA)
        Me.gbSentences.Controls.Add(Me.chkGGA)
        Me.gbSentences.Controls.Add(Me.cmbGGAmode)
        Me.gbSentences.Controls.Add(Me.chkGSA)
        Me.gbSentences.Controls.Add(Me.chkGSV)
        Me.gbSentences.Controls.Add(Me.chkDTM)
        Me.gbSentences.Controls.Add(Me.chkRMB)
        Me.gbSentences.Controls.Add(Me.cmbRMBmode)
        Me.gbSentences.Controls.Add(Me.chkXTE)
        Me.gbSentences.Controls.Add(Me.cmbXTEmode)
        Me.gbSentences.Controls.Add(Me.lblStatus)
        Me.gbSentences.Controls.Add(Me.cmbStatus)
        Me.gbSentences.Location = New System.Drawing.Point(526, 36)
        Me.gbSentences.Name = "gbSentences"
        Me.gbSentences.Size = New System.Drawing.Size(165, 318)
        Me.gbSentences.TabIndex = 8
        Me.gbSentences.TabStop = False
        Me.gbSentences.Text = "Sentences"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(85, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Mode"
        '
        'chkGLL
        '
        Me.chkGLL.AutoSize = True
        Me.chkGLL.Checked = True
        Me.chkGLL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGLL.Location = New System.Drawing.Point(10, 35)
        Me.chkGLL.Name = "chkGLL"
        Me.chkGLL.Size = New System.Drawing.Size(50, 19)
        Me.chkGLL.TabIndex = 1
        Me.chkGLL.Text = "GLL"
        Me.chkGLL.UseVisualStyleBackColor = True
        '
        'cmbGLLmode
        '
        Me.cmbGLLmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGLLmode.FormattingEnabled = True
        Me.cmbGLLmode.Location = New System.Drawing.Point(85, 34)
        Me.cmbGLLmode.Name = "cmbGLLmode"
        Me.cmbGLLmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbGLLmode.TabIndex = 2
        Me.cmbGLLmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbGLLmode.SelectedIndex = 0
        '
        'chkRMC
        '
        Me.chkRMC.AutoSize = True
        Me.chkRMC.Checked = True
        Me.chkRMC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRMC.Location = New System.Drawing.Point(10, 58)
        Me.chkRMC.Name = "chkRMC"
        Me.chkRMC.Size = New System.Drawing.Size(50, 19)
        Me.chkRMC.TabIndex = 3
        Me.chkRMC.Text = "RMC"
        Me.chkRMC.UseVisualStyleBackColor = True
        '
        'cmbRMCmode
        '
        Me.cmbRMCmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRMCmode.FormattingEnabled = True
        Me.cmbRMCmode.Location = New System.Drawing.Point(85, 57)
        Me.cmbRMCmode.Name = "cmbRMCmode"
        Me.cmbRMCmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbRMCmode.TabIndex = 4
        Me.cmbRMCmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbRMCmode.SelectedIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(22, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 15)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "Nav. status"
        '
        'cmbNavStatRMC
        '
        Me.cmbNavStatRMC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNavStatRMC.FormattingEnabled = True
        Me.cmbNavStatRMC.Location = New System.Drawing.Point(85, 80)
        Me.cmbNavStatRMC.Name = "cmbNavStatRMC"
        Me.cmbNavStatRMC.Size = New System.Drawing.Size(70, 23)
        Me.cmbNavStatRMC.TabIndex = 6
        Me.cmbNavStatRMC.Items.AddRange(New Object() {"S", "C", "U", "V"})
        Me.cmbNavStatRMC.SelectedIndex = 0
        '
        'chkVTG
        '
        Me.chkVTG.AutoSize = True
        Me.chkVTG.Checked = True
        Me.chkVTG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVTG.Location = New System.Drawing.Point(10, 104)
        Me.chkVTG.Name = "chkVTG"
        Me.chkVTG.Size = New System.Drawing.Size(50, 19)
        Me.chkVTG.TabIndex = 7
        Me.chkVTG.Text = "VTG"
        Me.chkVTG.UseVisualStyleBackColor = True
        '
        'cmbVTGmode
        '
        Me.cmbVTGmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVTGmode.FormattingEnabled = True
        Me.cmbVTGmode.Location = New System.Drawing.Point(85, 103)
        Me.cmbVTGmode.Name = "cmbVTGmode"
        Me.cmbVTGmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbVTGmode.TabIndex = 8
        Me.cmbVTGmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbVTGmode.SelectedIndex = 0
        '
        'chkZDA
        '
        Me.chkZDA.AutoSize = True
        Me.chkZDA.Location = New System.Drawing.Point(10, 127)
        Me.chkZDA.Name = "chkZDA"
        Me.chkZDA.Size = New System.Drawing.Size(50, 19)
        Me.chkZDA.TabIndex = 9
        Me.chkZDA.Text = "ZDA"
        Me.chkZDA.UseVisualStyleBackColor = True
        '
        'chkGGA
        '
        Me.chkGGA.AutoSize = True
        Me.chkGGA.Checked = True
        Me.chkGGA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGGA.Location = New System.Drawing.Point(10, 150)
        Me.chkGGA.Name = "chkGGA"
        Me.chkGGA.Size = New System.Drawing.Size(50, 19)
        Me.chkGGA.TabIndex = 10
        Me.chkGGA.Text = "GGA"
        Me.chkGGA.UseVisualStyleBackColor = True
        '
        'cmbGGAmode
        '
        Me.cmbGGAmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGGAmode.FormattingEnabled = True
        Me.cmbGGAmode.Location = New System.Drawing.Point(85, 149)
        Me.cmbGGAmode.Name = "cmbGGAmode"
        Me.cmbGGAmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbGGAmode.TabIndex = 11
        Me.cmbGGAmode.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbGGAmode.SelectedIndex = 1
        '
        'chkGSA
        '
        Me.chkGSA.AutoSize = True
        Me.chkGSA.Location = New System.Drawing.Point(10, 173)
        Me.chkGSA.Name = "chkGSA"
        Me.chkGSA.Size = New System.Drawing.Size(50, 19)
        Me.chkGSA.TabIndex = 12
        Me.chkGSA.Text = "GSA"
        Me.chkGSA.UseVisualStyleBackColor = True
        '
        'chkGSV
        '
        Me.chkGSV.AutoSize = True
        Me.chkGSV.Location = New System.Drawing.Point(10, 196)
        Me.chkGSV.Name = "chkGSV"
        Me.chkGSV.Size = New System.Drawing.Size(50, 19)
        Me.chkGSV.TabIndex = 13
        Me.chkGSV.Text = "GSV"
        Me.chkGSV.UseVisualStyleBackColor = True
        '
        'chkDTM
        '
        Me.chkDTM.AutoSize = True
        Me.chkDTM.Location = New System.Drawing.Point(10, 219)
        Me.chkDTM.Name = "chkDTM"
        Me.chkDTM.Size = New System.Drawing.Size(50, 19)
        Me.chkDTM.TabIndex = 14
        Me.chkDTM.Text = "DTM"
        Me.chkDTM.UseVisualStyleBackColor = True
        '
        'chkRMB
        '
        Me.chkRMB.AutoSize = True
        Me.chkRMB.Enabled = False
        Me.chkRMB.Location = New System.Drawing.Point(10, 242)
        Me.chkRMB.Name = "chkRMB"
        Me.chkRMB.Size = New System.Drawing.Size(50, 19)
        Me.chkRMB.TabIndex = 15
        Me.chkRMB.Text = "RMB"
        Me.chkRMB.UseVisualStyleBackColor = True
        '
        'cmbRMBmode
        '
        Me.cmbRMBmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRMBmode.Enabled = False
        Me.cmbRMBmode.FormattingEnabled = True
        Me.cmbRMBmode.Location = New System.Drawing.Point(85, 241)
        Me.cmbRMBmode.Name = "cmbRMBmode"
        Me.cmbRMBmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbRMBmode.TabIndex = 16
        Me.cmbRMBmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbRMBmode.SelectedIndex = 0
        '
        'chkXTE
        '
        Me.chkXTE.AutoSize = True
        Me.chkXTE.Enabled = False
        Me.chkXTE.Location = New System.Drawing.Point(10, 265)
        Me.chkXTE.Name = "chkXTE"
        Me.chkXTE.Size = New System.Drawing.Size(50, 19)
        Me.chkXTE.TabIndex = 17
        Me.chkXTE.Text = "XTE"
        Me.chkXTE.UseVisualStyleBackColor = True
        '
        'cmbXTEmode
        '
        Me.cmbXTEmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbXTEmode.Enabled = False
        Me.cmbXTEmode.FormattingEnabled = True
        Me.cmbXTEmode.Location = New System.Drawing.Point(85, 264)
        Me.cmbXTEmode.Name = "cmbXTEmode"
        Me.cmbXTEmode.Size = New System.Drawing.Size(45, 23)
        Me.cmbXTEmode.TabIndex = 18
        Me.cmbXTEmode.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11082), StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(11076), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(11064)})
        Me.cmbXTEmode.SelectedIndex = 0
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(22, 290)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(60, 15)
        Me.lblStatus.TabIndex = 19
        Me.lblStatus.Text = "Status"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(85, 287)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(45, 23)
        Me.cmbStatus.TabIndex = 20
        Me.cmbStatus.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
        Me.cmbStatus.SelectedIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.chkChecksum)
        Me.GroupBox3.Location = New System.Drawing.Point(526, 358)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 106)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Output"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(150, 64)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Talker"
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(10, 17)
        Me.optNative.Name = StringTable.Strings2.GetString(10270)
        Me.optNative.Size = New System.Drawing.Size(59, 19)
        Me.optNative.TabIndex = 0
        Me.optNative.TabStop = True
        Me.optNative.Text = "Native"
        Me.optNative.UseVisualStyleBackColor = True
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(10, 39)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(66, 19)
        Me.optP.TabIndex = 1
        Me.optP.Text = "Custom"
        Me.optP.UseVisualStyleBackColor = True
        '
        'strP
        '
        Me.strP.Location = New System.Drawing.Point(85, 38)
        Me.strP.Name = StringTable.Strings2.GetString(10238)
        Me.strP.Size = New System.Drawing.Size(57, 21)
        Me.strP.TabIndex = 2
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(18, 83)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(80, 19)
        Me.chkChecksum.TabIndex = 1
        Me.chkChecksum.Text = "Checksum"
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(10, 421)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(29, 15)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "Port"
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(50, 418)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(120, 23)
        Me.cmbSelectedPort.TabIndex = 11
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(10, 446)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(355, 428)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(49, 15)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Interval"
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(410, 425)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(60, 21)
        Me.tbInterval.TabIndex = 14
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(473, 428)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 15)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "s"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(180, 417)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 16
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(250, 417)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 17
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(104, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = "tsFloat"
        Me.tsFloat.Size = New System.Drawing.Size(100, 22)
        Me.tsFloat.Text = "Float"
        '
        'tsDock
        '
        Me.tsDock.Name = "tsDock"
        Me.tsDock.Size = New System.Drawing.Size(100, 22)
        Me.tsDock.Text = "Dock"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(97, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Size = New System.Drawing.Size(100, 22)
        Me.tsClose.Text = "Close"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = True
        '
        'BaseGpsTimer
        '
        Me.BaseGpsTimer.Interval = 1000
        '
        'BaseUpdateTimer
        '
        Me.BaseUpdateTimer.Interval = 1000
        '
        'BaseGPS
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tbDesc)
        Me.Controls.Add(Me.tbRudder)
        Me.Controls.Add(Me.lblHiddenWPLFilePath)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.grpAltitudeSimulation)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.gbSentences)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnStop)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Name = "BaseGPS"
        Me.Size = New System.Drawing.Size(695, 575)
        Me.Tag = StringTable.Strings2.GetString(8330)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbSentences.ResumeLayout(False)
        Me.gbSentences.PerformLayout()
        Me.tabSatWAAS.ResumeLayout(False)
        Me.tabSatWAAS.PerformLayout()
        Me.tabSatGPS.ResumeLayout(False)
        Me.tabSatGPS.PerformLayout()
        Me.tabSatellites.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.grpAltitudeSimulation.ResumeLayout(False)
        Me.grpAltitudeSimulation.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.udPosUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udUTCOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAltIncreaseSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAltIncreaseMetersMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAltLevelSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAltDecreaseSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAltDecreaseMetersMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbPdop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbHdop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbVdop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
