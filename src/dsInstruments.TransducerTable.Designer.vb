Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtTransducerDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTransducerRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnchkXdr As Global.System.Data.DataColumn

        Private columnchkS1Active As Global.System.Data.DataColumn

        Private columntbS1Id As Global.System.Data.DataColumn

        Private columncmbS1Type As Global.System.Data.DataColumn

        Private columncmbS1Unit As Global.System.Data.DataColumn

        Private columnudS1Value As Global.System.Data.DataColumn

        Private columnchkS2Active As Global.System.Data.DataColumn

        Private columntbS2Id As Global.System.Data.DataColumn

        Private columncmbS2Type As Global.System.Data.DataColumn

        Private columncmbS2Unit As Global.System.Data.DataColumn

        Private columnudS2Value As Global.System.Data.DataColumn

        Private columnchkS3Active As Global.System.Data.DataColumn

        Private columntbS3Id As Global.System.Data.DataColumn

        Private columncmbS3Type As Global.System.Data.DataColumn

        Private columncmbS3Unit As Global.System.Data.DataColumn

        Private columnudS3Value As Global.System.Data.DataColumn

        Private columnchkS4Active As Global.System.Data.DataColumn

        Private columntbS4Id As Global.System.Data.DataColumn

        Private columncmbS4Type As Global.System.Data.DataColumn

        Private columncmbS4Unit As Global.System.Data.DataColumn

        Private columnudS4Value As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45212)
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
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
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
        Public ReadOnly Property chkXdrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkXdr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkS1ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkS1Active
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbS1IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbS1Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS1TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS1Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS1UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS1Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udS1ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudS1Value
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkS2ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkS2Active
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbS2IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbS2Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS2TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS2Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS2UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS2Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udS2ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudS2Value
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkS3ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkS3Active
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbS3IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbS3Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS3TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS3Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS3UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS3Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udS3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudS3Value
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkS4ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkS4Active
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbS4IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbS4Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS4TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS4Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbS4UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbS4Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udS4ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudS4Value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTransducerRow
            Get
                Return CType(Me.Rows(index),dtTransducerRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtTransducerRow(ByVal row As dtTransducerRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtTransducerDataTable = CType(MyBase.Clone,dtTransducerDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtTransducerDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkXdr = MyBase.Columns("chkXdr")
            Me.columnchkS1Active = MyBase.Columns("chkS1Active")
            Me.columntbS1Id = MyBase.Columns("tbS1Id")
            Me.columncmbS1Type = MyBase.Columns("cmbS1Type")
            Me.columncmbS1Unit = MyBase.Columns("cmbS1Unit")
            Me.columnudS1Value = MyBase.Columns("udS1Value")
            Me.columnchkS2Active = MyBase.Columns("chkS2Active")
            Me.columntbS2Id = MyBase.Columns("tbS2Id")
            Me.columncmbS2Type = MyBase.Columns("cmbS2Type")
            Me.columncmbS2Unit = MyBase.Columns("cmbS2Unit")
            Me.columnudS2Value = MyBase.Columns("udS2Value")
            Me.columnchkS3Active = MyBase.Columns("chkS3Active")
            Me.columntbS3Id = MyBase.Columns("tbS3Id")
            Me.columncmbS3Type = MyBase.Columns("cmbS3Type")
            Me.columncmbS3Unit = MyBase.Columns("cmbS3Unit")
            Me.columnudS3Value = MyBase.Columns("udS3Value")
            Me.columnchkS4Active = MyBase.Columns("chkS4Active")
            Me.columntbS4Id = MyBase.Columns("tbS4Id")
            Me.columncmbS4Type = MyBase.Columns("cmbS4Type")
            Me.columncmbS4Unit = MyBase.Columns("cmbS4Unit")
            Me.columnudS4Value = MyBase.Columns("udS4Value")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkXdr = New Global.System.Data.DataColumn("chkXdr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkXdr)
            Me.columnchkS1Active = New Global.System.Data.DataColumn("chkS1Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkS1Active)
            Me.columntbS1Id = New Global.System.Data.DataColumn("tbS1Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbS1Id)
            Me.columncmbS1Type = New Global.System.Data.DataColumn("cmbS1Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS1Type)
            Me.columncmbS1Unit = New Global.System.Data.DataColumn("cmbS1Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS1Unit)
            Me.columnudS1Value = New Global.System.Data.DataColumn("udS1Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudS1Value)
            Me.columnchkS2Active = New Global.System.Data.DataColumn("chkS2Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkS2Active)
            Me.columntbS2Id = New Global.System.Data.DataColumn("tbS2Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbS2Id)
            Me.columncmbS2Type = New Global.System.Data.DataColumn("cmbS2Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS2Type)
            Me.columncmbS2Unit = New Global.System.Data.DataColumn("cmbS2Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS2Unit)
            Me.columnudS2Value = New Global.System.Data.DataColumn("udS2Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudS2Value)
            Me.columnchkS3Active = New Global.System.Data.DataColumn("chkS3Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkS3Active)
            Me.columntbS3Id = New Global.System.Data.DataColumn("tbS3Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbS3Id)
            Me.columncmbS3Type = New Global.System.Data.DataColumn("cmbS3Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS3Type)
            Me.columncmbS3Unit = New Global.System.Data.DataColumn("cmbS3Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS3Unit)
            Me.columnudS3Value = New Global.System.Data.DataColumn("udS3Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudS3Value)
            Me.columnchkS4Active = New Global.System.Data.DataColumn("chkS4Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkS4Active)
            Me.columntbS4Id = New Global.System.Data.DataColumn("tbS4Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbS4Id)
            Me.columncmbS4Type = New Global.System.Data.DataColumn("cmbS4Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS4Type)
            Me.columncmbS4Unit = New Global.System.Data.DataColumn("cmbS4Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbS4Unit)
            Me.columnudS4Value = New Global.System.Data.DataColumn("udS4Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudS4Value)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtTransducerRow() As dtTransducerRow
            Return CType(Me.NewRow,dtTransducerRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtTransducerRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtTransducerRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTransducerRow
        Inherits Global.System.Data.DataRow

        Private tabledtTransducer As dtTransducerDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTransducer = CType(Me.Table,dtTransducerDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTransducer.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtTransducer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTransducer.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTransducer.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtTransducer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTransducer.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTransducer.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtTransducer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTransducer.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTransducer.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtTransducer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTransducer.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTransducer.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtTransducer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTransducer.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkXdr() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.chkXdrColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.chkXdrColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.chkXdrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkS1Active() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.chkS1ActiveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.chkS1ActiveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.chkS1ActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbS1Id() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbS1IdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbS1IdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbS1IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS1Type() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS1TypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS1TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS1TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS1Unit() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS1UnitColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS1UnitColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS1UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udS1Value() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.udS1ValueColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.udS1ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.udS1ValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkS2Active() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.chkS2ActiveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.chkS2ActiveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.chkS2ActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbS2Id() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbS2IdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbS2IdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbS2IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS2Type() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS2TypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS2TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS2TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS2Unit() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS2UnitColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS2UnitColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS2UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udS2Value() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.udS2ValueColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.udS2ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.udS2ValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkS3Active() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.chkS3ActiveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.chkS3ActiveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.chkS3ActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbS3Id() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbS3IdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbS3IdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbS3IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS3Type() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS3TypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS3TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS3TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS3Unit() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS3UnitColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS3UnitColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS3UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udS3Value() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.udS3ValueColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.udS3ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.udS3ValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkS4Active() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.chkS4ActiveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.chkS4ActiveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.chkS4ActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbS4Id() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.tbS4IdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.tbS4IdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.tbS4IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS4Type() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS4TypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS4TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS4TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbS4Unit() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.cmbS4UnitColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.cmbS4UnitColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.cmbS4UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udS4Value() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.udS4ValueColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.udS4ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.udS4ValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtTransducer.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTransducer.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTransducer.IDColumn) = value
            End Set
        End Property

    End Class

End Class
