' Defines a typed DataSet with a nested settings table whose add method takes every value as a
' String and stores it positionally in a new row. A caller fills a row through
' AdddtGeneralSettingsRow, which creates a detached row with NewRow, copies the 46 arguments into
' ItemArray in column order and only then attaches the row to Rows. Clone and InitVars work as a
' pair: the base copy builds new column objects, so InitVars must rebind the cached column fields
' to them. If it does not, those fields still point at the source table's columns.
<Global.System.Serializable(), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)

        ''' <summary>
        ''' Builds and attaches one row in a single call, so the argument order must match the
        ''' column order exactly. The first argument lands in the MagVar column and the 46th in
        ''' Include24B, as InitVars lists them. Reordering columns without reordering these
        ''' parameters would silently store values under the wrong settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function AdddtGeneralSettingsRow(ByVal tbMagVar As String, ByVal rbMagVarEast As String, ByVal rbMagVarWest As String, ByVal tbUTCoffset As String, ByVal rbNauticalMiles As String, ByVal rbKilometers As String, ByVal rbVersion220 As String, ByVal rbVersion230 As String, ByVal tbDiffAge As String, ByVal tbDiffStation As String, ByVal cmbLocalDatumCode As String, ByVal tbSubdivision As String, ByVal cmbRefDatumCode As String, ByVal tbLatOffset As String, ByVal cmbNS As String, ByVal tbLonOffset As String, ByVal cmbEW As String, ByVal tbAltOffset As String, ByVal tbLogFilePath As String, ByVal udCCMaxVelocity As String, ByVal udCCMaxAltitude As String, ByVal udCCMaxRudder As String, ByVal udInitRange As String, ByVal tbInitLatPos As String, ByVal tbInitLonPos As String, ByVal rbSaveAlways As String, ByVal rbSaveNever As String, ByVal rbSaveAsk As String, ByVal chkLogDateTime As String, ByVal chkLogObjectID As String, ByVal chkLogPort As String, ByVal chkNGW1 As String, ByVal cmbNGW1Port As String, ByVal chkNGT1 As String, ByVal cmbNGT1Port As String, ByVal chkNewVersion As String, ByVal udNoOfDecimalsLatLon As String, ByVal rbUTCReal As String, ByVal rbUTCTweaked As String, ByVal chkAltitudeSim As String, ByVal chkAutoStart As String, ByVal chkApplyROTtoVDO As String, ByVal rbChannelA As String, ByVal rbChannelB As String, ByVal rbChannelAlternate As String, ByVal chkInclude24B As String) As dtGeneralSettingsRow
            ' NewRow gives a row that has the table's schema and column defaults but is not yet in
            ' Rows, so filling it cannot trip constraints or row events halfway through.
            Dim rowdtGeneralSettingsRow As dtGeneralSettingsRow = CType(Me.NewRow, dtGeneralSettingsRow)
            ' The values are collected in parameter order because ItemArray assigns by index, not
            ' by name. The array holds 46 entries, one for each column bound in InitVars.
            Dim columnValuesArray() As Object = New Object() {tbMagVar, rbMagVarEast, rbMagVarWest, tbUTCoffset, rbNauticalMiles, rbKilometers, rbVersion220, rbVersion230, tbDiffAge, tbDiffStation, cmbLocalDatumCode, tbSubdivision, cmbRefDatumCode, tbLatOffset, cmbNS, tbLonOffset, cmbEW, tbAltOffset, tbLogFilePath, udCCMaxVelocity, udCCMaxAltitude, udCCMaxRudder, udInitRange, tbInitLatPos, tbInitLonPos, rbSaveAlways, rbSaveNever, rbSaveAsk, chkLogDateTime, chkLogObjectID, chkLogPort, chkNGW1, cmbNGW1Port, chkNGT1, cmbNGT1Port, chkNewVersion, udNoOfDecimalsLatLon, rbUTCReal, rbUTCTweaked, chkAltitudeSim, chkAutoStart, chkApplyROTtoVDO, rbChannelA, rbChannelB, rbChannelAlternate, chkInclude24B}
            ' Each element is converted to its column's type as it is assigned. An argument passed
            ' as Nothing leaves that column at its default. An array longer than the column count
            ' raises an exception before the row is added.
            rowdtGeneralSettingsRow.ItemArray = columnValuesArray
            ' The row is attached only after every value is set, and it enters the Added state. A
            ' constraint violation here throws and leaves the row detached and out of the table.
            Me.Rows.Add(rowdtGeneralSettingsRow)
            ' The same row object now in Rows is returned, so the caller can edit it further or
            ' read it back.
            Return rowdtGeneralSettingsRow
        End Function

        ''' <summary>
        ''' Returns a copy with the same schema and no rows. The copy is usable through the typed
        ''' column fields only because InitVars runs on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why the cast
            ' to the typed table succeeds. The base copy has fresh column objects but none of this
            ' class's cached fields.
            Dim cln As dtGeneralSettingsDataTable = CType(MyBase.Clone, dtGeneralSettingsDataTable)
            ' Without this step, the copy's column fields would still refer to the columns of the
            ' original table.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable uses this override when it needs a new empty table, so copies keep
        ''' the derived type instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGeneralSettingsDataTable
        End Function

        ''' <summary>
        ''' Caches each column by looking it up by name in the current Columns collection. It must
        ''' run after the columns exist, and again after any operation that replaces them, such as
        ''' Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' The string indexer of Columns returns Nothing for a name it does not find, so a
            ' renamed or missing column leaves its field Nothing instead of failing here.
            Me.columnMagVar = MyBase.Columns(dtGeneralSettingsDataTable.MagVarColumnName)
            Me.columnMagVarEast = MyBase.Columns(dtGeneralSettingsDataTable.MagVarEastColumnName)
            Me.columnMagVarWest = MyBase.Columns(dtGeneralSettingsDataTable.MagVarWestColumnName)
            Me.columnUTCoffset = MyBase.Columns(dtGeneralSettingsDataTable.UTCoffsetColumnName)
            Me.columnNauticalMiles = MyBase.Columns(dtGeneralSettingsDataTable.NauticalMilesColumnName)
            Me.columnKilometers = MyBase.Columns(dtGeneralSettingsDataTable.KilometersColumnName)
            Me.columnVersion220 = MyBase.Columns(dtGeneralSettingsDataTable.Version220ColumnName)
            Me.columnVersion230 = MyBase.Columns(dtGeneralSettingsDataTable.Version230ColumnName)
            Me.columnDiffAge = MyBase.Columns(dtGeneralSettingsDataTable.DiffAgeColumnName)
            Me.columnDiffStation = MyBase.Columns(dtGeneralSettingsDataTable.DiffStationColumnName)
            Me.columnLocalDatumCode = MyBase.Columns(dtGeneralSettingsDataTable.LocalDatumCodeColumnName)
            Me.columnSubdivision = MyBase.Columns(dtGeneralSettingsDataTable.SubdivisionColumnName)
            Me.columnRefDatumCode = MyBase.Columns(dtGeneralSettingsDataTable.RefDatumCodeColumnName)
            Me.columnLatOffset = MyBase.Columns(dtGeneralSettingsDataTable.LatOffsetColumnName)
            Me.columnNS = MyBase.Columns(dtGeneralSettingsDataTable.NSColumnName)
            Me.columnLonOffset = MyBase.Columns(dtGeneralSettingsDataTable.LonOffsetColumnName)
            Me.columnEW = MyBase.Columns(dtGeneralSettingsDataTable.EWColumnName)
            Me.columnAltOffset = MyBase.Columns(dtGeneralSettingsDataTable.AltOffsetColumnName)
            Me.columnLogFilePath = MyBase.Columns(dtGeneralSettingsDataTable.LogFilePathColumnName)
            Me.columnCCMaxVelocity = MyBase.Columns(dtGeneralSettingsDataTable.CCMaxVelocityColumnName)
            Me.columnCCMaxAltitude = MyBase.Columns(dtGeneralSettingsDataTable.CCMaxAltitudeColumnName)
            Me.columnCCMaxRudder = MyBase.Columns(dtGeneralSettingsDataTable.CCMaxRudderColumnName)
            Me.columnInitRange = MyBase.Columns(dtGeneralSettingsDataTable.InitRangeColumnName)
            Me.columnInitLatPos = MyBase.Columns(dtGeneralSettingsDataTable.InitLatPosColumnName)
            Me.columnInitLonPos = MyBase.Columns(dtGeneralSettingsDataTable.InitLonPosColumnName)
            ' SaveAlways, SaveNever and SaveAsk are three separate columns, each filled from its
            ' own string argument in the add method.
            Me.columnSaveAlways = MyBase.Columns(dtGeneralSettingsDataTable.SaveAlwaysColumnName)
            Me.columnSaveNever = MyBase.Columns(dtGeneralSettingsDataTable.SaveNeverColumnName)
            Me.columnSaveAsk = MyBase.Columns(dtGeneralSettingsDataTable.SaveAskColumnName)
            Me.columnLogDateTime = MyBase.Columns(dtGeneralSettingsDataTable.LogDateTimeColumnName)
            Me.columnLogObjectID = MyBase.Columns(dtGeneralSettingsDataTable.LogObjectIDColumnName)
            Me.columnLogPort = MyBase.Columns(dtGeneralSettingsDataTable.LogPortColumnName)
            Me.columnNGW1 = MyBase.Columns(dtGeneralSettingsDataTable.NGW1ColumnName)
            Me.columnNGW1Port = MyBase.Columns(dtGeneralSettingsDataTable.NGW1PortColumnName)
            Me.columnNGT1 = MyBase.Columns(dtGeneralSettingsDataTable.NGT1ColumnName)
            Me.columnNGT1Port = MyBase.Columns(dtGeneralSettingsDataTable.NGT1PortColumnName)
            Me.columnNewVersion = MyBase.Columns(dtGeneralSettingsDataTable.NewVersionColumnName)
            Me.columnNoOfDecimalsLatLon = MyBase.Columns(dtGeneralSettingsDataTable.NoOfDecimalsLatLonColumnName)
            Me.columnUTCReal = MyBase.Columns(dtGeneralSettingsDataTable.UTCRealColumnName)
            Me.columnUTCTweaked = MyBase.Columns(dtGeneralSettingsDataTable.UTCTweakedColumnName)
            Me.columnAltitudeSim = MyBase.Columns(dtGeneralSettingsDataTable.AltitudeSimColumnName)
            Me.columnAutoStart = MyBase.Columns(dtGeneralSettingsDataTable.AutoStartColumnName)
            Me.columnApplyROTtoVDO = MyBase.Columns(dtGeneralSettingsDataTable.ApplyROTtoVDOColumnName)
            ' ChannelA, ChannelB and ChannelAlternate are likewise separate columns, at positions
            ' 43 to 45 of the ItemArray order.
            Me.columnChannelA = MyBase.Columns(dtGeneralSettingsDataTable.ChannelAColumnName)
            Me.columnChannelB = MyBase.Columns(dtGeneralSettingsDataTable.ChannelBColumnName)
            Me.columnChannelAlternate = MyBase.Columns(dtGeneralSettingsDataTable.ChannelAlternateColumnName)
            ' Include24B is the last column bound and matches the last element of the value array
            ' in the add method. Appending a column means adding it at the end of both lists.
            Me.columnInclude24B = MyBase.Columns(dtGeneralSettingsDataTable.Include24BColumnName)
        End Sub
    End Class

End Class
