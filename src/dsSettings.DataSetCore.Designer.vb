Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    Private tabledtGeneralSettings As dtGeneralSettingsDataTable

    Private tabledtCommSettings As dtCommSettingsDataTable

    Private tabledtUDPsettings As dtUDPsettingsDataTable

    Private tabledtGenericCommSettings As dtGenericCommSettingsDataTable

    Private tabledtStateSettings As dtStateSettingsDataTable

    Private tabledtUDPaddressTable As dtUDPaddressTableDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGeneralSettings() As dtGeneralSettingsDataTable
        Get
            Return Me.tabledtGeneralSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCommSettings() As dtCommSettingsDataTable
        Get
            Return Me.tabledtCommSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtUDPsettings() As dtUDPsettingsDataTable
        Get
            Return Me.tabledtUDPsettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGenericCommSettings() As dtGenericCommSettingsDataTable
        Get
            Return Me.tabledtGenericCommSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtStateSettings() As dtStateSettingsDataTable
        Get
            Return Me.tabledtStateSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtUDPaddressTable() As dtUDPaddressTableDataTable
        Get
            Return Me.tabledtUDPaddressTable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSettings = CType(MyBase.Clone,dsSettings)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtGeneralSettings = CType(MyBase.Tables("dtGeneralSettings"),dtGeneralSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGeneralSettings) Is Nothing) Then
                Me.tabledtGeneralSettings.InitColumns
            End If
        End If
        Me.tabledtCommSettings = CType(MyBase.Tables("dtCommSettings"),dtCommSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCommSettings) Is Nothing) Then
                Me.tabledtCommSettings.InitVars
            End If
        End If
        Me.tabledtUDPsettings = CType(MyBase.Tables(StringTable.Strings2.GetString(17746)),dtUDPsettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtUDPsettings) Is Nothing) Then
                Me.tabledtUDPsettings.InitVars
            End If
        End If
        Me.tabledtGenericCommSettings = CType(MyBase.Tables("dtGenericCommSettings"),dtGenericCommSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGenericCommSettings) Is Nothing) Then
                Me.tabledtGenericCommSettings.InitVars
            End If
        End If
        Me.tabledtStateSettings = CType(MyBase.Tables("dtStateSettings"),dtStateSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtStateSettings) Is Nothing) Then
                Me.tabledtStateSettings.InitVars
            End If
        End If
        Me.tabledtUDPaddressTable = CType(MyBase.Tables(StringTable.Strings2.GetString(17800)),dtUDPaddressTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtUDPaddressTable) Is Nothing) Then
                Me.tabledtUDPaddressTable.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = StringTable.Strings2.GetString(17776)
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSettings.xsd"
        Me.EnforceConstraints = true
        Me.tabledtGeneralSettings = New dtGeneralSettingsDataTable()
        MyBase.Tables.Add(Me.tabledtGeneralSettings)
        Me.tabledtCommSettings = New dtCommSettingsDataTable()
        MyBase.Tables.Add(Me.tabledtCommSettings)
        Me.tabledtUDPsettings = New dtUDPsettingsDataTable()
        MyBase.Tables.Add(Me.tabledtUDPsettings)
        Me.tabledtGenericCommSettings = New dtGenericCommSettingsDataTable()
        MyBase.Tables.Add(Me.tabledtGenericCommSettings)
        Me.tabledtStateSettings = New dtStateSettingsDataTable()
        MyBase.Tables.Add(Me.tabledtStateSettings)
        Me.tabledtUDPaddressTable = New dtUDPaddressTableDataTable()
        MyBase.Tables.Add(Me.tabledtUDPaddressTable)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

End Class
