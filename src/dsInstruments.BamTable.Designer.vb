Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtBAMDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBAMRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnChecksum As Global.System.Data.DataColumn

        Private columnPortIndex As Global.System.Data.DataColumn

        Private columnInterval As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45264)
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChecksumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecksum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterval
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBAMRow
            Get
                Return CType(Me.Rows(index),dtBAMRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtBAMRow(ByVal row As dtBAMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBAMDataTable = CType(MyBase.Clone,dtBAMDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBAMDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columnDescription = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columnChecksum = MyBase.Columns("Checksum")
            Me.columnPortIndex = MyBase.Columns("PortIndex")
            Me.columnInterval = MyBase.Columns("Interval")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDescription = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnChecksum = New Global.System.Data.DataColumn("Checksum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecksum)
            Me.columnPortIndex = New Global.System.Data.DataColumn("PortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortIndex)
            Me.columnInterval = New Global.System.Data.DataColumn("Interval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterval)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtBAMRow() As dtBAMRow
            Return CType(Me.NewRow,dtBAMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBAMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBAMRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtBAMRow
        Inherits Global.System.Data.DataRow

        Private tabledtBAM As dtBAMDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtBAM = CType(Me.Table,dtBAMDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtBAM.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtBAM.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtBAM.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                If Me.IsNull(Me.tabledtBAM.DescriptionColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtBAM.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtBAM.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checksum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtBAM.ChecksumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Checksum' in table 'dtBAM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBAM.ChecksumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBAM.PortIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortIndex' in table 'dtBAM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBAM.PortIndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBAM.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'dtBAM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBAM.IntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtBAM.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtBAM.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtBAM.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HowManyBAM() As String
            Get
                If Me.IsNull(Me.tabledtBAM.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtBAM.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtBAM.IDColumn) = value
            End Set
        End Property

    End Class

End Class
