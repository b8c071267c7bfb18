<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me.column01 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(52494), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column01)
            Me.column02 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13294), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column02)
            Me.column03 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(3736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column03)
            Me.column04 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(3828), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column04)
            Me.column05 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13256), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column05)
            Me.column06 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(33900), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column06)
            Me.column07 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column07)
            Me.column08 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column08)
            Me.column09 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(52584), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column09)
            Me.column10 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14662), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14636), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14298), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13824), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14030), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14168), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13900), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(54552), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15502), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15612), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15378), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15436), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14728), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14886), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15078), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(15192), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column29)
            Me.column03.DefaultValue = ColumnNameLookup.StringTable.GetString(14156)
            Me.column04.AllowDBNull = false
            Me.column04.DefaultValue = CType(0,Object)
            Me.column05.AllowDBNull = false
            Me.column05.DefaultValue = ColumnNameLookup.StringTable.GetString(52698)
            Me.column06.AllowDBNull = false
            Me.column06.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
            Me.column07.AllowDBNull = false
            Me.column07.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
            Me.column08.DefaultValue = CType("",String)
            Me.column09.DefaultValue = CType(true,Object)
            Me.column10.AllowDBNull = false
            Me.column10.Caption = ColumnNameLookup.StringTable.GetString(14636)
            Me.column10.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
            Me.column11.AllowDBNull = false
            Me.column11.Caption = ColumnNameLookup.StringTable.GetString(14636)
            Me.column11.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
            Me.column12.AllowDBNull = false
            Me.column12.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
            Me.column13.Caption = ColumnNameLookup.StringTable.GetString(14168)
            Me.column14.Caption = ColumnNameLookup.StringTable.GetString(14168)
            Me.column15.Caption = ColumnNameLookup.StringTable.GetString(14168)
            Me.column17.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column18.Caption = ""
            Me.column19.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column20.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column21.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column22.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column23.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column24.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column25.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column26.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column27.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column28.Caption = ColumnNameLookup.StringTable.GetString(45572)
            Me.column29.Caption = ColumnNameLookup.StringTable.GetString(45572)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtAttitudeRow() As dtAttitudeRow
            Return CType(Me.NewRow,dtAttitudeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtAttitudeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtAttitudeRow)
        End Function
        
    End Class
    
End Class
