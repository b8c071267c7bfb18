Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTransducerRow
        Inherits Global.System.Data.DataRow
        
        Friend Shared Function ToIntegerValue(ByVal e As Object) As Integer
            Return CInt(e)
        End Function
        
        Friend Shared Function GetCheckSumColumn(ByVal e As Object) As Object
            Return DirectCast(e, dsInstruments.dtTransducerDataTable).chkCheckSumColumn
        End Function
        
        Friend Shared Function IsWaterspeedValidNull(ByVal e As Object) As Boolean
            Return DirectCast(e, dsInstruments.dtTransducerRow).IscmbWaterspeedValidNull()
        End Function
        
        Friend Shared Function GetWaterspeedValidColumn(ByVal e As Object) As Object
            Return DirectCast(e, dsInstruments.dtTransducerDataTable).cmbWaterspeedValidColumn
        End Function
        
        Friend Shared Function IsGroundSpeedValidNull(ByVal e As Object) As Boolean
            Return DirectCast(e, dsInstruments.dtTransducerRow).IscmbGroundSpeedValidNull()
        End Function
        
        Friend Shared Function GetGroundSpeedValidColumn(ByVal e As Object) As Object
            Return DirectCast(e, dsInstruments.dtTransducerDataTable).cmbGroundSpeedValidColumn
        End Function
        
        Friend Shared Function IsSternSpeedGroundValidNull(ByVal e As Object) As Boolean
            Return DirectCast(e, dsInstruments.dtTransducerRow).IscmbSternSpeedGroundValidNull()
        End Function
        
        Friend Shared Function GetSternSpeedGroundValidColumn(ByVal e As Object) As Object
            Return DirectCast(e, dsInstruments.dtTransducerDataTable).cmbSternSpeedGroundValidColumn
        End Function
        
        Friend Shared Function IsSternSpeedWaterValidNull(ByVal e As Object) As Boolean
            Return DirectCast(e, dsInstruments.dtTransducerRow).IscmbSternSpeedWaterValidNull()
        End Function
        
        Friend Shared Function GetSternSpeedWaterValidColumn(ByVal e As Object) As Object
            Return DirectCast(e, dsInstruments.dtTransducerDataTable).cmbSternSpeedWaterValidColumn
        End Function
        
        Friend Shared Function IsColumnNull(ByVal e As Object, ByVal o As Object) As Boolean
            Return DirectCast(e, Global.System.Data.DataRow).IsNull(DirectCast(o, Global.System.Data.DataColumn))
        End Function
        
        Friend Shared Function GetValue(ByVal e As Object) As Object
            Return e
        End Function
    End Class
    
End Class
