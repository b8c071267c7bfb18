Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)

        Private columntbMagVar As Global.System.Data.DataColumn

        Private columnrbMagVarEast As Global.System.Data.DataColumn

        Private columnrbMagVarWest As Global.System.Data.DataColumn

        Private columntbUTCoffset As Global.System.Data.DataColumn

        Private columnrbNauticalMiles As Global.System.Data.DataColumn

        Private columnrbKilometers As Global.System.Data.DataColumn

        Private columnrbVersion220 As Global.System.Data.DataColumn

        Private columnrbVersion230 As Global.System.Data.DataColumn

        Private columntbDiffAge As Global.System.Data.DataColumn

        Private columntbDiffStation As Global.System.Data.DataColumn

        Private columncmbLocalDatumCode As Global.System.Data.DataColumn

        Private columntbSubdivision As Global.System.Data.DataColumn

        Private columncmbRefDatumCode As Global.System.Data.DataColumn

        Private columntbLatOffset As Global.System.Data.DataColumn

        Private columncmbNS As Global.System.Data.DataColumn

        Private columntbLonOffset As Global.System.Data.DataColumn

        Private columncmbEW As Global.System.Data.DataColumn

        Private columntbAltOffset As Global.System.Data.DataColumn

        Private columntbLogFilePath As Global.System.Data.DataColumn

        Private columnudCCMaxVelocity As Global.System.Data.DataColumn

        Private columnudCCMaxAltitude As Global.System.Data.DataColumn

        Private columnudCCMaxRudder As Global.System.Data.DataColumn

        Private columnudInitRange As Global.System.Data.DataColumn

        Private columntbInitLatPos As Global.System.Data.DataColumn

        Private columntbInitLonPos As Global.System.Data.DataColumn

        Private columnrbSaveAlways As Global.System.Data.DataColumn

        Private columnrbSaveNever As Global.System.Data.DataColumn

        Private columnrbSaveAsk As Global.System.Data.DataColumn

        Private columnchkLogDateTime As Global.System.Data.DataColumn

        Private columnchkLogObjectID As Global.System.Data.DataColumn

        Private columnchkLogPort As Global.System.Data.DataColumn

        Private columnchkNGW1 As Global.System.Data.DataColumn

        Private columncmbNGW1Port As Global.System.Data.DataColumn

        Private columnchkNGT1 As Global.System.Data.DataColumn

        Private columncmbNGT1Port As Global.System.Data.DataColumn

        Private columnchkNewVersion As Global.System.Data.DataColumn

        Private columnudNoOfDecimalsLatLon As Global.System.Data.DataColumn

        Private columnrbUTCReal As Global.System.Data.DataColumn

        Private columnrbUTCTweaked As Global.System.Data.DataColumn

        Private columnchkAltitudeSim As Global.System.Data.DataColumn

        Private columnchkAutoStart As Global.System.Data.DataColumn

        Private columnchkApplyROTtoVDO As Global.System.Data.DataColumn

        Private columnrbChannelA As Global.System.Data.DataColumn

        Private columnrbChannelB As Global.System.Data.DataColumn

        Private columnrbChannelAlternate As Global.System.Data.DataColumn

        Private columnchkInclude24B As Global.System.Data.DataColumn

        Private columnchkCheckSentenceLength As Global.System.Data.DataColumn

        Private columnchkMulticastPrefix As Global.System.Data.DataColumn

        Private columnchkSendTagBlock As Global.System.Data.DataColumn

        Private columnchkCheckC As Global.System.Data.DataColumn

        Private columnchkCheckN As Global.System.Data.DataColumn

        Private columnchkCheckS As Global.System.Data.DataColumn

        Private columnchkCheckG As Global.System.Data.DataColumn

        Private columnchkIncludeBam As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtGeneralSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMagVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbMagVarEastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbMagVarEast
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbMagVarWestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbMagVarWest
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbUTCoffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbUTCoffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbNauticalMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNauticalMiles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbKilometersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbKilometers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbVersion220Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbVersion220
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbVersion230Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbVersion230
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDiffAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDiffAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDiffStationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDiffStation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbLocalDatumCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbLocalDatumCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubdivision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRefDatumCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRefDatumCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLatOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLatOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLonOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLonOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbEW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLogFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLogFilePath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCCMaxVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCCMaxAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxAltitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCCMaxRudderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxRudder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udInitRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudInitRange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInitLatPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInitLatPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInitLonPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInitLonPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbSaveAlwaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveAlways
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbSaveNeverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveNever
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbSaveAskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveAsk
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLogDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLogObjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogObjectID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLogPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkNewVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkNewVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udNoOfDecimalsLatLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudNoOfDecimalsLatLon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbUTCRealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbUTCReal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbUTCTweakedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbUTCTweaked
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkAltitudeSimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkAltitudeSim
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkAutoStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkAutoStart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkApplyROTtoVDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkApplyROTtoVDO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbChannelAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbChannelA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbChannelBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbChannelB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbChannelAlternateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbChannelAlternate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkInclude24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkInclude24B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSentenceLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSentenceLength
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMulticastPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMulticastPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkSendTagBlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSendTagBlock
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkIncludeBamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkIncludeBam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtGeneralSettingsRow
            Get
                Return CType(Me.Rows(index),dtGeneralSettingsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnrbMagVarEast = New Global.System.Data.DataColumn("rbMagVarEast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarEast)
            Me.columnrbMagVarWest = New Global.System.Data.DataColumn("rbMagVarWest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarWest)
            Me.columntbUTCoffset = New Global.System.Data.DataColumn("tbUTCoffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbUTCoffset)
            Me.columnrbNauticalMiles = New Global.System.Data.DataColumn("rbNauticalMiles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNauticalMiles)
            Me.columnrbKilometers = New Global.System.Data.DataColumn("rbKilometers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbKilometers)
            Me.columnrbVersion220 = New Global.System.Data.DataColumn("rbVersion220", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion220)
            Me.columnrbVersion230 = New Global.System.Data.DataColumn("rbVersion230", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion230)
            Me.columntbDiffAge = New Global.System.Data.DataColumn("tbDiffAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffAge)
            Me.columntbDiffStation = New Global.System.Data.DataColumn("tbDiffStation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffStation)
            Me.columncmbLocalDatumCode = New Global.System.Data.DataColumn("cmbLocalDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbLocalDatumCode)
            Me.columntbSubdivision = New Global.System.Data.DataColumn("tbSubdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubdivision)
            Me.columncmbRefDatumCode = New Global.System.Data.DataColumn("cmbRefDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRefDatumCode)
            Me.columntbLatOffset = New Global.System.Data.DataColumn("tbLatOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLatOffset)
            Me.columncmbNS = New Global.System.Data.DataColumn("cmbNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNS)
            Me.columntbLonOffset = New Global.System.Data.DataColumn("tbLonOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLonOffset)
            Me.columncmbEW = New Global.System.Data.DataColumn("cmbEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbEW)
            Me.columntbAltOffset = New Global.System.Data.DataColumn("tbAltOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltOffset)
            Me.columntbLogFilePath = New Global.System.Data.DataColumn("tbLogFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLogFilePath)
            Me.columnudCCMaxVelocity = New Global.System.Data.DataColumn("udCCMaxVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxVelocity)
            Me.columnudCCMaxAltitude = New Global.System.Data.DataColumn("udCCMaxAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxAltitude)
            Me.columnudCCMaxRudder = New Global.System.Data.DataColumn("udCCMaxRudder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxRudder)
            Me.columnudInitRange = New Global.System.Data.DataColumn("udInitRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudInitRange)
            Me.columntbInitLatPos = New Global.System.Data.DataColumn("tbInitLatPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLatPos)
            Me.columntbInitLonPos = New Global.System.Data.DataColumn("tbInitLonPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLonPos)
            Me.columnrbSaveAlways = New Global.System.Data.DataColumn("rbSaveAlways", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAlways)
            Me.columnrbSaveNever = New Global.System.Data.DataColumn("rbSaveNever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveNever)
            Me.columnrbSaveAsk = New Global.System.Data.DataColumn("rbSaveAsk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAsk)
            Me.columnchkLogDateTime = New Global.System.Data.DataColumn("chkLogDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogDateTime)
            Me.columnchkLogObjectID = New Global.System.Data.DataColumn("chkLogObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogObjectID)
            Me.columnchkLogPort = New Global.System.Data.DataColumn("chkLogPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogPort)
            Me.columnchkNGW1 = New Global.System.Data.DataColumn("chkNGW1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGW1)
            Me.columncmbNGW1Port = New Global.System.Data.DataColumn("cmbNGW1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGW1Port)
            Me.columnchkNGT1 = New Global.System.Data.DataColumn("chkNGT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGT1)
            Me.columncmbNGT1Port = New Global.System.Data.DataColumn("cmbNGT1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGT1Port)
            Me.columnchkNewVersion = New Global.System.Data.DataColumn("chkNewVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNewVersion)
            Me.columnudNoOfDecimalsLatLon = New Global.System.Data.DataColumn("udNoOfDecimalsLatLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudNoOfDecimalsLatLon)
            Me.columnrbUTCReal = New Global.System.Data.DataColumn("rbUTCReal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbUTCReal)
            Me.columnrbUTCTweaked = New Global.System.Data.DataColumn("rbUTCTweaked", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbUTCTweaked)
            Me.columnchkAltitudeSim = New Global.System.Data.DataColumn("chkAltitudeSim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkAltitudeSim)
            Me.columnchkAutoStart = New Global.System.Data.DataColumn("chkAutoStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkAutoStart)
            Me.columnchkApplyROTtoVDO = New Global.System.Data.DataColumn("chkApplyROTtoVDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkApplyROTtoVDO)
            Me.columnrbChannelA = New Global.System.Data.DataColumn("rbChannelA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbChannelA)
            Me.columnrbChannelB = New Global.System.Data.DataColumn("rbChannelB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbChannelB)
            Me.columnrbChannelAlternate = New Global.System.Data.DataColumn("rbChannelAlternate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbChannelAlternate)
            Me.columnchkInclude24B = New Global.System.Data.DataColumn("chkInclude24B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkInclude24B)
            Me.columnchkCheckSentenceLength = New Global.System.Data.DataColumn("chkCheckSentenceLength", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSentenceLength)
            Me.columnchkMulticastPrefix = New Global.System.Data.DataColumn("chkMulticastPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkMulticastPrefix)
            Me.columnchkSendTagBlock = New Global.System.Data.DataColumn("chkSendTagBlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSendTagBlock)
            Me.columnchkCheckC = New Global.System.Data.DataColumn("chkCheckC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckC)
            Me.columnchkCheckN = New Global.System.Data.DataColumn("chkCheckN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckN)
            Me.columnchkCheckS = New Global.System.Data.DataColumn("chkCheckS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckS)
            Me.columnchkCheckG = New Global.System.Data.DataColumn("chkCheckG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckG)
            Me.columnchkIncludeBam = New Global.System.Data.DataColumn("chkIncludeBam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkIncludeBam)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGeneralSettingsRow() As dtGeneralSettingsRow
            Return CType(Me.NewRow,dtGeneralSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGeneralSettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGeneralSettingsRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGeneralSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabledtGeneralSettings As dtGeneralSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtGeneralSettings = CType(Me.Table,dtGeneralSettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MagVar() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbMagVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbMagVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMagVar() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbMagVarColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbMagVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MagVarEast() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbMagVarEastColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbMagVarEastColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbMagVarEastColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbMagVarEast() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbMagVarEastColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbMagVarEastColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbMagVarEastColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MagVarWest() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbMagVarWestColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbMagVarWestColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbMagVarWestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UtcOffset() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbUTCoffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbUTCoffset() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbUTCoffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NauticalMiles() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbNauticalMilesColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNauticalMiles() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbNauticalMilesColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kilometers() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbKilometersColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbKilometersColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbKilometersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version220() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbVersion220Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbVersion220Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbVersion220Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version230() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbVersion230Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbVersion230Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbVersion230Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiffAge() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbDiffAgeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbDiffAgeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbDiffAgeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiffStation() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbDiffStationColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbDiffStationColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbDiffStationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalDatumCode() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subdivision() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbSubdivisionColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbSubdivisionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbSubdivisionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefDatumCode() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LatOffset() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbLatOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbLatOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLatOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NorthSouth() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.cmbNSColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.cmbNSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbNSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LonOffset() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbLonOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbLonOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLonOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EastWest() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.cmbEWColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.cmbEWColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbEWColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltOffset() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbAltOffsetColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbAltOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbAltOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogFilePath() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbLogFilePathColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbLogFilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLogFilePathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogLocation() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbLogFilePathColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbLogFilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLogFilePathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxVelocity() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udCCMaxVelocityColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxVelocityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxAltitude() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxRudder() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udCCMaxRudderColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxRudderColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxRudderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitRange() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udInitRangeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udInitRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udInitRangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udInitRange() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udInitRangeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udInitRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udInitRangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitLatPos() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInitLatPos() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitLatitudePosition() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitLongitudePosition() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitLonPos() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInitLonPos() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaveAlways() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbSaveAlwaysColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoCloseAttitude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoCloseAttitude' in table 'dtGeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaveNever() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbSaveNeverColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveNeverColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveNeverColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaveAsk() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbSaveAskColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAskColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAskColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfirmAttitude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfirmAttitude' in table 'dtGeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAskColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogDateTime() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkLogDateTimeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogDateTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogDateTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogObjectId() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkLogObjectIDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogObjectIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogObjectIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogPort() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkLogPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewVersionCheck() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkNewVersionColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkNewVersionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkNewVersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimalsLatLon() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RealUtc() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbUTCRealColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbUTCRealColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbUTCRealColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TweakedUtc() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbUTCTweakedColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbUTCTweakedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbUTCTweakedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltitudeSim() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkAltitudeSimColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkAltitudeSimColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkAltitudeSimColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkAltitudeSim() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkAltitudeSimColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkAltitudeSimColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkAltitudeSimColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoStart() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkAutoStartColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkAutoStartColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkAutoStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplyRotToVdo() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkApplyROTtoVDOColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkApplyROTtoVDOColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkApplyROTtoVDOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChannelA() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbChannelAColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbChannelAColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbChannelAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChannelB() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbChannelBColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbChannelBColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbChannelBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChannelAlternate() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.rbChannelAlternateColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbChannelAlternateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbChannelAlternateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Include24B() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkInclude24BColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkInclude24BColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkInclude24BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckSentenceLength() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LimitLength() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitLength' in table 'dtGeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MulticastPrefix() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkMulticastPrefixColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkMulticastPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkMulticastPrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseHeader() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkMulticastPrefixColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkMulticastPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkMulticastPrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SendTagBlock() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkSendTagBlockColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkSendTagBlockColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkSendTagBlockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddPrefix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkSendTagBlockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddPrefix' in table 'dtGeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkSendTagBlockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckC() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkCheckCColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckCColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckN() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkCheckNColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckNColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckS() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkCheckSColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckG() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkCheckGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkCheckGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkCheckGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeBam() As String
            Get
                If Me.IsNull(Me.tabledtGeneralSettings.chkIncludeBamColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.chkIncludeBamColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkIncludeBamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltitudeSimNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkAltitudeSimColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplyRotToVdoNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkApplyROTtoVDOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoStartNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkAutoStartColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChannelANull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbChannelAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChannelAlternateNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbChannelAlternateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChannelBNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbChannelBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckCNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkCheckCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckGNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkCheckGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckNNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkCheckNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckSNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkCheckSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckSentenceLengthNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkCheckSentenceLengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimalsLatLonNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInclude24BNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkInclude24BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeBamNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkIncludeBamColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitLatPosNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitLonPosNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitRangeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udInitRangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogDateTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogObjectIdNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogObjectIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogPortNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogPortColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxRudderNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxRudderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxVelocityNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxVelocityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMulticastPrefixNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkMulticastPrefixColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewVersionCheckNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkNewVersionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSendTagBlockNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkSendTagBlockColumn)
        End Function

    End Class

End Class
