Option Strict Off
Option Explicit On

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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSystemName = MyBase.Columns("SystemName")
            Me.columnDestruction = MyBase.Columns("Destruction")
            Me.columnPrimaryFunction = MyBase.Columns("PrimaryFunction")
            Me.columnPlatformName = MyBase.Columns("PlatformName")
            Me.columnPlatformID = MyBase.Columns("PlatformID")
            Me.columnEventMuzzle = MyBase.Columns("EventMuzzle")
            Me.columnEventIsoNATOName = MyBase.Columns("EventIsoNATOName")
            Me.columnHFDLower = MyBase.Columns("HFDLower")
            Me.columnHFDUpper = MyBase.Columns("HFDUpper")
            Me.columnLFDUpper = MyBase.Columns("LFDUpper")
            Me.columnLFDLower = MyBase.Columns("LFDLower")
            Me.columnSignalBandDIFF = MyBase.Columns("SignalBandDIFF")
            Me.columnSignalBandHFD = MyBase.Columns("SignalBandHFD")
            Me.columnSignalBandLFD = MyBase.Columns("SignalBandLFD")
            Me.columnCrnt_DI_LVL = MyBase.Columns("Crnt_DI_LVL")
            Me.columnDefl_AL_DI_LVL = MyBase.Columns("Defl_AL_DI_LVL")
            Me.columnDefl_HI_DI_LVL = MyBase.Columns("Defl_HI_DI_LVL")
            Me.columnFSQ_DI_LVL = MyBase.Columns("FSQ_DI_LVL")
            Me.columnNorm_Lo_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Norm_Lo_Dyn_Bndwdth_DI_LVL")
            Me.columnNorm_Up_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Norm_Up_Dyn_Bndwdth_DI_LVL")
            Me.columnStrtgy_Lo_DI_LVL = MyBase.Columns("Strtgy_Lo_DI_LVL")
            Me.columnStrtgy_Up_DI_LVL = MyBase.Columns("Strtgy_Up_DI_LVL")
            Me.columnWide_Lo_To_Up_DI_LVL = MyBase.Columns("Wide_Lo_To_Up_DI_LVL")
            Me.columnExpnd_Lo_DI_LVL = MyBase.Columns("Expnd_Lo_DI_LVL")
            Me.columnExpnd_Up_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Expnd_Up_Dyn_Bndwdth_DI_LVL")
            Me.columnNarrow_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Narrow_Dyn_Bndwdth_DI_LVL")
            Me.columnShift_Hi_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Shift_Hi_Dyn_Bndwdth_DI_LVL")
            Me.columnShift_Lo_Dyn_Bndwdth_DI_LVL = MyBase.Columns("Shift_Lo_Dyn_Bndwdth_DI_LVL")
            Me.columnCalculated = MyBase.Columns("Calculated")
            Me.columnHide = MyBase.Columns("Hide")
            Me.columnEditorStar = MyBase.Columns("EditorStar")
            Me.columnEditorGeneralComment = MyBase.Columns("EditorGeneralComment")
            Me.columnEditorByte = MyBase.Columns("EditorByte")
            Me.columnEditorPCodeComment = MyBase.Columns("EditorPCodeComment")
            Me.columnSystemID = MyBase.Columns("SystemID")
            Me.columnDatasource = MyBase.Columns("Datasource")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnEditorPCode = MyBase.Columns("EditorPCode")
        End Sub
        
    End Class
    
End Class
