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
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGPSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me.columnnGPSID = MyBase.Columns("nGPSID")
            Me.columnsGPSType = MyBase.Columns("sGPSType")
            Me.columnsComPort = MyBase.Columns("sComPort")
            Me.columnsPortSpeed = MyBase.Columns("sPortSpeed")
            Me.columnsParity = MyBase.Columns("sParity")
            Me.columnsDataBits = MyBase.Columns("sDataBits")
            Me.columnsStopBits = MyBase.Columns("sStopBits")
            Me.columnnHandshake = MyBase.Columns("nHandshake")
            Me.columnsLat1 = MyBase.Columns("sLat1")
            Me.columnsLat2 = MyBase.Columns("sLat2")
            Me.columnsLat3 = MyBase.Columns("sLat3")
            Me.columnsLong1 = MyBase.Columns("sLong1")
            Me.columnsLong2 = MyBase.Columns("sLong2")
            Me.columnsLong3 = MyBase.Columns("sLong3")
            Me.columnsHeight = MyBase.Columns("sHeight")
            Me.columnsSpeed = MyBase.Columns("sSpeed")
            Me.columnsHeading = MyBase.Columns("sHeading")
            Me.columnnFix = MyBase.Columns("nFix")
            Me.columnsSatellites = MyBase.Columns("sSatellites")
            Me.columnsHDOP = MyBase.Columns("sHDOP")
            Me.columnsPDOP = MyBase.Columns("sPDOP")
            Me.columnsVDOP = MyBase.Columns("sVDOP")
            Me.columnsUTCTime = MyBase.Columns("sUTCTime")
            Me.columnsUTCDate = MyBase.Columns("sUTCDate")
            Me.columnsMapPopup = MyBase.Columns("sMapPopup")
            Me.columndGPRMCCapture = MyBase.Columns("dGPRMCCapture")
            Me.columnsUseRMC = MyBase.Columns("sUseRMC")
            Me.columnsNetworkAddress = MyBase.Columns("sNetworkAddress")
            Me.columnsGPName = MyBase.Columns("sGPName")
            Me.columnnGPFixMode = MyBase.Columns("nGPFixMode")
            Me.columnnMaxSats = MyBase.Columns("nMaxSats")
            Me.columnsAltAsHAE = MyBase.Columns("sAltAsHAE")
        End Sub
        
    End Class
    
End Class
