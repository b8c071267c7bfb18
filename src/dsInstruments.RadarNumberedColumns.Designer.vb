Option Strict Off
Option Explicit On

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
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me.column01 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(52494), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column01)
            Me.column02 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13294), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column02)
            Me.column03 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39982), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column03)
            Me.column04 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(3572), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column04)
            Me.column05 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39212), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column05)
            Me.column06 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(54392), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column06)
            Me.column07 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39858), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column07)
            Me.column08 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(462), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column08)
            Me.column09 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(426), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column09)
            Me.column10 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(14030), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39476), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(5260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(29196), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39828), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39724), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39526), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39504), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39618), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39600), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(54418), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(33900), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13236), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(13224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38206), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38132), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(3736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(3828), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(52584), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column30)
            Me.column31 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(5630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column31)
            Me.column32 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(5614), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column32)
            Me.column33 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(39018), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column33)
            Me.column34 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38964), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column34)
            Me.column35 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38938), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column35)
            Me.column36 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38890), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column36)
            Me.column37 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38600), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column37)
            Me.column38 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38566), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column38)
            Me.column39 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38520), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column39)
            Me.column40 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38476), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column40)
            Me.column41 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38446), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column41)
            Me.column42 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38412), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column42)
            Me.column43 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(38076), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column43)
            Me.column44 = New Global.System.Data.DataColumn(ColumnNameLookup.StringTable.GetString(37946), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column44)
            Me.column03.DefaultValue = ColumnNameLookup.StringTable.GetString(4542)
            Me.column08.DefaultValue = ColumnNameLookup.StringTable.GetString(4322)
            Me.column09.DefaultValue = ColumnNameLookup.StringTable.GetString(4356)
            Me.column12.DefaultValue = ColumnNameLookup.StringTable.GetString(52662)
            Me.column13.DefaultValue = ColumnNameLookup.StringTable.GetString(4542)
            Me.column18.Caption = ColumnNameLookup.StringTable.GetString(39724)
            Me.column19.Caption = ColumnNameLookup.StringTable.GetString(39526)
            Me.column20.Caption = ColumnNameLookup.StringTable.GetString(39724)
            Me.column21.Caption = ColumnNameLookup.StringTable.GetString(39724)
            Me.column22.Caption = ColumnNameLookup.StringTable.GetString(48254)
            Me.column24.DefaultValue = False
            Me.column25.DefaultValue = ""
            Me.column44.AllowDBNull = False
            Me.column44.DefaultValue = ColumnNameLookup.StringTable.GetString(50880)
        End Sub
        
    End Class
    
End Class
