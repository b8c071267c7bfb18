Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Private tabledtGPS As dtGPSDataTable

    Private tabledtWeather As dtWeatherDataTable

    Private tabledtHeading As dtHeadingDataTable

    Private tabledtRadar As dtRadarDataTable

    Private tabledtSounder As dtSounderDataTable

    Private tabledtVelocity As dtVelocityDataTable

    Private tabledtCustom As dtCustomDataTable

    Private tabledtTransducer As dtTransducerDataTable

    Private tabledtAttitude As dtAttitudeDataTable

    Private tabledtBAM As dtBAMDataTable

    Private tabledtTarget As dtTargetDataTable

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
    Public ReadOnly Property dtGPS() As dtGPSDataTable
        Get
            Return Me.tabledtGPS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtWeather() As dtWeatherDataTable
        Get
            Return Me.tabledtWeather
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHeading() As dtHeadingDataTable
        Get
            Return Me.tabledtHeading
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRadar() As dtRadarDataTable
        Get
            Return Me.tabledtRadar
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSounder() As dtSounderDataTable
        Get
            Return Me.tabledtSounder
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtVelocity() As dtVelocityDataTable
        Get
            Return Me.tabledtVelocity
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustom() As dtCustomDataTable
        Get
            Return Me.tabledtCustom
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransducer() As dtTransducerDataTable
        Get
            Return Me.tabledtTransducer
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAttitude() As dtAttitudeDataTable
        Get
            Return Me.tabledtAttitude
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBAM() As dtBAMDataTable
        Get
            Return Me.tabledtBAM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTarget() As dtTargetDataTable
        Get
            Return Me.tabledtTarget
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsInstruments = CType(MyBase.Clone,dsInstruments)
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
        Me.tabledtGPS = CType(MyBase.Tables(StringTable.Strings2.GetString(45070)),dtGPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGPS) Is Nothing) Then
                Me.tabledtGPS.InitVars
            End If
        End If
        Me.tabledtWeather = CType(MyBase.Tables(StringTable.Strings2.GetString(45084)),dtWeatherDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWeather) Is Nothing) Then
                Me.tabledtWeather.InitVars
            End If
        End If
        Me.tabledtHeading = CType(MyBase.Tables(StringTable.Strings2.GetString(45106)),dtHeadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHeading) Is Nothing) Then
                Me.tabledtHeading.InitVars
            End If
        End If
        Me.tabledtRadar = CType(MyBase.Tables(StringTable.Strings2.GetString(45128)),dtRadarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRadar) Is Nothing) Then
                Me.tabledtRadar.InitVars
            End If
        End If
        Me.tabledtSounder = CType(MyBase.Tables(StringTable.Strings2.GetString(45146)),dtSounderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSounder) Is Nothing) Then
                Me.tabledtSounder.InitVars
            End If
        End If
        Me.tabledtVelocity = CType(MyBase.Tables(StringTable.Strings2.GetString(45168)),dtVelocityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVelocity) Is Nothing) Then
                Me.tabledtVelocity.InitVars
            End If
        End If
        Me.tabledtCustom = CType(MyBase.Tables(StringTable.Strings2.GetString(45192)),dtCustomDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustom) Is Nothing) Then
                Me.tabledtCustom.InitVars
            End If
        End If
        Me.tabledtTransducer = CType(MyBase.Tables(StringTable.Strings2.GetString(45212)),dtTransducerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransducer) Is Nothing) Then
                Me.tabledtTransducer.InitVars
            End If
        End If
        Me.tabledtAttitude = CType(MyBase.Tables(StringTable.Strings2.GetString(45240)),dtAttitudeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAttitude) Is Nothing) Then
                Me.tabledtAttitude.InitVars
            End If
        End If
        Me.tabledtBAM = CType(MyBase.Tables(StringTable.Strings2.GetString(45264)),dtBAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBAM) Is Nothing) Then
                Me.tabledtBAM.InitVars
            End If
        End If
        Me.tabledtTarget = CType(MyBase.Tables(StringTable.Strings2.GetString(45278)),dtTargetDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTarget) Is Nothing) Then
                Me.tabledtTarget.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInstruments"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInstruments.xsd"
        Me.EnforceConstraints = true
        Me.tabledtGPS = New dtGPSDataTable()
        MyBase.Tables.Add(Me.tabledtGPS)
        Me.tabledtWeather = New dtWeatherDataTable()
        MyBase.Tables.Add(Me.tabledtWeather)
        Me.tabledtHeading = New dtHeadingDataTable()
        MyBase.Tables.Add(Me.tabledtHeading)
        Me.tabledtRadar = New dtRadarDataTable()
        MyBase.Tables.Add(Me.tabledtRadar)
        Me.tabledtSounder = New dtSounderDataTable()
        MyBase.Tables.Add(Me.tabledtSounder)
        Me.tabledtVelocity = New dtVelocityDataTable()
        MyBase.Tables.Add(Me.tabledtVelocity)
        Me.tabledtCustom = New dtCustomDataTable()
        MyBase.Tables.Add(Me.tabledtCustom)
        Me.tabledtTransducer = New dtTransducerDataTable()
        MyBase.Tables.Add(Me.tabledtTransducer)
        Me.tabledtAttitude = New dtAttitudeDataTable()
        MyBase.Tables.Add(Me.tabledtAttitude)
        Me.tabledtBAM = New dtBAMDataTable()
        MyBase.Tables.Add(Me.tabledtBAM)
        Me.tabledtTarget = New dtTargetDataTable()
        MyBase.Tables.Add(Me.tabledtTarget)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

End Class
