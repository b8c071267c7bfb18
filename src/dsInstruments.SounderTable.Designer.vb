Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSounderDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtSounderRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columnchkDBK As Global.System.Data.DataColumn

        Private columnchkDBS As Global.System.Data.DataColumn

        Private columnchkDBT As Global.System.Data.DataColumn

        Private columnchkDPT As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columnudDepth As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnudMaxRange As Global.System.Data.DataColumn

        Private columnudOffset As Global.System.Data.DataColumn

        Private columnudRandomVar As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columnoptToKeel As Global.System.Data.DataColumn

        Private columnoptToWaterline As Global.System.Data.DataColumn

        Private columnoptFathoms As Global.System.Data.DataColumn

        Private columnoptFeet As Global.System.Data.DataColumn

        Private columnoptMeters As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45146)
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
        Public ReadOnly Property chkDBKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDBTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDPT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudDepth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udMaxRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMaxRange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRandomVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optToKeelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptToKeel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optToWaterlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptToWaterline
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFathomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFathoms
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFeet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optMetersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptMeters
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
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSounderRow
            Get
                Return CType(Me.Rows(index),dtSounderRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSounderRow(ByVal row As dtSounderRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSounderDataTable = CType(MyBase.Clone,dtSounderDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSounderDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columnchkDBK = MyBase.Columns("chkDBK")
            Me.columnchkDBS = MyBase.Columns("chkDBS")
            Me.columnchkDBT = MyBase.Columns("chkDBT")
            Me.columnchkDPT = MyBase.Columns("chkDPT")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnudDepth = MyBase.Columns("udDepth")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnudMaxRange = MyBase.Columns("udMaxRange")
            Me.columnudOffset = MyBase.Columns("udOffset")
            Me.columnudRandomVar = MyBase.Columns("udRandomVar")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptToKeel = MyBase.Columns("optToKeel")
            Me.columnoptToWaterline = MyBase.Columns("optToWaterline")
            Me.columnoptFathoms = MyBase.Columns("optFathoms")
            Me.columnoptFeet = MyBase.Columns("optFeet")
            Me.columnoptMeters = MyBase.Columns("optMeters")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnchkDBK = New Global.System.Data.DataColumn("chkDBK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBK)
            Me.columnchkDBS = New Global.System.Data.DataColumn("chkDBS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBS)
            Me.columnchkDBT = New Global.System.Data.DataColumn("chkDBT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBT)
            Me.columnchkDPT = New Global.System.Data.DataColumn("chkDPT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDPT)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnudDepth = New Global.System.Data.DataColumn("udDepth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudDepth)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnudMaxRange = New Global.System.Data.DataColumn("udMaxRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMaxRange)
            Me.columnudOffset = New Global.System.Data.DataColumn("udOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOffset)
            Me.columnudRandomVar = New Global.System.Data.DataColumn("udRandomVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRandomVar)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptToKeel = New Global.System.Data.DataColumn("optToKeel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToKeel)
            Me.columnoptToWaterline = New Global.System.Data.DataColumn("optToWaterline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToWaterline)
            Me.columnoptFathoms = New Global.System.Data.DataColumn("optFathoms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFathoms)
            Me.columnoptFeet = New Global.System.Data.DataColumn("optFeet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFeet)
            Me.columnoptMeters = New Global.System.Data.DataColumn("optMeters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptMeters)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSounderRow() As dtSounderRow
            Return CType(Me.NewRow,dtSounderRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSounderRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSounderRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSounderRow
        Inherits Global.System.Data.DataRow

        Private tabledtSounder As dtSounderDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSounder = CType(Me.Table,dtSounderDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtSounder.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtSounder.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBK' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBS' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDBTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDBT' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDBTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDPT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkDPTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDPT' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkDPTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udDepth() As String
            Get
                If Me.IsNull(Me.tabledtSounder.udDepthColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udDepthColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udDepthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtSounder.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMaxRange() As String
            Get
                If Me.IsNull(Me.tabledtSounder.udMaxRangeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udMaxRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udMaxRangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOffset() As String
            Get
                If Me.IsNull(Me.tabledtSounder.udOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udRandomVar() As String
            Get
                If Me.IsNull(Me.tabledtSounder.udRandomVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udRandomVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udRandomVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optToKeel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optToKeelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optToKeel' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optToKeelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optToWaterline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optToWaterlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optToWaterline' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optToWaterlineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFathoms() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optFathomsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFathoms' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optFathomsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFeet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optFeetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFeet' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optFeetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optMeters() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optMetersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optMeters' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtSounder.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSounder.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtSounder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSounder.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtSounder.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sntype() As String
            Get
                If Me.IsNull(Me.tabledtSounder.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.IDColumn) = value
            End Set
        End Property

    End Class

End Class
