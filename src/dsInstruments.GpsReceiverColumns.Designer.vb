Option Strict Off
Imports System.Data

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGPSID = MyBase.Columns("GPSID")
            Me.columnLLA_PX = MyBase.Columns("LLA_PX")
            Me.columnLLA_CY = MyBase.Columns("LLA_CY")
            Me.columnLLA_OV = MyBase.Columns("LLA_OV")
            Me.columnLLA_SI = MyBase.Columns("LLA_SI")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnBits = MyBase.Columns("Bits")
            Me.columnActiveType = MyBase.Columns("ActiveType")
            Me.columnUTCHQTime = MyBase.Columns("UTCHQTime")
            Me.columnUTCDayShift = MyBase.Columns("UTCDayShift")
            Me.columnECBFValueSet = MyBase.Columns("ECBFValueSet")
            Me.columnMScaleSet = MyBase.Columns("MScaleSet")
            Me.columnIdleSet = MyBase.Columns("IdleSet")
            Me.columnWRecord = MyBase.Columns("WRecord")
            Me.columnBaudSet = MyBase.Columns("BaudSet")
            Me.columnMessageType = MyBase.Columns("MessageType")
            Me.columnPortNumber = MyBase.Columns("PortNumber")
            Me.columnPortConfig = MyBase.Columns("PortConfig")
            Me.columnECB = MyBase.Columns("ECB")
            Me.columnMScale = MyBase.Columns("MScale")
            Me.columnSystemFault = MyBase.Columns("SystemFault")
            Me.columnTAU = MyBase.Columns("TAU")
            Me.columnTC = MyBase.Columns("TC")
            Me.columnTM = MyBase.Columns("TM")
            Me.columnTS = MyBase.Columns("TS")
            Me.columnDABC = MyBase.Columns("DABC")
            Me.columnDSGC = MyBase.Columns("DSGC")
            Me.columnCalibration = MyBase.Columns("Calibration")
            Me.columnMSE = MyBase.Columns("MSE")
            Me.columnGNSS = MyBase.Columns("GNSS")
            Me.columnLLA_REF = MyBase.Columns("LLA_REF")
            Me.columnA12 = MyBase.Columns("A12")
            Me.columnA20 = MyBase.Columns("A20")
            Me.columnA21 = MyBase.Columns("A21")
            Me.columnUTCCurrDate = MyBase.Columns("UTCCurrDate")
            Me.columnUTCFixYear = MyBase.Columns("UTCFixYear")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
            Me.columnField39 = MyBase.Columns("Field39")
            Me.columnField40 = MyBase.Columns("Field40")
            Me.columnField41 = MyBase.Columns("Field41")
            Me.columnField42 = MyBase.Columns("Field42")
            Me.columnField43 = MyBase.Columns("Field43")
            Me.columnField44 = MyBase.Columns("Field44")
            Me.columnField45 = MyBase.Columns("Field45")
            Me.columnField46 = MyBase.Columns("Field46")
            Me.columnField47 = MyBase.Columns("Field47")
            Me.columnField48 = MyBase.Columns("Field48")
            Me.columnField49 = MyBase.Columns("Field49")
            Me.columnField50 = MyBase.Columns("Field50")
            Me.columnField51 = MyBase.Columns("Field51")
            Me.columnField52 = MyBase.Columns("Field52")
            Me.columnField53 = MyBase.Columns("Field53")
            Me.columnField54 = MyBase.Columns("Field54")
            Me.columnField55 = MyBase.Columns("Field55")
            Me.columnField56 = MyBase.Columns("Field56")
        End Sub
        
    End Class
    
End Class
