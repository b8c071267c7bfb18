Option Strict Off
Option Explicit On

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AdddtGPSRow(ByVal ID As String, ByVal DegreesInputBox1 As String, ByVal DegreesInputBox2 As String, ByVal tbCourse As String, ByVal tbVelocity As String, ByVal tbAltitude As String, ByVal DateTimePicker2 As String, ByVal DateTimePicker1 As String, ByVal udUTCOffset As String, ByVal tbMagVar As String, ByVal lblEW As String, ByVal tbPDOP As String, ByVal tbHDOP As String, ByVal tbVDOP As String, ByVal tbHeight As String, ByVal tbSats As String, ByVal optFix0 As Boolean, ByVal optFix1 As Boolean, ByVal optFix2 As String, ByVal rbNormal As Boolean, ByVal rbAuto As Boolean, ByVal rbNavigate As Boolean, ByVal rbSync As Boolean, ByVal chkGPS As String, ByVal chkWAAS As String, ByVal tbBearing As String, ByVal tbDist As String, ByVal tbXTE As String, ByVal tbSteer As String, ByVal cmbselectedPort As Integer, ByVal tbInterval As String, ByVal chkGLL As Boolean, ByVal chkRMC As Boolean, ByVal chkVTG As Boolean, ByVal chkZDA As Boolean, ByVal chkGGA As Boolean, ByVal chkGSA As Boolean, ByVal chkGSV As String, ByVal chkXTE As Boolean, ByVal chkRMB As Boolean, ByVal chkDTM As Boolean, ByVal chkCheckSum As Boolean, ByVal cmbGLLmode As Integer, ByVal cmbRMCmode As Integer, ByVal cmbVTGmode As Integer, ByVal cmbGGAmode As Integer, ByVal cmbXTEmode As Integer, ByVal cmbRMBmode As Integer, ByVal cmbStatus As Integer, ByVal Description As String, ByVal udPosUpdate As String, ByVal WPLFilePath As String, ByVal cmbNavStatRMC As String, ByVal optNative As String, ByVal optP As String, ByVal strP As String) As dtGPSRow
            Dim rowdtGPSRow As dtGPSRow = CType(Me.NewRow,dtGPSRow)
            Dim columnValuesArray() As Object = New Object() {ID, DegreesInputBox1, DegreesInputBox2, tbCourse, tbVelocity, tbAltitude, DateTimePicker2, DateTimePicker1, udUTCOffset, tbMagVar, lblEW, tbPDOP, tbHDOP, tbVDOP, tbHeight, tbSats, optFix0, optFix1, optFix2, rbNormal, rbAuto, rbNavigate, rbSync, chkGPS, chkWAAS, tbBearing, tbDist, tbXTE, tbSteer, cmbselectedPort, tbInterval, chkGLL, chkRMC, chkVTG, chkZDA, chkGGA, chkGSA, chkGSV, chkXTE, chkRMB, chkDTM, chkCheckSum, cmbGLLmode, cmbRMCmode, cmbVTGmode, cmbGGAmode, cmbXTEmode, cmbRMBmode, cmbStatus, Description, udPosUpdate, WPLFilePath, cmbNavStatRMC, optNative, optP, strP}
            rowdtGPSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtGPSRow)
            Return rowdtGPSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGPSDataTable = CType(MyBase.Clone,dtGPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGPSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columnDegreesInputBox1 = MyBase.Columns("DegreesInputBox1")
            Me.columnDegreesInputBox2 = MyBase.Columns("DegreesInputBox2")
            Me.columntbCourse = MyBase.Columns("tbCourse")
            Me.columntbVelocity = MyBase.Columns("tbVelocity")
            Me.columntbAltitude = MyBase.Columns("tbAltitude")
            Me.columnDateTimePicker2 = MyBase.Columns("DateTimePicker2")
            Me.columnDateTimePicker1 = MyBase.Columns("DateTimePicker1")
            Me.columnudUTCOffset = MyBase.Columns("udUTCOffset")
            Me.columntbMagVar = MyBase.Columns("tbMagVar")
            Me.columnlblEW = MyBase.Columns("lblEW")
            Me.columntbPDOP = MyBase.Columns("tbPDOP")
            Me.columntbHDOP = MyBase.Columns("tbHDOP")
            Me.columntbVDOP = MyBase.Columns("tbVDOP")
            Me.columntbHeight = MyBase.Columns("tbHeight")
            Me.columntbSats = MyBase.Columns("tbSats")
            Me.columnoptFix0 = MyBase.Columns("optFix0")
            Me.columnoptFix1 = MyBase.Columns("optFix1")
            Me.columnoptFix2 = MyBase.Columns("optFix2")
            Me.columnrbNormal = MyBase.Columns("rbNormal")
            Me.columnrbAuto = MyBase.Columns("rbAuto")
            Me.columnrbNavigate = MyBase.Columns("rbNavigate")
            Me.columnrbSync = MyBase.Columns("rbSync")
            Me.columnchkGPS = MyBase.Columns("chkGPS")
            Me.columnchkWAAS = MyBase.Columns("chkWAAS")
            Me.columntbBearing = MyBase.Columns("tbBearing")
            Me.columntbDist = MyBase.Columns("tbDist")
            Me.columntbXTE = MyBase.Columns("tbXTE")
            Me.columntbSteer = MyBase.Columns("tbSteer")
            Me.columncmbselectedPort = MyBase.Columns("cmbselectedPort")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columnchkGLL = MyBase.Columns("chkGLL")
            Me.columnchkRMC = MyBase.Columns("chkRMC")
            Me.columnchkVTG = MyBase.Columns("chkVTG")
            Me.columnchkZDA = MyBase.Columns("chkZDA")
            Me.columnchkGGA = MyBase.Columns("chkGGA")
            Me.columnchkGSA = MyBase.Columns("chkGSA")
            Me.columnchkGSV = MyBase.Columns("chkGSV")
            Me.columnchkXTE = MyBase.Columns("chkXTE")
            Me.columnchkRMB = MyBase.Columns("chkRMB")
            Me.columnchkDTM = MyBase.Columns("chkDTM")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columncmbGLLmode = MyBase.Columns("cmbGLLmode")
            Me.columncmbRMCmode = MyBase.Columns("cmbRMCmode")
            Me.columncmbVTGmode = MyBase.Columns("cmbVTGmode")
            Me.columncmbGGAmode = MyBase.Columns("cmbGGAmode")
            Me.columncmbXTEmode = MyBase.Columns("cmbXTEmode")
            Me.columncmbRMBmode = MyBase.Columns("cmbRMBmode")
            Me.columncmbStatus = MyBase.Columns("cmbStatus")
            Me.columnDescription = MyBase.Columns(StringTable.Strings2.GetString(57938))
            Me.columnudPosUpdate = MyBase.Columns("udPosUpdate")
            Me.columnWPLFilePath = MyBase.Columns("WPLFilePath")
            Me.columncmbNavStatRMC = MyBase.Columns("cmbNavStatRMC")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
        End Sub
        
    End Class
    
End Class
