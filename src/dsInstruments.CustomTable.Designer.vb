Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCustomDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtCustomRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columntbAlt As Global.System.Data.DataColumn

        Private columnchkBurstMode As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columntbCourse As Global.System.Data.DataColumn

        Private columncmbAvailableGps As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columntbLat As Global.System.Data.DataColumn

        Private columntbLon As Global.System.Data.DataColumn

        Private columntbRudder As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columntbVelocity As Global.System.Data.DataColumn

        Private columnchkControlCenter As Global.System.Data.DataColumn

        Private columnchkGps As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45192)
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
        Public ReadOnly Property tbTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAlt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkBurstModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkBurstMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCourse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbAvailableGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbAvailableGps
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbRudderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbRudder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkControlCenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkControlCenter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGps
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtCustomRow
            Get
                Return CType(Me.Rows(index),dtCustomRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtCustomRow(ByVal row As dtCustomRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtCustomDataTable = CType(MyBase.Clone,dtCustomDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtCustomDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columntbAlt = MyBase.Columns("tbAlt")
            Me.columnchkBurstMode = MyBase.Columns("chkBurstMode")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columntbCourse = MyBase.Columns("tbCourse")
            Me.columncmbAvailableGps = MyBase.Columns("cmbAvailableGps")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columntbLat = MyBase.Columns("tbLat")
            Me.columntbLon = MyBase.Columns("tbLon")
            Me.columntbRudder = MyBase.Columns("tbRudder")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columntbVelocity = MyBase.Columns("tbVelocity")
            Me.columnchkControlCenter = MyBase.Columns("chkControlCenter")
            Me.columnchkGps = MyBase.Columns("chkGps")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columntbAlt = New Global.System.Data.DataColumn("tbAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAlt)
            Me.columnchkBurstMode = New Global.System.Data.DataColumn("chkBurstMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkBurstMode)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columntbCourse = New Global.System.Data.DataColumn("tbCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCourse)
            Me.columncmbAvailableGps = New Global.System.Data.DataColumn("cmbAvailableGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbAvailableGps)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columntbLat = New Global.System.Data.DataColumn("tbLat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLat)
            Me.columntbLon = New Global.System.Data.DataColumn("tbLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLon)
            Me.columntbRudder = New Global.System.Data.DataColumn("tbRudder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRudder)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columntbVelocity = New Global.System.Data.DataColumn("tbVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVelocity)
            Me.columnchkControlCenter = New Global.System.Data.DataColumn("chkControlCenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkControlCenter)
            Me.columnchkGps = New Global.System.Data.DataColumn("chkGps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGps)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtCustomRow() As dtCustomRow
            Return CType(Me.NewRow,dtCustomRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtCustomRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtCustomRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCustomRow
        Inherits Global.System.Data.DataRow

        Private tabledtCustom As dtCustomDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCustom = CType(Me.Table,dtCustomDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtCustom.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAlt() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbAltColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbAltColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbAltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkBurstMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtCustom.chkBurstModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkBurstMode' in table 'dtCustom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCustom.chkBurstModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtCustom.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtCustom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCustom.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCourse() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbCourseColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbCourseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbAvailableGps() As String
            Get
                If Me.IsNull(Me.tabledtCustom.cmbAvailableGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.cmbAvailableGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.cmbAvailableGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLat() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbLatColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbLatColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbLatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLon() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbLonColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbLonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbLonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRudder() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbRudderColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbRudderColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbRudderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtCustom.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtCustom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCustom.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVelocity() As String
            Get
                If Me.IsNull(Me.tabledtCustom.tbVelocityColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbVelocityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkControlCenter() As String
            Get
                If Me.IsNull(Me.tabledtCustom.chkControlCenterColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.chkControlCenterColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.chkControlCenterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGps() As String
            Get
                If Me.IsNull(Me.tabledtCustom.chkGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.chkGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.chkGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtCustom.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.IDColumn) = value
            End Set
        End Property

    End Class

End Class
