'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTagName = MyBase.Columns("TagName")
            Me.columnBaseName = MyBase.Columns("BaseName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnV0 = MyBase.Columns("V0")
            Me.columnV1 = MyBase.Columns("V1")
            Me.columnV2 = MyBase.Columns("V2")
            Me.columnV3 = MyBase.Columns("V3")
            Me.columnV4 = MyBase.Columns("V4")
            Me.columnV5 = MyBase.Columns("V5")
            Me.columnV6 = MyBase.Columns("V6")
            Me.columnV7 = MyBase.Columns("V7")
            Me.columnV8 = MyBase.Columns("V8")
            Me.columnV9 = MyBase.Columns("V9")
            Me.columnV10 = MyBase.Columns("V10")
            Me.columnV11 = MyBase.Columns("V11")
            Me.columnV12 = MyBase.Columns("V12")
            Me.columnV13 = MyBase.Columns("V13")
            Me.columnV14 = MyBase.Columns("V14")
            Me.columnV15 = MyBase.Columns("V15")
            Me.columnVT0 = MyBase.Columns("VT0")
            Me.columnVT1 = MyBase.Columns("VT1")
            Me.columnVT2 = MyBase.Columns("VT2")
            Me.columnVT3 = MyBase.Columns("VT3")
            Me.columnVT4 = MyBase.Columns("VT4")
            Me.columnVT5 = MyBase.Columns("VT5")
            Me.columnVT6 = MyBase.Columns("VT6")
            Me.columnVT7 = MyBase.Columns("VT7")
            Me.columnVT8 = MyBase.Columns("VT8")
            Me.columnVT9 = MyBase.Columns("VT9")
            Me.columnVT10 = MyBase.Columns("VT10")
            Me.columnVT11 = MyBase.Columns("VT11")
            Me.columnVT12 = MyBase.Columns("VT12")
            Me.columnVT13 = MyBase.Columns("VT13")
            Me.columnVT14 = MyBase.Columns("VT14")
            Me.columnVT15 = MyBase.Columns("VT15")
            Me.columnQ = MyBase.Columns("Q")
            Me.columnCH = MyBase.Columns("CH")
            Me.columnRG = MyBase.Columns("RG")
            Me.columnOP = MyBase.Columns("OP")
            Me.columnRomID = MyBase.Columns("RomID")
            Me.columnRomVersion = MyBase.Columns("RomVersion")
            Me.columnRAM = MyBase.Columns("RAM")
            Me.columnIDXSave = MyBase.Columns("IDXSave")
            Me.columnIDXPreset = MyBase.Columns("IDXPreset")
            Me.columnIDXGlobal = MyBase.Columns("IDXGlobal")
            Me.columnIDXWParams = MyBase.Columns("IDXWParams")
            Me.columnMIDICC = MyBase.Columns("MIDICC")
            Me.columnUserVST = MyBase.Columns("UserVST")
            Me.columnCHECKSUM = MyBase.Columns("CHECKSUM")
        End Sub
        
    End Class
    
End Class
