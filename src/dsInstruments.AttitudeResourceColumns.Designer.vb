Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.column1 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(55246), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10366), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(6106), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10270), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(31940), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10250), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10238), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(68358), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11710), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11356), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10876), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11088), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11226), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(10952), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(70326), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12576), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12686), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12452), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11894), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12084), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(11960), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12152), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(ColumnNameResources.StringLookup.GetString(12266), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column29)
            Me.column3.DefaultValue = ColumnNameResources.StringLookup.GetString(11214)
            Me.column4.AllowDBNull = False
            Me.column4.DefaultValue = 0
            Me.column5.AllowDBNull = False
            Me.column5.DefaultValue = ColumnNameResources.StringLookup.GetString(68472)
            Me.column6.AllowDBNull = False
            Me.column6.DefaultValue = ColumnNameResources.StringLookup.GetString(43804)
            Me.column7.AllowDBNull = False
            Me.column7.DefaultValue = ColumnNameResources.StringLookup.GetString(43804)
            Me.column8.DefaultValue = ""
            Me.column9.DefaultValue = True
            Me.column10.AllowDBNull = False
            Me.column10.Caption = ColumnNameResources.StringLookup.GetString(11710)
            Me.column10.DefaultValue = ColumnNameResources.StringLookup.GetString(43804)
            Me.column11.AllowDBNull = False
            Me.column11.Caption = ColumnNameResources.StringLookup.GetString(11710)
            Me.column11.DefaultValue = ColumnNameResources.StringLookup.GetString(43804)
            Me.column12.AllowDBNull = False
            Me.column12.DefaultValue = ColumnNameResources.StringLookup.GetString(43804)
            Me.column13.Caption = ColumnNameResources.StringLookup.GetString(11226)
            Me.column14.Caption = ColumnNameResources.StringLookup.GetString(11226)
            Me.column15.Caption = ColumnNameResources.StringLookup.GetString(11226)
            Me.column17.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column18.Caption = ""
            Me.column19.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column20.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column21.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column22.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column23.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column24.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column25.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column26.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column27.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column28.Caption = ColumnNameResources.StringLookup.GetString(51022)
            Me.column29.Caption = ColumnNameResources.StringLookup.GetString(51022)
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
