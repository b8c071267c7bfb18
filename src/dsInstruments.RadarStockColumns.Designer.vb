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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRadarRow)
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTicker = MyBase.Columns("Ticker")
            Me.columnEPS_GrowthRevision = MyBase.Columns("EPS_GrowthRevision")
            Me.columnP_Value = MyBase.Columns("P_Value")
            Me.columnP_Quality = MyBase.Columns("P_Quality")
            Me.columnEarningsSuprises = MyBase.Columns("EarningsSuprises")
            Me.columnP_BookValue = MyBase.Columns("P_BookValue")
            Me.columnDebtRatio = MyBase.Columns("DebtRatio")
            Me.columnDebtCapacity = MyBase.Columns("DebtCapacity")
            Me.columnPriceTarget = MyBase.Columns("PriceTarget")
            Me.columnCommercials = MyBase.Columns("Commercials")
            Me.columnP_OCFPerShare = MyBase.Columns("P_OCFPerShare")
            Me.columnP_FCFPerShare = MyBase.Columns("P_FCFPerShare")
            Me.columnP_Earnings = MyBase.Columns("P_Earnings")
            Me.columnECR = MyBase.Columns("ECR")
            Me.columnP_NetCurrentAssets = MyBase.Columns("P_NetCurrentAssets")
            Me.columnPositionTrades = MyBase.Columns("PositionTrades")
            Me.columnOperatingMargin = MyBase.Columns("OperatingMargin")
            Me.columnReturnOnEquity = MyBase.Columns("ReturnOnEquity")
            Me.columnReturnOnAssetsALM = MyBase.Columns("ReturnOnAssetsALM")
            Me.columnReturnOnAssetsTTM = MyBase.Columns("ReturnOnAssetsTTM")
            Me.columnReturnOnInvestedCapital = MyBase.Columns("ReturnOnInvestedCapital")
            Me.columnPriceToTangiblBookValue = MyBase.Columns("PriceToTangiblBookValue")
            Me.columnPriceToSalesTTM = MyBase.Columns("PriceToSalesTTM")
            Me.columnCurrentRatio = MyBase.Columns("CurrentRatio")
            Me.columnEPS_growthToPeers = MyBase.Columns("EPS_growthToPeers")
            Me.columnEPS_growthTrend = MyBase.Columns("EPS_growthTrend")
            Me.columnSumES = MyBase.Columns("SumES")
            Me.columnEarningToPriceRatio = MyBase.Columns("EarningToPriceRatio")
            Me.columnMomentOsci = MyBase.Columns("MomentOsci")
            Me.columnEarningPower = MyBase.Columns("EarningPower")
            Me.columnSharesBuyBack = MyBase.Columns("SharesBuyBack")
            Me.columnRoa = MyBase.Columns("Roa")
            Me.columnEquityRatio = MyBase.Columns("EquityRatio")
            Me.columnDebtExtinguishTime = MyBase.Columns("DebtExtinguishTime")
            Me.columnValueMix = MyBase.Columns("ValueMix")
            Me.columnYields = MyBase.Columns("Yields")
        End Sub
        
    End Class
    
End Class
