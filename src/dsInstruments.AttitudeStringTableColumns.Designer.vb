<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.column01 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column01)
            Me.column02 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column02)
            Me.column03 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10366), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column03)
            Me.column04 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6106), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column04)
            Me.column05 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10270), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column05)
            Me.column06 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(34784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column06)
            Me.column07 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10250), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column07)
            Me.column08 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10238), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column08)
            Me.column09 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(73024), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column09)
            Me.column10 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11710), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11356), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10876), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11088), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11226), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10952), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(74992), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12576), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12686), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12452), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11894), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12084), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11960), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12152), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12266), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column29)
            Me.column03.DefaultValue = CType(StringTable.Strings2.GetString(11214), String)
            Me.column04.AllowDBNull = False
            Me.column04.DefaultValue = CType(0, Integer)
            Me.column05.AllowDBNull = False
            Me.column05.DefaultValue = CType(StringTable.Strings2.GetString(73138), String)
            Me.column06.AllowDBNull = False
            Me.column06.DefaultValue = CType(StringTable.Strings2.GetString(46334), String)
            Me.column07.AllowDBNull = False
            Me.column07.DefaultValue = CType(StringTable.Strings2.GetString(46334), String)
            Me.column08.DefaultValue = CType("", String)
            Me.column09.DefaultValue = CType(True, Boolean)
            Me.column10.AllowDBNull = False
            Me.column10.Caption = StringTable.Strings2.GetString(11710)
            Me.column10.DefaultValue = CType(StringTable.Strings2.GetString(46334), String)
            Me.column11.AllowDBNull = False
            Me.column11.Caption = StringTable.Strings2.GetString(11710)
            Me.column11.DefaultValue = CType(StringTable.Strings2.GetString(46334), String)
            Me.column12.AllowDBNull = False
            Me.column12.DefaultValue = CType(StringTable.Strings2.GetString(46334), String)
            Me.column13.Caption = StringTable.Strings2.GetString(11226)
            Me.column14.Caption = StringTable.Strings2.GetString(11226)
            Me.column15.Caption = StringTable.Strings2.GetString(11226)
            Me.column17.Caption = StringTable.Strings2.GetString(53660)
            Me.column18.Caption = ""
            Me.column19.Caption = StringTable.Strings2.GetString(53660)
            Me.column20.Caption = StringTable.Strings2.GetString(53660)
            Me.column21.Caption = StringTable.Strings2.GetString(53660)
            Me.column22.Caption = StringTable.Strings2.GetString(53660)
            Me.column23.Caption = StringTable.Strings2.GetString(53660)
            Me.column24.Caption = StringTable.Strings2.GetString(53660)
            Me.column25.Caption = StringTable.Strings2.GetString(53660)
            Me.column26.Caption = StringTable.Strings2.GetString(53660)
            Me.column27.Caption = StringTable.Strings2.GetString(53660)
            Me.column28.Caption = StringTable.Strings2.GetString(53660)
            Me.column29.Caption = StringTable.Strings2.GetString(53660)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtAttitudeRow() As dtAttitudeRow
            Return CType(Me.NewRow,dtAttitudeRow)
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
        
    End Class
    
End Class
