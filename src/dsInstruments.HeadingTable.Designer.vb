Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtHeadingDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtHeadingRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columnudHeading As Global.System.Data.DataColumn

        Private columnudHeadingMagnetic As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnudMagDev As Global.System.Data.DataColumn

        Private columnudMagVar As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnudROT As Global.System.Data.DataColumn

        Private columnchkRSA As Global.System.Data.DataColumn

        Private columncmbRSArudder As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columnchkTHS As Global.System.Data.DataColumn

        Private columncmbTHSmode As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columnchkCopyFromSU As Global.System.Data.DataColumn

        Private columnchkDynamic As Global.System.Data.DataColumn

        Private columnoptEastDev As Global.System.Data.DataColumn

        Private columnoptEastVar As Global.System.Data.DataColumn

        Private columnoptWestDev As Global.System.Data.DataColumn

        Private columnoptWestVar As Global.System.Data.DataColumn

        Private columnchkHDG As Global.System.Data.DataColumn

        Private columnchkHDM As Global.System.Data.DataColumn

        Private columnchkHDT As Global.System.Data.DataColumn

        Private columnchkROT As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45106)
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
        Public ReadOnly Property udHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeading
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udHeadingMagneticColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeadingMagnetic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udMagDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMagDev
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMagVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudROT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRSA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRSArudderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRSArudder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkTHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTHS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbTHSmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTHSmode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCopyFromSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCopyFromSU
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDynamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDynamic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optEastDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptEastDev
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optEastVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptEastVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWestDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWestDev
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWestVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWestVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkHDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkHDMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkHDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkROT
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtHeadingRow
            Get
                Return CType(Me.Rows(index),dtHeadingRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtHeadingRow(ByVal row As dtHeadingRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtHeadingDataTable = CType(MyBase.Clone,dtHeadingDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtHeadingDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columnudHeading = MyBase.Columns("udHeading")
            Me.columnudHeadingMagnetic = MyBase.Columns("udHeadingMagnetic")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnudMagDev = MyBase.Columns("udMagDev")
            Me.columnudMagVar = MyBase.Columns("udMagVar")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnudROT = MyBase.Columns("udROT")
            Me.columnchkRSA = MyBase.Columns("chkRSA")
            Me.columncmbRSArudder = MyBase.Columns("cmbRSArudder")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkTHS = MyBase.Columns("chkTHS")
            Me.columncmbTHSmode = MyBase.Columns("cmbTHSmode")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnchkCopyFromSU = MyBase.Columns("chkCopyFromSU")
            Me.columnchkDynamic = MyBase.Columns("chkDynamic")
            Me.columnoptEastDev = MyBase.Columns("optEastDev")
            Me.columnoptEastVar = MyBase.Columns("optEastVar")
            Me.columnoptWestDev = MyBase.Columns("optWestDev")
            Me.columnoptWestVar = MyBase.Columns("optWestVar")
            Me.columnchkHDG = MyBase.Columns("chkHDG")
            Me.columnchkHDM = MyBase.Columns("chkHDM")
            Me.columnchkHDT = MyBase.Columns("chkHDT")
            Me.columnchkROT = MyBase.Columns("chkROT")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudHeading = New Global.System.Data.DataColumn("udHeading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeading)
            Me.columnudHeadingMagnetic = New Global.System.Data.DataColumn("udHeadingMagnetic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeadingMagnetic)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnudMagDev = New Global.System.Data.DataColumn("udMagDev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMagDev)
            Me.columnudMagVar = New Global.System.Data.DataColumn("udMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMagVar)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnudROT = New Global.System.Data.DataColumn("udROT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudROT)
            Me.columnchkRSA = New Global.System.Data.DataColumn("chkRSA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRSA)
            Me.columncmbRSArudder = New Global.System.Data.DataColumn("cmbRSArudder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRSArudder)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkTHS = New Global.System.Data.DataColumn("chkTHS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTHS)
            Me.columncmbTHSmode = New Global.System.Data.DataColumn("cmbTHSmode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbTHSmode)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnchkCopyFromSU = New Global.System.Data.DataColumn("chkCopyFromSU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCopyFromSU)
            Me.columnchkDynamic = New Global.System.Data.DataColumn("chkDynamic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDynamic)
            Me.columnoptEastDev = New Global.System.Data.DataColumn("optEastDev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptEastDev)
            Me.columnoptEastVar = New Global.System.Data.DataColumn("optEastVar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptEastVar)
            Me.columnoptWestDev = New Global.System.Data.DataColumn("optWestDev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWestDev)
            Me.columnoptWestVar = New Global.System.Data.DataColumn("optWestVar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWestVar)
            Me.columnchkHDG = New Global.System.Data.DataColumn("chkHDG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDG)
            Me.columnchkHDM = New Global.System.Data.DataColumn("chkHDM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDM)
            Me.columnchkHDT = New Global.System.Data.DataColumn("chkHDT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDT)
            Me.columnchkROT = New Global.System.Data.DataColumn("chkROT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkROT)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtHeadingRow() As dtHeadingRow
            Return CType(Me.NewRow,dtHeadingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtHeadingRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtHeadingRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtHeadingRow
        Inherits Global.System.Data.DataRow

        Private tabledtHeading As dtHeadingDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtHeading = CType(Me.Table,dtHeadingDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtHeading.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtHeading.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udHeading() As String
            Get
                If Me.IsNull(Me.tabledtHeading.udHeadingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udHeadingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udHeadingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udHeadingMagnetic() As String
            Get
                If Me.IsNull(Me.tabledtHeading.udHeadingMagneticColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udHeadingMagneticColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udHeadingMagneticColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtHeading.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMagDev() As String
            Get
                If Me.IsNull(Me.tabledtHeading.udMagDevColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udMagDevColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udMagDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMagVar() As String
            Get
                If Me.IsNull(Me.tabledtHeading.udMagVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udMagVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtHeading.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udROT() As String
            Get
                If Me.IsNull(Me.tabledtHeading.udROTColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udROTColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udROTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRSA() As String
            Get
                If Me.IsNull(Me.tabledtHeading.chkRSAColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkRSAColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkRSAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRSArudder() As String
            Get
                If Me.IsNull(Me.tabledtHeading.cmbRSArudderColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.cmbRSArudderColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.cmbRSArudderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTHS() As String
            Get
                If Me.IsNull(Me.tabledtHeading.chkTHSColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkTHSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkTHSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbTHSmode() As String
            Get
                If Me.IsNull(Me.tabledtHeading.cmbTHSmodeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.cmbTHSmodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.cmbTHSmodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCopyFromSU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkCopyFromSUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCopyFromSU' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkCopyFromSUColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDynamic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkDynamicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDynamic' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkDynamicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optEastDev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optEastDevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optEastDev' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optEastDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optEastVar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optEastVarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optEastVar' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optEastVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWestDev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optWestDevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWestDev' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optWestDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWestVar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optWestVarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWestVar' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optWestVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDG' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDM' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkHDTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkHDT' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkHDTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkROT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.chkROTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkROT' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.chkROTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optNative' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtHeading.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtHeading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHeading.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtHeading.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.IDColumn) = value
            End Set
        End Property

    End Class

End Class
