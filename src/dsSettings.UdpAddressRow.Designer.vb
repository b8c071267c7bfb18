Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtUDPaddressTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalPort() As String
            Get
                If Me.IsLocalPortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableUDPaddressTable.LocalPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tableUDPaddressTable.LocalPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemotePort() As String
            Get
                If Me.IsRemotePortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableUDPaddressTable.RemotePortColumn),String)
                End If
            End Get
            Set
                Me(Me.tableUDPaddressTable.RemotePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tableUDPaddressTable.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tableUDPaddressTable.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemoteIPaddressNull() As Boolean
            Return Me.IsNull(Me.tableUDPaddressTable.RemoteIPaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemoteIPaddressNull()
            Me(Me.tableUDPaddressTable.RemoteIPaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalPortNull() As Boolean
            Return Me.IsNull(Me.tableUDPaddressTable.LocalPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalPortNull()
            Me(Me.tableUDPaddressTable.LocalPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemotePortNull() As Boolean
            Return Me.IsNull(Me.tableUDPaddressTable.RemotePortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemotePortNull()
            Me(Me.tableUDPaddressTable.RemotePortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
