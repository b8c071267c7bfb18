Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)

        Private columnRadarId As Global.System.Data.DataColumn

        Private columnDegreesInput1 As Global.System.Data.DataColumn

        Private columnDegreesInput2 As Global.System.Data.DataColumn

        Private columndtpUtc As Global.System.Data.DataColumn

        Private columnUtcOffset As Global.System.Data.DataColumn

        Private columnTargetNumber As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnLabel As Global.System.Data.DataColumn

        Private columnReferenceTarget As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnTargetType As Global.System.Data.DataColumn

        Private columnCpaDistance As Global.System.Data.DataColumn

        Private columnCpaTime As Global.System.Data.DataColumn

        Private columnBearing As Global.System.Data.DataColumn

        Private columnBearingRef As Global.System.Data.DataColumn

        Private columnCourse As Global.System.Data.DataColumn

        Private columnCourseRef As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnSpeed As Global.System.Data.DataColumn

        Private columnOptionII As Global.System.Data.DataColumn

        Private columnOptionRA As Global.System.Data.DataColumn

        Private columnOptionP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnchkTLL As Global.System.Data.DataColumn

        Private columnchkTTM As Global.System.Data.DataColumn

        Private columnchkTLB As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnchkLinkGps As Global.System.Data.DataColumn

        Private columncmbGps As Global.System.Data.DataColumn

        Private columnchkOwnVesselLinkGps As Global.System.Data.DataColumn

        Private columncmbOwnVesselGps As Global.System.Data.DataColumn

        Private columnudOwnCourse As Global.System.Data.DataColumn

        Private columnudOwnSpeed As Global.System.Data.DataColumn

        Private columnOwnVesselDegreesInputBox1 As Global.System.Data.DataColumn

        Private columnOwnVesselDegreesInputBox2 As Global.System.Data.DataColumn

        Private columncmbOwnVesselCourseRef As Global.System.Data.DataColumn

        Private columncmbOwnVesselSpeedRef As Global.System.Data.DataColumn

        Private columnudOwnSet As Global.System.Data.DataColumn

        Private columnudOwnDrift As Global.System.Data.DataColumn

        Private columnchkOsd As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45128)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RadarIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadarId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInput1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInput1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInput2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInput2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtpUtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpUtc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UtcOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtcOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenceTargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceTarget
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpaDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpaDistance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpaTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpaTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBearing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BearingRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBearingRef
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CourseRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourseRef
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptionIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptionRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptionPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkTLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTLL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkTTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTTM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkTLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTLB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLinkGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLinkGps
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGps
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOwnVesselLinkGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOwnVesselLinkGps
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOwnVesselGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOwnVesselGps
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOwnCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOwnCourse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOwnSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOwnSpeed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnVesselDegreesInputBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnVesselDegreesInputBox1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnVesselDegreesInputBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnVesselDegreesInputBox2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOwnVesselCourseRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOwnVesselCourseRef
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOwnVesselSpeedRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOwnVesselSpeedRef
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOwnSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOwnSet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOwnDriftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOwnDrift
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOsd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRadarRow
            Get
                Return CType(Me.Rows(index),dtRadarRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRadarRow(ByVal row As dtRadarRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRadarDataTable = CType(MyBase.Clone,dtRadarDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRadarDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRadarId = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columnDegreesInput1 = MyBase.Columns("DegreesInput1")
            Me.columnDegreesInput2 = MyBase.Columns("DegreesInput2")
            Me.columndtpUtc = MyBase.Columns("dtpUtc")
            Me.columnUtcOffset = MyBase.Columns("UtcOffset")
            Me.columnTargetNumber = MyBase.Columns("TargetNumber")
            Me.columnName = MyBase.Columns(StringTable.Strings2.GetString(5766))
            Me.columnLabel = MyBase.Columns("Label")
            Me.columnReferenceTarget = MyBase.Columns("ReferenceTarget")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTargetType = MyBase.Columns("TargetType")
            Me.columnCpaDistance = MyBase.Columns("CpaDistance")
            Me.columnCpaTime = MyBase.Columns("CpaTime")
            Me.columnBearing = MyBase.Columns("Bearing")
            Me.columnBearingRef = MyBase.Columns("BearingRef")
            Me.columnCourse = MyBase.Columns("Course")
            Me.columnCourseRef = MyBase.Columns("CourseRef")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnSpeed = MyBase.Columns("Speed")
            Me.columnOptionII = MyBase.Columns("OptionII")
            Me.columnOptionRA = MyBase.Columns("OptionRA")
            Me.columnOptionP = MyBase.Columns("OptionP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkTLL = MyBase.Columns("chkTLL")
            Me.columnchkTTM = MyBase.Columns("chkTTM")
            Me.columnchkTLB = MyBase.Columns("chkTLB")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnchkLinkGps = MyBase.Columns("chkLinkGps")
            Me.columncmbGps = MyBase.Columns("cmbGps")
            Me.columnchkOwnVesselLinkGps = MyBase.Columns("chkOwnVesselLinkGps")
            Me.columncmbOwnVesselGps = MyBase.Columns("cmbOwnVesselGps")
            Me.columnudOwnCourse = MyBase.Columns("udOwnCourse")
            Me.columnudOwnSpeed = MyBase.Columns("udOwnSpeed")
            Me.columnOwnVesselDegreesInputBox1 = MyBase.Columns("OwnVesselDegreesInputBox1")
            Me.columnOwnVesselDegreesInputBox2 = MyBase.Columns("OwnVesselDegreesInputBox2")
            Me.columncmbOwnVesselCourseRef = MyBase.Columns("cmbOwnVesselCourseRef")
            Me.columncmbOwnVesselSpeedRef = MyBase.Columns("cmbOwnVesselSpeedRef")
            Me.columnudOwnSet = MyBase.Columns("udOwnSet")
            Me.columnudOwnDrift = MyBase.Columns("udOwnDrift")
            Me.columnchkOsd = MyBase.Columns("chkOsd")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRadarId = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarId)
            Me.columnDegreesInput1 = New Global.System.Data.DataColumn("DegreesInput1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInput1)
            Me.columnDegreesInput2 = New Global.System.Data.DataColumn("DegreesInput2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInput2)
            Me.columndtpUtc = New Global.System.Data.DataColumn("dtpUtc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpUtc)
            Me.columnUtcOffset = New Global.System.Data.DataColumn("UtcOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtcOffset)
            Me.columnTargetNumber = New Global.System.Data.DataColumn("TargetNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetNumber)
            Me.columnName = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(5766), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnLabel = New Global.System.Data.DataColumn("Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel)
            Me.columnReferenceTarget = New Global.System.Data.DataColumn("ReferenceTarget", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceTarget)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTargetType = New Global.System.Data.DataColumn("TargetType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetType)
            Me.columnCpaDistance = New Global.System.Data.DataColumn("CpaDistance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpaDistance)
            Me.columnCpaTime = New Global.System.Data.DataColumn("CpaTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpaTime)
            Me.columnBearing = New Global.System.Data.DataColumn("Bearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBearing)
            Me.columnBearingRef = New Global.System.Data.DataColumn("BearingRef", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBearingRef)
            Me.columnCourse = New Global.System.Data.DataColumn("Course", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourse)
            Me.columnCourseRef = New Global.System.Data.DataColumn("CourseRef", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseRef)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnSpeed = New Global.System.Data.DataColumn("Speed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeed)
            Me.columnOptionII = New Global.System.Data.DataColumn("OptionII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionII)
            Me.columnOptionRA = New Global.System.Data.DataColumn("OptionRA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionRA)
            Me.columnOptionP = New Global.System.Data.DataColumn("OptionP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkTLL = New Global.System.Data.DataColumn("chkTLL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTLL)
            Me.columnchkTTM = New Global.System.Data.DataColumn("chkTTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTTM)
            Me.columnchkTLB = New Global.System.Data.DataColumn("chkTLB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTLB)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnchkLinkGps = New Global.System.Data.DataColumn("chkLinkGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLinkGps)
            Me.columncmbGps = New Global.System.Data.DataColumn("cmbGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGps)
            Me.columnchkOwnVesselLinkGps = New Global.System.Data.DataColumn("chkOwnVesselLinkGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkOwnVesselLinkGps)
            Me.columncmbOwnVesselGps = New Global.System.Data.DataColumn("cmbOwnVesselGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbOwnVesselGps)
            Me.columnudOwnCourse = New Global.System.Data.DataColumn("udOwnCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOwnCourse)
            Me.columnudOwnSpeed = New Global.System.Data.DataColumn("udOwnSpeed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOwnSpeed)
            Me.columnOwnVesselDegreesInputBox1 = New Global.System.Data.DataColumn("OwnVesselDegreesInputBox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnVesselDegreesInputBox1)
            Me.columnOwnVesselDegreesInputBox2 = New Global.System.Data.DataColumn("OwnVesselDegreesInputBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnVesselDegreesInputBox2)
            Me.columncmbOwnVesselCourseRef = New Global.System.Data.DataColumn("cmbOwnVesselCourseRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbOwnVesselCourseRef)
            Me.columncmbOwnVesselSpeedRef = New Global.System.Data.DataColumn("cmbOwnVesselSpeedRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbOwnVesselSpeedRef)
            Me.columnudOwnSet = New Global.System.Data.DataColumn("udOwnSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOwnSet)
            Me.columnudOwnDrift = New Global.System.Data.DataColumn("udOwnDrift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOwnDrift)
            Me.columnchkOsd = New Global.System.Data.DataColumn("chkOsd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkOsd)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRadarRow() As dtRadarRow
            Return CType(Me.NewRow,dtRadarRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRadarRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRadarRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRadarRow
        Inherits Global.System.Data.DataRow

        Private tabledtRadar As dtRadarDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRadar = CType(Me.Table,dtRadarDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RadarId() As String
            Get
                If Me.IsNull(Me.tabledtRadar.RadarIdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.RadarIdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.RadarIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInput1() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DegreesInput1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInput1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInput1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInput2() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DegreesInput2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInput2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInput2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtpUtc() As String
            Get
                If Me.IsNull(Me.tabledtRadar.dtpUtcColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.dtpUtcColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.dtpUtcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UtcOffset() As String
            Get
                If Me.IsNull(Me.tabledtRadar.UtcOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.UtcOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.UtcOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetNumber() As String
            Get
                If Me.IsNull(Me.tabledtRadar.TargetNumberColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.TargetNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.TargetNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtRadar.NameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label() As String
            Get
                If Me.IsNull(Me.tabledtRadar.LabelColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.LabelColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.LabelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferenceTarget() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.ReferenceTargetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceTarget' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.ReferenceTargetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.TargetTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetType' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.TargetTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpaDistance() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CpaDistanceColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CpaDistanceColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CpaDistanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpaTime() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CpaTimeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CpaTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CpaTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bearing() As String
            Get
                If Me.IsNull(Me.tabledtRadar.BearingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.BearingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.BearingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BearingRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.BearingRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BearingRef' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.BearingRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Course() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CourseColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CourseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CourseRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.CourseRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourseRef' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.CourseRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DistanceColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DistanceColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DistanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Speed() As String
            Get
                If Me.IsNull(Me.tabledtRadar.SpeedColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.SpeedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.SpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionII' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionRA' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionP' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtRadar.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTLL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTLLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkTLL' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTLLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTTM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTTMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkTTM' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTLB() As String
            Get
                If Me.IsNull(Me.tabledtRadar.chkTLBColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.chkTLBColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkTLBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtRadar.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLinkGps() As String
            Get
                If Me.IsNull(Me.tabledtRadar.chkLinkGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.chkLinkGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkLinkGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGps() As String
            Get
                If Me.IsNull(Me.tabledtRadar.cmbGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOwnVesselLinkGps() As String
            Get
                If Me.IsNull(Me.tabledtRadar.chkOwnVesselLinkGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.chkOwnVesselLinkGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkOwnVesselLinkGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOwnVesselGps() As String
            Get
                If Me.IsNull(Me.tabledtRadar.cmbOwnVesselGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbOwnVesselGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbOwnVesselGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOwnCourse() As String
            Get
                If Me.IsNull(Me.tabledtRadar.udOwnCourseColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.udOwnCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.udOwnCourseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOwnSpeed() As String
            Get
                If Me.IsNull(Me.tabledtRadar.udOwnSpeedColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.udOwnSpeedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.udOwnSpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnVesselDegreesInputBox1() As String
            Get
                If Me.IsNull(Me.tabledtRadar.OwnVesselDegreesInputBox1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.OwnVesselDegreesInputBox1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.OwnVesselDegreesInputBox1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnVesselDegreesInputBox2() As String
            Get
                If Me.IsNull(Me.tabledtRadar.OwnVesselDegreesInputBox2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.OwnVesselDegreesInputBox2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.OwnVesselDegreesInputBox2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOwnVesselCourseRef() As String
            Get
                If Me.IsNull(Me.tabledtRadar.cmbOwnVesselCourseRefColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbOwnVesselCourseRefColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbOwnVesselCourseRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOwnVesselSpeedRef() As String
            Get
                If Me.IsNull(Me.tabledtRadar.cmbOwnVesselSpeedRefColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbOwnVesselSpeedRefColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbOwnVesselSpeedRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOwnSet() As String
            Get
                If Me.IsNull(Me.tabledtRadar.udOwnSetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.udOwnSetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.udOwnSetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOwnDrift() As String
            Get
                If Me.IsNull(Me.tabledtRadar.udOwnDriftColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.udOwnDriftColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.udOwnDriftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOsd() As String
            Get
                If Me.IsNull(Me.tabledtRadar.chkOsdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.chkOsdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkOsdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtRadar.RadarIdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.RadarIdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.RadarIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox1() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DegreesInput1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInput1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInput1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox2() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DegreesInput2Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInput2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInput2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udUTCOffset() As String
            Get
                If Me.IsNull(Me.tabledtRadar.UtcOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.UtcOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.UtcOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTargetNumber() As String
            Get
                If Me.IsNull(Me.tabledtRadar.TargetNumberColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.TargetNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.TargetNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbName() As String
            Get
                If Me.IsNull(Me.tabledtRadar.NameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLabel() As String
            Get
                If Me.IsNull(Me.tabledtRadar.LabelColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.LabelColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.LabelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkReferenceTarget() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.ReferenceTargetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkReferenceTarget' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.ReferenceTargetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbStatus' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.TargetTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbType' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.TargetTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCPADistance() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CpaDistanceColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CpaDistanceColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CpaDistanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCPATime() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CpaTimeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CpaTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CpaTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udBearing() As String
            Get
                If Me.IsNull(Me.tabledtRadar.BearingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.BearingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.BearingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbBearing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.BearingRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbBearing' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.BearingRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCourse() As String
            Get
                If Me.IsNull(Me.tabledtRadar.CourseColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.CourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.CourseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbCourse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.CourseRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbCourse' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.CourseRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udDistance() As String
            Get
                If Me.IsNull(Me.tabledtRadar.DistanceColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DistanceColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DistanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSpeed() As String
            Get
                If Me.IsNull(Me.tabledtRadar.SpeedColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.SpeedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.SpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optRA' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.OptionPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtRadar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.OptionPColumn) = value
            End Set
        End Property

    End Class

End Class
