Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtTransducerDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTransducerRow)

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = StringTable.Strings2.GetString(45240)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        Public Event dtAttitudeRowChanging As dtAttitudeRowChangeEventHandler

        Public Event dtAttitudeRowChanged As dtAttitudeRowChangeEventHandler

        Public Event dtAttitudeRowDeleting As dtAttitudeRowChangeEventHandler

        Public Event dtAttitudeRowDeleted As dtAttitudeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AdddtAttitudeRow(ByVal row As dtAttitudeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AdddtAttitudeRow(ByVal ID As String, ByVal tbTag As String, ByVal tbInterval As String, ByVal cmbSelectedPort As Integer, ByVal optNative As String, ByVal optII As String, ByVal optP As String, ByVal strP As String, ByVal chkCheckSum As Boolean, ByVal chkSimRoll As String, ByVal chkSimPitch As String, ByVal chkSimHeave As String, ByVal cmbIMUStatus As String, ByVal cmbManufacturer As String, ByVal cmbStatus As String, ByVal cmbGPSPosMode As String, ByVal udHeading As String, ByVal udHeadingRate As String, ByVal udHeave As String, ByVal udPitch As String, ByVal udPitchAccuracy As String, ByVal udRoll As String, ByVal udRollAccuracy As String, ByVal udSimHeave As String, ByVal udSimHeaveMeters As String, ByVal udSimPitch As String, ByVal udSimPitchTime As String, ByVal udSimRollTime As String, ByVal udSimRoll As String) As dtAttitudeRow
            Dim rowdtAttitudeRow As dtAttitudeRow = CType(Me.NewRow, dtAttitudeRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, tbInterval, cmbSelectedPort, optNative, optII, optP, strP, chkCheckSum, chkSimRoll, chkSimPitch, chkSimHeave, cmbIMUStatus, cmbManufacturer, cmbStatus, cmbGPSPosMode, udHeading, udHeadingRate, udHeave, udPitch, udPitchAccuracy, udRoll, udRollAccuracy, udSimHeave, udSimHeaveMeters, udSimPitch, udSimPitchTime, udSimRollTime, udSimRoll}
            rowdtAttitudeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtAttitudeRow)
            Return rowdtAttitudeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtAttitudeDataTable = CType(MyBase.Clone, dtAttitudeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtAttitudeDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property optNativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptNative
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkSimRollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSimRoll
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkSimPitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSimPitch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkSimHeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSimHeave
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbIMUStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbIMUStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbManufacturer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbGPSPosModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGPSPosMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeading
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udHeadingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeadingRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udHeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeave
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udPitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudPitch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udPitchAccuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudPitchAccuracy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udRollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRoll
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udRollAccuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRollAccuracy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimHeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimHeave
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimHeaveMetersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimHeaveMeters
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimPitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimPitch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimPitchTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimPitchTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimRollTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimRollTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udSimRollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSimRoll
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtAttitudeRow
            Get
                Return CType(Me.Rows(index), dtAttitudeRow)
            End Get
        End Property

    End Class

End Class
