'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)
        
        ''' <summary>
        ''' Builds one detached row, fills every column by position from the 56 arguments, then adds
        ''' it to the table and returns it. Booleans and Integers are boxed into Object with the
        ''' strings, so each value must be convertible to the type of the column at its position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtGPSRow( _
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
            ' The cast holds only if NewRow yields a dtGPSRow for this table. The row is detached
            ' until Rows.Add, so nothing is visible in the table yet.
            Dim rowdtGPSRow As dtGPSRow = CType(Me.NewRow,dtGPSRow)
            ' The array order follows the argument list, not the names, and must match the table's
            ' column order exactly. For example, DateTimePicker2 is the seventh element (index 6)
            ' and DateTimePicker1 the eighth (index 7). Swapping them here would swap the values
            ' stored in those two columns.
            Dim columnValuesArray() As Object = New Object() {ID, DegreesInputBox1, DegreesInputBox2, tbCourse, tbVelocity, tbAltitude, DateTimePicker2, DateTimePicker1, udUTCOffset, tbMagVar, lblEW, tbPDOP, tbHDOP, tbVDOP, tbHeight, tbSats, optFix0, optFix1, optFix2, rbNormal, rbAuto, rbNavigate, rbSync, chkGPS, chkWAAS, tbBearing, tbDist, tbXTE, tbSteer, cmbselectedPort, tbInterval, chkGLL, chkRMC, chkVTG, chkZDA, chkGGA, chkGSA, chkGSV, chkXTE, chkRMB, chkDTM, chkCheckSum, cmbGLLmode, cmbRMCmode, cmbVTGmode, cmbGGAmode, cmbXTEmode, cmbRMBmode, cmbStatus, Description, udPosUpdate, WPLFilePath, cmbNavStatRMC, optNative, optP, strP}
            ' ItemArray assigns element i to column i and converts each value to that column's
            ' type. An array longer than the column count, or a value that cannot be converted,
            ' throws, and the row is then never added.
            rowdtGPSRow.ItemArray = columnValuesArray
            ' Adding attaches the row in the Added state and runs the table's constraint checks. A
            ' row that breaks a constraint raises an exception here and is not kept.
            Me.Rows.Add(rowdtGPSRow)
            ' Returns the same instance that is now in the table, so the caller's later edits
            ' change the stored row.
            Return rowdtGPSRow
        End Function
        
        ''' <summary>
        ''' Copies the table's structure, not its rows, and returns it as the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance below, which is why this
            ' cast to dtGPSDataTable succeeds.
            Dim cln As dtGPSDataTable = CType(MyBase.Clone,dtGPSDataTable)
            ' Runs on the copy after base cloning so its setup is done against the copy's own
            ' columns before it is returned.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory that DataTable uses when it needs a fresh empty table of this type, as in Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed table rather than a plain DataTable keeps clones castable to
            ' dtGPSDataTable.
            Return New dtGPSDataTable
        End Function
        
    End Class
    
End Class
