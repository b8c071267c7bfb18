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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function AdddtGPSRow( _
                    ByVal ID As String,  _
                    ByVal DegreesInputBox1 As String,  _
                    ByVal DegreesInputBox2 As String,  _
                    ByVal tbCourse As String,  _
                    ByVal tbVelocity As String,  _
                    ByVal tbAltitude As String,  _
                    ByVal DateTimePicker2 As String,  _
                    ByVal DateTimePicker1 As String,  _
                    ByVal udUTCOffset As String,  _
                    ByVal tbMagVar As String,  _
                    ByVal lblEW As String,  _
                    ByVal tbPDOP As String,  _
                    ByVal tbHDOP As String,  _
                    ByVal tbVDOP As String,  _
                    ByVal tbHeight As String,  _
                    ByVal tbSats As String,  _
                    ByVal optFix0 As Boolean,  _
                    ByVal optFix1 As Boolean,  _
                    ByVal optFix2 As String,  _
                    ByVal rbNormal As Boolean,  _
                    ByVal rbAuto As Boolean,  _
                    ByVal rbNavigate As Boolean,  _
                    ByVal rbSync As Boolean,  _
                    ByVal chkGPS As String,  _
                    ByVal chkWAAS As String,  _
                    ByVal tbBearing As String,  _
                    ByVal tbDist As String,  _
                    ByVal tbXTE As String,  _
                    ByVal tbSteer As String,  _
                    ByVal cmbselectedPort As Integer,  _
                    ByVal tbInterval As String,  _
                    ByVal chkGLL As Boolean,  _
                    ByVal chkRMC As Boolean,  _
                    ByVal chkVTG As Boolean,  _
                    ByVal chkZDA As Boolean,  _
                    ByVal chkGGA As Boolean,  _
                    ByVal chkGSA As Boolean,  _
                    ByVal chkGSV As String,  _
                    ByVal chkXTE As Boolean,  _
                    ByVal chkRMB As Boolean,  _
                    ByVal chkDTM As Boolean,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal cmbGLLmode As Integer,  _
                    ByVal cmbRMCmode As Integer,  _
                    ByVal cmbVTGmode As Integer,  _
                    ByVal cmbGGAmode As Integer,  _
                    ByVal cmbXTEmode As Integer,  _
                    ByVal cmbRMBmode As Integer,  _
                    ByVal cmbStatus As Integer,  _
                    ByVal Description As String,  _
                    ByVal udPosUpdate As String,  _
                    ByVal WPLFilePath As String,  _
                    ByVal cmbNavStatRMC As String,  _
                    ByVal optNative As String,  _
                    ByVal optP As String,  _
                    ByVal strP As String) As dtGPSRow
            Dim dtGPSRow0 As dtGPSRow = CType(Me.NewRow,dtGPSRow)
            Dim columnValuesArray() As Object = New Object() {ID, DegreesInputBox1, DegreesInputBox2, tbCourse, tbVelocity, tbAltitude, DateTimePicker2, DateTimePicker1, udUTCOffset, tbMagVar, lblEW, tbPDOP, tbHDOP, tbVDOP, tbHeight, tbSats, optFix0, optFix1, optFix2, rbNormal, rbAuto, rbNavigate, rbSync, chkGPS, chkWAAS, tbBearing, tbDist, tbXTE, tbSteer, cmbselectedPort, tbInterval, chkGLL, chkRMC, chkVTG, chkZDA, chkGGA, chkGSA, chkGSV, chkXTE, chkRMB, chkDTM, chkCheckSum, cmbGLLmode, cmbRMCmode, cmbVTGmode, cmbGGAmode, cmbXTEmode, cmbRMBmode, cmbStatus, Description, udPosUpdate, WPLFilePath, cmbNavStatRMC, optNative, optP, strP}
            dtGPSRow0.ItemArray = columnValuesArray
            Me.Rows.Add(dtGPSRow0)
            Return dtGPSRow0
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
        
    End Class
    
End Class
