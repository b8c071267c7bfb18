Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtWeatherRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columnchkMTW As Global.System.Data.DataColumn

        Private columnchkMWD As Global.System.Data.DataColumn

        Private columnchkMWV As Global.System.Data.DataColumn

        Private columnchkVWR As Global.System.Data.DataColumn

        Private columnchkVWT As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columnoptKM As Global.System.Data.DataColumn

        Private columnoptKnots As Global.System.Data.DataColumn

        Private columnoptMeters As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnudRandomVar As Global.System.Data.DataColumn

        Private columnudRandomWindShift As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnoptWI As Global.System.Data.DataColumn

        Private columnudWaterTemperature As Global.System.Data.DataColumn

        Private columnudWindAngle As Global.System.Data.DataColumn

        Private columnoptWindAngleRelative As Global.System.Data.DataColumn

        Private columnoptWindAngleTrue As Global.System.Data.DataColumn

        Private columnudWindSpeed As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45084)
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
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMTW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMWD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMWVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMWV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVWRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVWR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVWTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVWT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optKMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptKM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optKnotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptKnots
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optMetersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptMeters
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRandomVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomWindShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRandomWindShift
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterTemperature
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWindAngleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWindAngle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWindAngleRelativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWindAngleRelative
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWindAngleTrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWindAngleTrue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWindSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWindSpeed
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtWeatherRow
            Get
                Return CType(Me.Rows(index),dtWeatherRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtWeatherRow(ByVal row As dtWeatherRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtWeatherDataTable = CType(MyBase.Clone,dtWeatherDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtWeatherDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnchkMTW = MyBase.Columns("chkMTW")
            Me.columnchkMWD = MyBase.Columns("chkMWD")
            Me.columnchkMWV = MyBase.Columns("chkMWV")
            Me.columnchkVWR = MyBase.Columns("chkVWR")
            Me.columnchkVWT = MyBase.Columns("chkVWT")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnoptKM = MyBase.Columns("optKM")
            Me.columnoptKnots = MyBase.Columns("optKnots")
            Me.columnoptMeters = MyBase.Columns("optMeters")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnudRandomVar = MyBase.Columns("udRandomVar")
            Me.columnudRandomWindShift = MyBase.Columns("udRandomWindShift")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnoptWI = MyBase.Columns("optWI")
            Me.columnudWaterTemperature = MyBase.Columns("udWaterTemperature")
            Me.columnudWindAngle = MyBase.Columns("udWindAngle")
            Me.columnoptWindAngleRelative = MyBase.Columns("optWindAngleRelative")
            Me.columnoptWindAngleTrue = MyBase.Columns("optWindAngleTrue")
            Me.columnudWindSpeed = MyBase.Columns("udWindSpeed")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnchkMTW = New Global.System.Data.DataColumn("chkMTW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMTW)
            Me.columnchkMWD = New Global.System.Data.DataColumn("chkMWD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMWD)
            Me.columnchkMWV = New Global.System.Data.DataColumn("chkMWV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMWV)
            Me.columnchkVWR = New Global.System.Data.DataColumn("chkVWR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVWR)
            Me.columnchkVWT = New Global.System.Data.DataColumn("chkVWT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVWT)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnoptKM = New Global.System.Data.DataColumn("optKM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptKM)
            Me.columnoptKnots = New Global.System.Data.DataColumn("optKnots", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptKnots)
            Me.columnoptMeters = New Global.System.Data.DataColumn("optMeters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptMeters)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnudRandomVar = New Global.System.Data.DataColumn("udRandomVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRandomVar)
            Me.columnudRandomWindShift = New Global.System.Data.DataColumn("udRandomWindShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRandomWindShift)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnoptWI = New Global.System.Data.DataColumn("optWI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWI)
            Me.columnudWaterTemperature = New Global.System.Data.DataColumn("udWaterTemperature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWaterTemperature)
            Me.columnudWindAngle = New Global.System.Data.DataColumn("udWindAngle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWindAngle)
            Me.columnoptWindAngleRelative = New Global.System.Data.DataColumn("optWindAngleRelative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWindAngleRelative)
            Me.columnoptWindAngleTrue = New Global.System.Data.DataColumn("optWindAngleTrue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWindAngleTrue)
            Me.columnudWindSpeed = New Global.System.Data.DataColumn("udWindSpeed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWindSpeed)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtWeatherRow() As dtWeatherRow
            Return CType(Me.NewRow,dtWeatherRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtWeatherRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtWeatherRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow

        Private tabledtWeather As dtWeatherDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtWeather = CType(Me.Table,dtWeatherDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtWeather.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IsNull(Me.tabledtWeather.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkCheckSum' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMTW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMTWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMTW' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMTWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMWD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMWD' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMWV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkMWV' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVWR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVWR' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVWT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkVWT' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optII' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IsNull(Me.tabledtWeather.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optKM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optKMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optKM' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optKMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optKnots() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optKnotsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optKnots' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optKnotsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optMeters() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optMetersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optMeters' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optP' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udRandomVar() As String
            Get
                If Me.IsNull(Me.tabledtWeather.udRandomVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.udRandomVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.udRandomVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udRandomWindShift() As String
            Get
                If Me.IsNull(Me.tabledtWeather.udRandomWindShiftColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.udRandomWindShiftColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.udRandomWindShiftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSelectedPort' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsNull(Me.tabledtWeather.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWI' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterTemperature() As String
            Get
                If Me.IsNull(Me.tabledtWeather.udWaterTemperatureColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.udWaterTemperatureColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.udWaterTemperatureColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWindAngle() As String
            Get
                If Me.IsNull(Me.tabledtWeather.udWindAngleColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.udWindAngleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.udWindAngleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWindAngleRelative() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWindAngleRelativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWindAngleRelative' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWindAngleRelativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWindAngleTrue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWindAngleTrueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWindAngleTrue' in table 'dtWeather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWindAngleTrueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWindSpeed() As String
            Get
                If Me.IsNull(Me.tabledtWeather.udWindSpeedColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.udWindSpeedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.udWindSpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtWeather.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtWeather.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.IDColumn) = value
            End Set
        End Property

    End Class

End Class
