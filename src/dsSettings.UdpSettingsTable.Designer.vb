Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtUDPsettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtUDPsettingsRow)

        Private columnTag As Global.System.Data.DataColumn

        Private columnIP As Global.System.Data.DataColumn

        Private columnLocalPort As Global.System.Data.DataColumn

        Private columnRemotePort As Global.System.Data.DataColumn

        Private columnTTL As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(17746)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemotePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemotePort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtUDPsettingsRow
            Get
                Return CType(Me.Rows(index),dtUDPsettingsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtUDPsettingsRow(ByVal row As dtUDPsettingsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtUDPsettingsDataTable = CType(MyBase.Clone,dtUDPsettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtUDPsettingsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTag = MyBase.Columns(StringTable.Strings2.GetString(17124))
            Me.columnIP = MyBase.Columns(StringTable.Strings2.GetString(17194))
            Me.columnLocalPort = MyBase.Columns(StringTable.Strings2.GetString(17334))
            Me.columnRemotePort = MyBase.Columns(StringTable.Strings2.GetString(17460))
            Me.columnTTL = MyBase.Columns(StringTable.Strings2.GetString(17592))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(17124), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnIP = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(17194), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP)
            Me.columnLocalPort = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(17334), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalPort)
            Me.columnRemotePort = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(17460), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemotePort)
            Me.columnTTL = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(17592), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTL)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtUDPsettingsRow() As dtUDPsettingsRow
            Return CType(Me.NewRow,dtUDPsettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtUDPsettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtUDPsettingsRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtUDPsettingsRow
        Inherits Global.System.Data.DataRow

        Private tabledtUDPsettings As dtUDPsettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtUDPsettings = CType(Me.Table,dtUDPsettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.TagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.TagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalPort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.LocalPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.LocalPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemotePort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.RemotePortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.RemotePortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTL() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.TTLColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.TTLColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.TTLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.TagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.TagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.TagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.TagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchDescription() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.TagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.TagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPaddress() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIPaddress() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdpIpAddress() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemoteIP() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchRemoteHost() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.IPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.IPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.IPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortLocal() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.LocalPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.LocalPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdpLocalPort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.LocalPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.LocalPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLocalPort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.LocalPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.LocalPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Port() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.RemotePortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.RemotePortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdpRemotePort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.RemotePortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.RemotePortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRemotePort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.RemotePortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.RemotePortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchRemotePort() As String
            Get
                If Me.IsNull(Me.tabledtUDPsettings.RemotePortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtUDPsettings.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtUDPsettings.RemotePortColumn) = value
            End Set
        End Property

    End Class

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtUDPaddressTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtUDPaddressTableRow)

        Private columnTag As Global.System.Data.DataColumn

        Private columnRemoteIPaddress As Global.System.Data.DataColumn

        Private columnLocalPort As Global.System.Data.DataColumn

        Private columnRemotePort As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(17800)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemoteIPaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoteIPaddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemotePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemotePort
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtUDPaddressTableRow
            Get
                Return CType(Me.Rows(index),dtUDPaddressTableRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtUDPaddressTableRow(ByVal row As dtUDPaddressTableRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtUDPaddressTableDataTable = CType(MyBase.Clone,dtUDPaddressTableDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtUDPaddressTableDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnRemoteIPaddress = MyBase.Columns("RemoteIPaddress")
            Me.columnLocalPort = MyBase.Columns("LocalPort")
            Me.columnRemotePort = MyBase.Columns("RemotePort")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnRemoteIPaddress = New Global.System.Data.DataColumn("RemoteIPaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteIPaddress)
            Me.columnLocalPort = New Global.System.Data.DataColumn("LocalPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalPort)
            Me.columnRemotePort = New Global.System.Data.DataColumn("RemotePort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemotePort)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtUDPaddressTableRow() As dtUDPaddressTableRow
            Return CType(Me.NewRow,dtUDPaddressTableRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtUDPaddressTableRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtUDPaddressTableRow)
        End Function

    End Class

    Partial Public Class dtUDPaddressTableRow
        Inherits Global.System.Data.DataRow

        Private tableUDPaddressTable As dtUDPaddressTableDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUDPaddressTable = CType(Me.Table,dtUDPaddressTableDataTable)
        End Sub

    End Class

End Class
