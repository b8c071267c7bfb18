Option Strict Off
Option Explicit On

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
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.colUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.colUnit_ID)
            Me.columnDataType = New Global.System.Data.DataColumn("DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType)
            Me.columnAvionics_ID = New Global.System.Data.DataColumn("Avionics_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvionics_ID)
            Me.columnBelongsToEquipment = New Global.System.Data.DataColumn("BelongsToEquipment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelongsToEquipment)
            Me.columnEquipmentReplayName = New Global.System.Data.DataColumn("EquipmentReplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentReplayName)
            Me.columnEquipmentOutputName = New Global.System.Data.DataColumn("EquipmentOutputName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentOutputName)
            Me.columnEquipmentID = New Global.System.Data.DataColumn("EquipmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentID)
            Me.columnEquipmentNomenclature = New Global.System.Data.DataColumn("EquipmentNomenclature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentNomenclature)
            Me.columnEquipmentManufacturer = New Global.System.Data.DataColumn("EquipmentManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentManufacturer)
            Me.columnMainVerticalGyro_ID = New Global.System.Data.DataColumn("MainVerticalGyro_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainVerticalGyro_ID)
            Me.columnReportAnHRUAttitude = New Global.System.Data.DataColumn("ReportAnHRUAttitude", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportAnHRUAttitude)
            Me.columnEquipmentSaveName = New Global.System.Data.DataColumn("EquipmentSaveName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentSaveName)
            Me.columnMaxMethodOfLockedFlight_ID = New Global.System.Data.DataColumn("MaxMethodOfLockedFlight_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxMethodOfLockedFlight_ID)
            Me.columnPitchLimitValue = New Global.System.Data.DataColumn("PitchLimitValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPitchLimitValue)
            Me.columnRollLimitPlusValue = New Global.System.Data.DataColumn("RollLimitPlusValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollLimitPlusValue)
            Me.columnRollLimitMinusValue = New Global.System.Data.DataColumn("RollLimitMinusValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollLimitMinusValue)
            Me.columnPitchOffsetVal = New Global.System.Data.DataColumn("PitchOffsetVal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPitchOffsetVal)
            Me.columnCollectiveOffsetValue = New Global.System.Data.DataColumn("CollectiveOffsetValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectiveOffsetValue)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtAttitudeRow() As dtAttitudeRow
            Return CType(Me.NewRow, dtAttitudeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtAttitudeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtAttitudeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtAttitudeRowChanged(Me, New dtAttitudeRowChangeEvent(CType(e.Row, dtAttitudeRow), e.Action))
        End Sub
        
    End Class
    
End Class
