'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtGeneralSettingsRow( _
                    ByVal tbMagVar As String, _
                    ByVal rbMagVarEast As String, _
                    ByVal rbMagVarWest As String, _
                    ByVal tbUTCoffset As String, _
                    ByVal rbNauticalMiles As String, _
                    ByVal rbKilometers As String, _
                    ByVal rbVersion220 As String, _
                    ByVal rbVersion230 As String, _
                    ByVal tbDiffAge As String, _
                    ByVal tbDiffStation As String, _
                    ByVal cmbLocalDatumCode As String, _
                    ByVal tbSubdivision As String, _
                    ByVal cmbRefDatumCode As String, _
                    ByVal tbLatOffset As String, _
                    ByVal cmbNS As String, _
                    ByVal tbLonOffset As String, _
                    ByVal cmbEW As String, _
                    ByVal tbAltOffset As String, _
                    ByVal tbLogFilePath As String, _
                    ByVal udCCMaxVelocity As String, _
                    ByVal udCCMaxAltitude As String, _
                    ByVal udCCMaxRudder As String, _
                    ByVal udInitRange As String, _
                    ByVal tbInitLatPos As String, _
                    ByVal tbInitLonPos As String, _
                    ByVal rbSaveAlways As String, _
                    ByVal rbSaveNever As String, _
                    ByVal rbSaveAsk As String, _
                    ByVal chkLogDateTime As String, _
                    ByVal chkLogObjectID As String, _
                    ByVal chkLogPort As String, _
                    ByVal chkNGW1 As String, _
                    ByVal cmbNGW1Port As String, _
                    ByVal chkNGT1 As String, _
                    ByVal cmbNGT1Port As String, _
                    ByVal chkNewVersion As String, _
                    ByVal udNoOfDecimalsLatLon As String, _
                    ByVal rbUTCReal As String, _
                    ByVal rbUTCTweaked As String, _
                    ByVal chkAltitudeSim As String, _
                    ByVal chkAutoStart As String, _
                    ByVal chkApplyROTtoVDO As String, _
                    ByVal rbChannelA As String, _
                    ByVal rbChannelB As String, _
                    ByVal rbChannelAlternate As String, _
                    ByVal chkInclude24B As String, _
                    ByVal chkCheckSentenceLength As String) As dtGeneralSettingsRow
            Dim rowdtGeneralSettingsRow As dtGeneralSettingsRow = CType(Me.NewRow,dtGeneralSettingsRow)
            Dim columnValuesArray() As Object = New Object() {tbMagVar, rbMagVarEast, rbMagVarWest, tbUTCoffset, rbNauticalMiles, rbKilometers, rbVersion220, rbVersion230, tbDiffAge, tbDiffStation, cmbLocalDatumCode, tbSubdivision, cmbRefDatumCode, tbLatOffset, cmbNS, tbLonOffset, cmbEW, tbAltOffset, tbLogFilePath, udCCMaxVelocity, udCCMaxAltitude, udCCMaxRudder, udInitRange, tbInitLatPos, tbInitLonPos, rbSaveAlways, rbSaveNever, rbSaveAsk, chkLogDateTime, chkLogObjectID, chkLogPort, chkNGW1, cmbNGW1Port, chkNGT1, cmbNGT1Port, chkNewVersion, udNoOfDecimalsLatLon, rbUTCReal, rbUTCTweaked, chkAltitudeSim, chkAutoStart, chkApplyROTtoVDO, rbChannelA, rbChannelB, rbChannelAlternate, chkInclude24B, chkCheckSentenceLength}
            rowdtGeneralSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtGeneralSettingsRow)
            Return rowdtGeneralSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGeneralSettingsDataTable = CType(MyBase.Clone,dtGeneralSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGeneralSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMagVar = MyBase.Columns("MagVar")
            Me.columnrbMagVarEast = MyBase.Columns("rbMagVarEast")
            Me.columnrbMagVarWest = MyBase.Columns("rbMagVarWest")
            Me.columnUTCoffset = MyBase.Columns("UTCoffset")
            Me.columnrbNauticalMiles = MyBase.Columns("rbNauticalMiles")
            Me.columnrbKilometers = MyBase.Columns("rbKilometers")
            Me.columnrbVersion220 = MyBase.Columns("rbVersion220")
            Me.columnrbVersion230 = MyBase.Columns("rbVersion230")
            Me.columnDiffAge = MyBase.Columns("DiffAge")
            Me.columnDiffStation = MyBase.Columns("DiffStation")
            Me.columnLocalDatumCode = MyBase.Columns("LocalDatumCode")
            Me.columnSubdivision = MyBase.Columns("Subdivision")
            Me.columnRefDatumCode = MyBase.Columns("RefDatumCode")
            Me.columnLatOffset = MyBase.Columns("LatOffset")
            Me.columnNS = MyBase.Columns("NS")
            Me.columnLonOffset = MyBase.Columns("LonOffset")
            Me.columnEW = MyBase.Columns("EW")
            Me.columnAltOffset = MyBase.Columns("AltOffset")
            Me.columnLogFilePath = MyBase.Columns("LogFilePath")
            Me.columnudCCMaxVelocity = MyBase.Columns("udCCMaxVelocity")
            Me.columnudCCMaxAltitude = MyBase.Columns("udCCMaxAltitude")
            Me.columnudCCMaxRudder = MyBase.Columns("udCCMaxRudder")
            Me.columnudInitRange = MyBase.Columns("udInitRange")
            Me.columntbInitLatPos = MyBase.Columns("tbInitLatPos")
            Me.columntbInitLonPos = MyBase.Columns("tbInitLonPos")
            Me.columnrbSaveAlways = MyBase.Columns("rbSaveAlways")
            Me.columnrbSaveNever = MyBase.Columns("rbSaveNever")
            Me.columnrbSaveAsk = MyBase.Columns("rbSaveAsk")
            Me.columnLogDateTime = MyBase.Columns("LogDateTime")
            Me.columnLogObjectID = MyBase.Columns("LogObjectID")
            Me.columnLogPort = MyBase.Columns("LogPort")
            Me.columnNGW1 = MyBase.Columns("NGW1")
            Me.columnNGW1Port = MyBase.Columns("NGW1Port")
            Me.columnNGT1 = MyBase.Columns("NGT1")
            Me.columnNGT1Port = MyBase.Columns("NGT1Port")
            Me.columnNewVersion = MyBase.Columns("NewVersion")
            Me.columnudNoOfDecimalsLatLon = MyBase.Columns("udNoOfDecimalsLatLon")
            Me.columnrbUTCReal = MyBase.Columns("rbUTCReal")
            Me.columnrbUTCTweaked = MyBase.Columns("rbUTCTweaked")
            Me.columnAltitudeSim = MyBase.Columns("AltitudeSim")
            Me.columnAutoStart = MyBase.Columns("AutoStart")
            Me.columnApplyROTtoVDO = MyBase.Columns("ApplyROTtoVDO")
            Me.columnrbChannelA = MyBase.Columns("rbChannelA")
            Me.columnrbChannelB = MyBase.Columns("rbChannelB")
            Me.columnrbChannelAlternate = MyBase.Columns("rbChannelAlternate")
            Me.columnInclude24B = MyBase.Columns("Include24B")
            Me.columnCheckSentenceLength = MyBase.Columns("CheckSentenceLength")
        End Sub
        
    End Class
    
End Class
