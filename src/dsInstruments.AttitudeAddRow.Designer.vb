'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function AdddtAttitudeRow(ByVal ID As String, ByVal tbTag As String, ByVal tbInterval As String, ByVal cmbSelectedPort As Integer, ByVal optNative As String, ByVal optII As String, ByVal optP As String, ByVal strP As String, ByVal chkCheckSum As Boolean, ByVal chkSimRoll As String, ByVal chkSimPitch As String, ByVal chkSimHeave As String, ByVal cmbIMUStatus As String, ByVal cmbManufacturer As String, ByVal cmbStatus As String, ByVal cmbGPSPosMode As String, ByVal udHeading As String, ByVal udHeadingRate As String, ByVal udHeave As String, ByVal udPitch As String, ByVal udPitchAccuracy As String, ByVal udRoll As String, ByVal udRollAccuracy As String, ByVal udSimHeave As String, ByVal udSimHeaveMeters As String, ByVal udSimPitch As String, ByVal udSimPitchTime As String, ByVal udSimRollTime As String, ByVal udSimRoll As String) As dtAttitudeRow
            Dim rowdtAttitudeRow As dtAttitudeRow = CType(Me.NewRow,dtAttitudeRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, tbInterval, cmbSelectedPort, optNative, optII, optP, strP, chkCheckSum, chkSimRoll, chkSimPitch, chkSimHeave, cmbIMUStatus, cmbManufacturer, cmbStatus, cmbGPSPosMode, udHeading, udHeadingRate, udHeave, udPitch, udPitchAccuracy, udRoll, udRollAccuracy, udSimHeave, udSimHeaveMeters, udSimPitch, udSimPitchTime, udSimRollTime, udSimRoll}
            rowdtAttitudeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtAttitudeRow)
            Return rowdtAttitudeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtAttitudeDataTable = CType(MyBase.Clone,dtAttitudeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtAttitudeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnchkSimRoll = MyBase.Columns("chkSimRoll")
            Me.columnchkSimPitch = MyBase.Columns("chkSimPitch")
            Me.columnchkSimHeave = MyBase.Columns("chkSimHeave")
            Me.columncmbIMUStatus = MyBase.Columns("cmbIMUStatus")
            Me.columncmbManufacturer = MyBase.Columns("cmbManufacturer")
            Me.columncmbStatus = MyBase.Columns("cmbStatus")
            Me.columncmbGPSPosMode = MyBase.Columns("cmbGPSPosMode")
            Me.columnudHeading = MyBase.Columns("udHeading")
            Me.columnudHeadingRate = MyBase.Columns("udHeadingRate")
            Me.columnudHeave = MyBase.Columns("udHeave")
            Me.columnudPitch = MyBase.Columns("udPitch")
            Me.columnudPitchAccuracy = MyBase.Columns("udPitchAccuracy")
            Me.columnudRoll = MyBase.Columns("udRoll")
            Me.columnudRollAccuracy = MyBase.Columns("udRollAccuracy")
            Me.columnudSimHeave = MyBase.Columns("udSimHeave")
            Me.columnudSimHeaveMeters = MyBase.Columns("udSimHeaveMeters")
            Me.columnudSimPitch = MyBase.Columns("udSimPitch")
            Me.columnudSimPitchTime = MyBase.Columns("udSimPitchTime")
            Me.columnudSimRollTime = MyBase.Columns("udSimRollTime")
            Me.columnudSimRoll = MyBase.Columns("udSimRoll")
        End Sub
        
    End Class
    
End Class
