' Adds null-test and null-set helpers to the transducer row for four validity columns: water
' speed, ground speed, stern ground speed and stern water speed. Each Is...Null function asks
' DataRow.IsNull about its column through tabledtTransducer. Each Set...Null sub stores DBNull in
' the same column, so after a Set...Null call the matching Is...Null returns True.
Option Strict Off 
Option Explicit On

<Global.System.Serializable(), _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Xml.Serialization.XmlRoot("dsInstruments"), _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtTransducerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the water speed validity cell holds DBNull; IsValidWaterSpeedValid
        ''' checks this first.
        ''' </summary>
        Public Function IscmbWaterspeedValidNull() As Boolean
            Return Me.IsNull(Me.tabledtTransducer.cmbWaterspeedValidColumn)
        End Function
        
        ''' <summary>
        ''' Clears the cell by writing DBNull rather than Nothing, since DBNull is what IsNull
        ''' detects.
        ''' </summary>
        Public Sub SetcmbWaterspeedValidNull()
            Me(Me.tabledtTransducer.cmbWaterspeedValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Both IsValidWaterSpeedValid and IsValidGroundSpeedValid read this check, so clearing
        ''' this column makes both return False.
        ''' </summary>
        Public Function IscmbGroundSpeedValidNull() As Boolean
            Return Me.IsNull(Me.tabledtTransducer.cmbGroundSpeedValidColumn)
        End Function
        
        Public Sub SetcmbGroundSpeedValidNull()
            Me(Me.tabledtTransducer.cmbGroundSpeedValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only IsValidGroundSpeedValid reads this check.
        ''' </summary>
        Public Function IscmbSternSpeedGroundValidNull() As Boolean
            Return Me.IsNull(Me.tabledtTransducer.cmbSternSpeedGroundValidColumn)
        End Function
        
        Public Sub SetcmbSternSpeedGroundValidNull()
            Me(Me.tabledtTransducer.cmbSternSpeedGroundValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only IsValidWaterSpeedValid reads this check.
        ''' </summary>
        Public Function IscmbSternSpeedWaterValidNull() As Boolean
            Return Me.IsNull(Me.tabledtTransducer.cmbSternSpeedWaterValidColumn)
        End Function
        
        Public Sub SetcmbSternSpeedWaterValidNull()
            Me(Me.tabledtTransducer.cmbSternSpeedWaterValidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
