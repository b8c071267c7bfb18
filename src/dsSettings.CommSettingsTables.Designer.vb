Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCommSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtCommSettingsRow)

        Private columnPortName As Global.System.Data.DataColumn

        Private columnBaudRate As Global.System.Data.DataColumn

        Private columnParity As Global.System.Data.DataColumn

        Private columnDataBits As Global.System.Data.DataColumn

        Private columnStopBits As Global.System.Data.DataColumn

        Private columnNMEA2000Device As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtCommSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtCommSettingsRow
            Get
                Return CType(Me.Rows(index),dtCommSettingsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtCommSettingsRow(ByVal row As dtCommSettingsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtCommSettingsDataTable = CType(MyBase.Clone,dtCommSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtCommSettingsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPortName = MyBase.Columns(StringTable.Strings2.GetString(16384))
            Me.columnBaudRate = MyBase.Columns(StringTable.Strings2.GetString(16404))
            Me.columnParity = MyBase.Columns(StringTable.Strings2.GetString(16684))
            Me.columnDataBits = MyBase.Columns(StringTable.Strings2.GetString(16640))
            Me.columnStopBits = MyBase.Columns(StringTable.Strings2.GetString(16760))
            Me.columnNMEA2000Device = MyBase.Columns(StringTable.Strings2.GetString(16828))
            Me.columnStatus = MyBase.Columns(StringTable.Strings2.GetString(16990))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPortName = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16384), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortName)
            Me.columnBaudRate = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16404), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaudRate)
            Me.columnParity = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16684), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParity)
            Me.columnDataBits = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16640), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataBits)
            Me.columnStopBits = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopBits)
            Me.columnNMEA2000Device = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16828), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMEA2000Device)
            Me.columnStatus = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(16990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtCommSettingsRow() As dtCommSettingsRow
            Return CType(Me.NewRow,dtCommSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtCommSettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtCommSettingsRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCommSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabledtCommSettings As dtCommSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCommSettings = CType(Me.Table,dtCommSettingsDataTable)
        End Sub

    End Class

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGenericCommSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGenericCommSettingsRow)

        Private columnHandShaking As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtGenericCommSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HandShakingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandShaking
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtGenericCommSettingsRow
            Get
                Return CType(Me.Rows(index),dtGenericCommSettingsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtGenericCommSettingsRow(ByVal row As dtGenericCommSettingsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGenericCommSettingsDataTable = CType(MyBase.Clone,dtGenericCommSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGenericCommSettingsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHandShaking = MyBase.Columns(StringTable.Strings2.GetString(15928))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHandShaking = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(15928), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandShaking)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGenericCommSettingsRow() As dtGenericCommSettingsRow
            Return CType(Me.NewRow,dtGenericCommSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGenericCommSettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGenericCommSettingsRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGenericCommSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabledtGenericCommSettings As dtGenericCommSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtGenericCommSettings = CType(Me.Table,dtGenericCommSettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HandShaking() As String
            Get
                If Me.IsNull(Me.tabledtGenericCommSettings.HandShakingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGenericCommSettings.HandShakingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGenericCommSettings.HandShakingColumn) = value
            End Set
        End Property

    End Class

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtStateSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtStateSettingsRow)

        Private columnAppsToRestore As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtStateSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppsToRestoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppsToRestore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtStateSettingsRow
            Get
                Return CType(Me.Rows(index),dtStateSettingsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtStateSettingsRow(ByVal row As dtStateSettingsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtStateSettingsDataTable = CType(MyBase.Clone,dtStateSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtStateSettingsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAppsToRestore = MyBase.Columns("AppsToRestore")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAppsToRestore = New Global.System.Data.DataColumn("AppsToRestore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppsToRestore)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtStateSettingsRow() As dtStateSettingsRow
            Return CType(Me.NewRow,dtStateSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtStateSettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtStateSettingsRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtStateSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabledtStateSettings As dtStateSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtStateSettings = CType(Me.Table,dtStateSettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppsToRestore() As String
            Get
                If Me.IsNull(Me.tabledtStateSettings.AppsToRestoreColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtStateSettings.AppsToRestoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtStateSettings.AppsToRestoreColumn) = value
            End Set
        End Property

    End Class

End Class
