Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtVelocityRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columnudOffset As Global.System.Data.DataColumn

        Private columnudGroundSpeedLong As Global.System.Data.DataColumn

        Private columnudGroundSpeedTrans As Global.System.Data.DataColumn

        Private columnudWaterSpeedLong As Global.System.Data.DataColumn

        Private columnudWaterSpeedTrans As Global.System.Data.DataColumn

        Private columnudSternSpeedGround As Global.System.Data.DataColumn

        Private columnudSternSpeedWater As Global.System.Data.DataColumn

        Private columnudTrip As Global.System.Data.DataColumn

        Private columnudTotal As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnchkVHW As Global.System.Data.DataColumn

        Private columnchkVLW As Global.System.Data.DataColumn

        Private columnchkVBW As Global.System.Data.DataColumn

        Private columncmbGroundSpeedValid As Global.System.Data.DataColumn

        Private columncmbWaterspeedValid As Global.System.Data.DataColumn

        Private columncmbSternSpeedGroundValid As Global.System.Data.DataColumn

        Private columncmbSternSpeedWaterValid As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45168)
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
        Public ReadOnly Property udOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udGroundSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedLong
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udGroundSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedTrans
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedLong
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedTrans
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udSternSpeedGroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedGround
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udSternSpeedWaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedWater
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udTripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTrip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVHWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVHW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVLWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVLW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVBWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVBW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGroundSpeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGroundSpeedValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbWaterspeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbWaterspeedValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSternSpeedGroundValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedGroundValid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSternSpeedWaterValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedWaterValid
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
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtVelocityRow
            Get
                Return CType(Me.Rows(index),dtVelocityRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtVelocityRow(ByVal row As dtVelocityRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtVelocityDataTable = CType(MyBase.Clone,dtVelocityDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtVelocityDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columnudOffset = MyBase.Columns("udOffset")
            Me.columnudGroundSpeedLong = MyBase.Columns("udGroundSpeedLong")
            Me.columnudGroundSpeedTrans = MyBase.Columns("udGroundSpeedTrans")
            Me.columnudWaterSpeedLong = MyBase.Columns("udWaterSpeedLong")
            Me.columnudWaterSpeedTrans = MyBase.Columns("udWaterSpeedTrans")
            Me.columnudSternSpeedGround = MyBase.Columns("udSternSpeedGround")
            Me.columnudSternSpeedWater = MyBase.Columns("udSternSpeedWater")
            Me.columnudTrip = MyBase.Columns("udTrip")
            Me.columnudTotal = MyBase.Columns("udTotal")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkVHW = MyBase.Columns("chkVHW")
            Me.columnchkVLW = MyBase.Columns("chkVLW")
            Me.columnchkVBW = MyBase.Columns("chkVBW")
            Me.columncmbGroundSpeedValid = MyBase.Columns("cmbGroundSpeedValid")
            Me.columncmbWaterspeedValid = MyBase.Columns("cmbWaterspeedValid")
            Me.columncmbSternSpeedGroundValid = MyBase.Columns("cmbSternSpeedGroundValid")
            Me.columncmbSternSpeedWaterValid = MyBase.Columns("cmbSternSpeedWaterValid")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudOffset = New Global.System.Data.DataColumn("udOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOffset)
            Me.columnudGroundSpeedLong = New Global.System.Data.DataColumn("udGroundSpeedLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudGroundSpeedLong)
            Me.columnudGroundSpeedTrans = New Global.System.Data.DataColumn("udGroundSpeedTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudGroundSpeedTrans)
            Me.columnudWaterSpeedLong = New Global.System.Data.DataColumn("udWaterSpeedLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWaterSpeedLong)
            Me.columnudWaterSpeedTrans = New Global.System.Data.DataColumn("udWaterSpeedTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWaterSpeedTrans)
            Me.columnudSternSpeedGround = New Global.System.Data.DataColumn("udSternSpeedGround", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSternSpeedGround)
            Me.columnudSternSpeedWater = New Global.System.Data.DataColumn("udSternSpeedWater", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSternSpeedWater)
            Me.columnudTrip = New Global.System.Data.DataColumn("udTrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudTrip)
            Me.columnudTotal = New Global.System.Data.DataColumn("udTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudTotal)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkVHW = New Global.System.Data.DataColumn("chkVHW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVHW)
            Me.columnchkVLW = New Global.System.Data.DataColumn("chkVLW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVLW)
            Me.columnchkVBW = New Global.System.Data.DataColumn("chkVBW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVBW)
            Me.columncmbGroundSpeedValid = New Global.System.Data.DataColumn("cmbGroundSpeedValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGroundSpeedValid)
            Me.columncmbWaterspeedValid = New Global.System.Data.DataColumn("cmbWaterspeedValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbWaterspeedValid)
            Me.columncmbSternSpeedGroundValid = New Global.System.Data.DataColumn("cmbSternSpeedGroundValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSternSpeedGroundValid)
            Me.columncmbSternSpeedWaterValid = New Global.System.Data.DataColumn("cmbSternSpeedWaterValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSternSpeedWaterValid)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtVelocityRow() As dtVelocityRow
            Return CType(Me.NewRow,dtVelocityRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtVelocityRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtVelocityRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtVelocityRow
        Inherits Global.System.Data.DataRow

        Private tabledtVelocity As dtVelocityDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtVelocity = CType(Me.Table,dtVelocityDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOffset() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udGroundSpeedLong() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udGroundSpeedLongColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedLongColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udGroundSpeedLongColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udGroundSpeedTrans() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udGroundSpeedTransColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedTransColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udGroundSpeedTransColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterSpeedLong() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udWaterSpeedLongColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedLongColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedLongColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterSpeedTrans() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udWaterSpeedTransColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedTransColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedTransColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSternSpeedGround() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udSternSpeedGroundColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedGroundColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udSternSpeedGroundColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSternSpeedWater() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udSternSpeedWaterColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedWaterColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udSternSpeedWaterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTrip() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udTripColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udTripColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udTripColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTotal() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.udTotalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udTotalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVHW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVHWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVHW' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.chkVHWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVLW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVLWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVLW' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.chkVLWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVBW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVBWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVBW' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.chkVBWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGroundSpeedValid() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.cmbGroundSpeedValidColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbGroundSpeedValidColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.cmbGroundSpeedValidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbWaterspeedValid() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.cmbWaterspeedValidColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbWaterspeedValidColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.cmbWaterspeedValidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedGroundValid() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedWaterValid() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtVelocity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVelocity.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtVelocity.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.IDColumn) = value
            End Set
        End Property

    End Class

End Class
