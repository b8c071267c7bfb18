Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnDegreesInputBox1 As Global.System.Data.DataColumn

        Private columnDegreesInputBox2 As Global.System.Data.DataColumn

        Private columntbCourse As Global.System.Data.DataColumn

        Private columntbVelocity As Global.System.Data.DataColumn

        Private columntbAltitude As Global.System.Data.DataColumn

        Private columnDateTimePicker2 As Global.System.Data.DataColumn

        Private columnDateTimePicker1 As Global.System.Data.DataColumn

        Private columnudUTCOffset As Global.System.Data.DataColumn

        Private columntbMagVar As Global.System.Data.DataColumn

        Private columnlblEW As Global.System.Data.DataColumn

        Private columntbPDOP As Global.System.Data.DataColumn

        Private columntbHDOP As Global.System.Data.DataColumn

        Private columntbVDOP As Global.System.Data.DataColumn

        Private columntbHeight As Global.System.Data.DataColumn

        Private columntbSats As Global.System.Data.DataColumn

        Private columnoptFix0 As Global.System.Data.DataColumn

        Private columnoptFix1 As Global.System.Data.DataColumn

        Private columnoptFix2 As Global.System.Data.DataColumn

        Private columnrbNormal As Global.System.Data.DataColumn

        Private columnrbAuto As Global.System.Data.DataColumn

        Private columnrbNavigate As Global.System.Data.DataColumn

        Private columnrbSync As Global.System.Data.DataColumn

        Private columnchkGPS As Global.System.Data.DataColumn

        Private columnchkWAAS As Global.System.Data.DataColumn

        Private columntbBearing As Global.System.Data.DataColumn

        Private columntbDist As Global.System.Data.DataColumn

        Private columntbXTE As Global.System.Data.DataColumn

        Private columntbSteer As Global.System.Data.DataColumn

        Private columncmbselectedPort As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnchkGLL As Global.System.Data.DataColumn

        Private columnchkRMC As Global.System.Data.DataColumn

        Private columnchkVTG As Global.System.Data.DataColumn

        Private columnchkZDA As Global.System.Data.DataColumn

        Private columnchkGGA As Global.System.Data.DataColumn

        Private columnchkGSA As Global.System.Data.DataColumn

        Private columnchkGSV As Global.System.Data.DataColumn

        Private columnchkXTE As Global.System.Data.DataColumn

        Private columnchkRMB As Global.System.Data.DataColumn

        Private columnchkDTM As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columncmbGLLmode As Global.System.Data.DataColumn

        Private columncmbRMCmode As Global.System.Data.DataColumn

        Private columncmbVTGmode As Global.System.Data.DataColumn

        Private columncmbGGAmode As Global.System.Data.DataColumn

        Private columncmbXTEmode As Global.System.Data.DataColumn

        Private columncmbRMBmode As Global.System.Data.DataColumn

        Private columncmbStatus As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnudPosUpdate As Global.System.Data.DataColumn

        Private columnWPLFilePath As Global.System.Data.DataColumn

        Private columncmbNavStatRMC As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45070)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInputBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInputBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCourse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimePicker2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimePicker1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udUTCOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudUTCOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMagVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lblEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlblEW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbPDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbPDOP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHDOP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVDOP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSats
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix0
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbNormalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNormal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbAuto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbNavigateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNavigate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbSyncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSync
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkWAASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkWAAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbBearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbBearing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDist
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbXTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbXTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSteerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSteer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbselectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbselectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGLL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVTG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkZDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkZDA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGSA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGSVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGSV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkXTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkXTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDTM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGLLmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGLLmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRMCmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMCmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbVTGmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbVTGmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGGAmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGGAmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbXTEmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbXTEmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRMBmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMBmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udPosUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudPosUpdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPLFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWPLFilePath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbNavStatRMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNavStatRMC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optNativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptNative
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtGPSRow
            Get
                Return CType(Me.Rows(index),dtGPSRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtGPSRow(ByVal row As dtGPSRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDegreesInputBox1 = New Global.System.Data.DataColumn("DegreesInputBox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox1)
            Me.columnDegreesInputBox2 = New Global.System.Data.DataColumn("DegreesInputBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox2)
            Me.columntbCourse = New Global.System.Data.DataColumn("tbCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCourse)
            Me.columntbVelocity = New Global.System.Data.DataColumn("tbVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVelocity)
            Me.columntbAltitude = New Global.System.Data.DataColumn("tbAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltitude)
            Me.columnDateTimePicker2 = New Global.System.Data.DataColumn("DateTimePicker2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker2)
            Me.columnDateTimePicker1 = New Global.System.Data.DataColumn("DateTimePicker1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker1)
            Me.columnudUTCOffset = New Global.System.Data.DataColumn("udUTCOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudUTCOffset)
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnlblEW = New Global.System.Data.DataColumn("lblEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlblEW)
            Me.columntbPDOP = New Global.System.Data.DataColumn("tbPDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbPDOP)
            Me.columntbHDOP = New Global.System.Data.DataColumn("tbHDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbHDOP)
            Me.columntbVDOP = New Global.System.Data.DataColumn("tbVDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVDOP)
            Me.columntbHeight = New Global.System.Data.DataColumn("tbHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbHeight)
            Me.columntbSats = New Global.System.Data.DataColumn("tbSats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSats)
            Me.columnoptFix0 = New Global.System.Data.DataColumn("optFix0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix0)
            Me.columnoptFix1 = New Global.System.Data.DataColumn("optFix1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix1)
            Me.columnoptFix2 = New Global.System.Data.DataColumn("optFix2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix2)
            Me.columnrbNormal = New Global.System.Data.DataColumn("rbNormal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNormal)
            Me.columnrbAuto = New Global.System.Data.DataColumn("rbAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbAuto)
            Me.columnrbNavigate = New Global.System.Data.DataColumn("rbNavigate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNavigate)
            Me.columnrbSync = New Global.System.Data.DataColumn("rbSync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSync)
            Me.columnchkGPS = New Global.System.Data.DataColumn("chkGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGPS)
            Me.columnchkWAAS = New Global.System.Data.DataColumn("chkWAAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkWAAS)
            Me.columntbBearing = New Global.System.Data.DataColumn("tbBearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbBearing)
            Me.columntbDist = New Global.System.Data.DataColumn("tbDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDist)
            Me.columntbXTE = New Global.System.Data.DataColumn("tbXTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbXTE)
            Me.columntbSteer = New Global.System.Data.DataColumn("tbSteer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSteer)
            Me.columncmbselectedPort = New Global.System.Data.DataColumn("cmbselectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbselectedPort)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnchkGLL = New Global.System.Data.DataColumn("chkGLL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGLL)
            Me.columnchkRMC = New Global.System.Data.DataColumn("chkRMC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMC)
            Me.columnchkVTG = New Global.System.Data.DataColumn("chkVTG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVTG)
            Me.columnchkZDA = New Global.System.Data.DataColumn("chkZDA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkZDA)
            Me.columnchkGGA = New Global.System.Data.DataColumn("chkGGA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGGA)
            Me.columnchkGSA = New Global.System.Data.DataColumn("chkGSA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGSA)
            Me.columnchkGSV = New Global.System.Data.DataColumn("chkGSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGSV)
            Me.columnchkXTE = New Global.System.Data.DataColumn("chkXTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkXTE)
            Me.columnchkRMB = New Global.System.Data.DataColumn("chkRMB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMB)
            Me.columnchkDTM = New Global.System.Data.DataColumn("chkDTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDTM)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columncmbGLLmode = New Global.System.Data.DataColumn("cmbGLLmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGLLmode)
            Me.columncmbRMCmode = New Global.System.Data.DataColumn("cmbRMCmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMCmode)
            Me.columncmbVTGmode = New Global.System.Data.DataColumn("cmbVTGmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbVTGmode)
            Me.columncmbGGAmode = New Global.System.Data.DataColumn("cmbGGAmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGGAmode)
            Me.columncmbXTEmode = New Global.System.Data.DataColumn("cmbXTEmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbXTEmode)
            Me.columncmbRMBmode = New Global.System.Data.DataColumn("cmbRMBmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMBmode)
            Me.columncmbStatus = New Global.System.Data.DataColumn("cmbStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbStatus)
            Me.columnDescription = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57938), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnudPosUpdate = New Global.System.Data.DataColumn("udPosUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudPosUpdate)
            Me.columnWPLFilePath = New Global.System.Data.DataColumn("WPLFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPLFilePath)
            Me.columncmbNavStatRMC = New Global.System.Data.DataColumn("cmbNavStatRMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNavStatRMC)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGPSRow() As dtGPSRow
            Return CType(Me.NewRow,dtGPSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGPSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGPSRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGPSRow
        Inherits Global.System.Data.DataRow

        Private tabledtGPS As dtGPSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtGPS = CType(Me.Table,dtGPSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtGPS.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox1() As String
            Get
                If Me.IsNull(Me.tabledtGPS.DegreesInputBox1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DegreesInputBox1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox2() As String
            Get
                If Me.IsNull(Me.tabledtGPS.DegreesInputBox2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DegreesInputBox2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCourse() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbCourseColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbCourseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVelocity() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbVelocityColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbVelocityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAltitude() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbAltitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbAltitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbAltitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimePicker2() As String
            Get
                If Me.IsNull(Me.tabledtGPS.DateTimePicker2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimePicker1() As String
            Get
                If Me.IsNull(Me.tabledtGPS.DateTimePicker1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udUTCOffset() As String
            Get
                If Me.IsNull(Me.tabledtGPS.udUTCOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.udUTCOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.udUTCOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMagVar() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbMagVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbMagVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lblEW() As String
            Get
                If Me.IsNull(Me.tabledtGPS.lblEWColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.lblEWColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.lblEWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbPDOP() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbPDOPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbPDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbPDOPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHDOP() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbHDOPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbHDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbHDOPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVDOP() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbVDOPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbVDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbVDOPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHeight() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbHeightColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbHeightColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbHeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSats() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbSatsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbSatsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbSatsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix0() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.optFix0Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFix0' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.optFix0Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.optFix1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFix1' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.optFix1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix2() As String
            Get
                If Me.IsNull(Me.tabledtGPS.optFix2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.optFix2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.optFix2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNormal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.rbNormalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rbNormal' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbNormalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbAuto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.rbAutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rbAuto' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbAutoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNavigate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.rbNavigateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rbNavigate' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbNavigateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbSync() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.rbSyncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rbSync' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbSyncColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGPS() As String
            Get
                If Me.IsNull(Me.tabledtGPS.chkGPSColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkGPSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkWAAS() As String
            Get
                If Me.IsNull(Me.tabledtGPS.chkWAASColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkWAASColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkWAASColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbBearing() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbBearingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbBearingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbBearingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDist() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbDistColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbDistColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbDistColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbXTE() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbXTEColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbXTEColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbXTEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSteer() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbSteerColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbSteerColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbSteerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbselectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbselectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbselectedPort' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbselectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtGPS.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGLL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGLLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkGLL' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGLLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRMC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkRMCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkRMC' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVTG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkVTGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVTG' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkVTGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkZDA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkZDAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkZDA' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkZDAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGGA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGGAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkGGA' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGGAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGSA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGSAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkGSA' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGSAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGSV() As String
            Get
                If Me.IsNull(Me.tabledtGPS.chkGSVColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkGSVColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkGSVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkXTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkXTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkXTE' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkXTEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRMB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkRMBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkRMB' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDTM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkDTMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDTM' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkDTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGLLmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbGLLmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbGLLmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGLLmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRMCmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMCmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbRMCmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMCmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbVTGmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbVTGmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbVTGmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbVTGmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGGAmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbGGAmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbGGAmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGGAmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbXTEmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbXTEmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbXTEmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbXTEmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRMBmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMBmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbRMBmode' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMBmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbStatus' in table 'dtGPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                If Me.IsNull(Me.tabledtGPS.DescriptionColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udPosUpdate() As String
            Get
                If Me.IsNull(Me.tabledtGPS.udPosUpdateColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.udPosUpdateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.udPosUpdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WPLFilePath() As String
            Get
                If Me.IsNull(Me.tabledtGPS.WPLFilePathColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.WPLFilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.WPLFilePathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNavStatRMC() As String
            Get
                If Me.IsNull(Me.tabledtGPS.cmbNavStatRMCColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.cmbNavStatRMCColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.cmbNavStatRMCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As String
            Get
                If Me.IsNull(Me.tabledtGPS.optNativeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.optNativeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As String
            Get
                If Me.IsNull(Me.tabledtGPS.optPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.optPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtGPS.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtGPS.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.IDColumn) = value
            End Set
        End Property

    End Class

End Class
