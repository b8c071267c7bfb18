Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)

        Private column1 As Global.System.Data.DataColumn

        Private column2 As Global.System.Data.DataColumn

        Private column3 As Global.System.Data.DataColumn

        Private column4 As Global.System.Data.DataColumn

        Private column5 As Global.System.Data.DataColumn

        Private column6 As Global.System.Data.DataColumn

        Private column7 As Global.System.Data.DataColumn

        Private column8 As Global.System.Data.DataColumn

        Private column9 As Global.System.Data.DataColumn

        Private column10 As Global.System.Data.DataColumn

        Private column11 As Global.System.Data.DataColumn

        Private column12 As Global.System.Data.DataColumn

        Private column13 As Global.System.Data.DataColumn

        Private column14 As Global.System.Data.DataColumn

        Private column15 As Global.System.Data.DataColumn

        Private column16 As Global.System.Data.DataColumn

        Private column17 As Global.System.Data.DataColumn

        Private column18 As Global.System.Data.DataColumn

        Private column19 As Global.System.Data.DataColumn

        Private column20 As Global.System.Data.DataColumn

        Private column21 As Global.System.Data.DataColumn

        Private column22 As Global.System.Data.DataColumn

        Private column23 As Global.System.Data.DataColumn

        Private column24 As Global.System.Data.DataColumn

        Private column25 As Global.System.Data.DataColumn

        Private column26 As Global.System.Data.DataColumn

        Private column27 As Global.System.Data.DataColumn

        Private column28 As Global.System.Data.DataColumn

        Private column29 As Global.System.Data.DataColumn

        Private column30 As Global.System.Data.DataColumn

        Private column31 As Global.System.Data.DataColumn

        Private column32 As Global.System.Data.DataColumn

        Private column33 As Global.System.Data.DataColumn

        Private column34 As Global.System.Data.DataColumn

        Private column35 As Global.System.Data.DataColumn

        Private column36 As Global.System.Data.DataColumn

        Private column37 As Global.System.Data.DataColumn

        Private column38 As Global.System.Data.DataColumn

        Private column39 As Global.System.Data.DataColumn

        Private column40 As Global.System.Data.DataColumn

        Private column41 As Global.System.Data.DataColumn

        Private column42 As Global.System.Data.DataColumn

        Private column43 As Global.System.Data.DataColumn

        Private column44 As Global.System.Data.DataColumn

        Private column45 As Global.System.Data.DataColumn

        Private column46 As Global.System.Data.DataColumn

        Private column47 As Global.System.Data.DataColumn

        Private column48 As Global.System.Data.DataColumn

        Private column49 As Global.System.Data.DataColumn

        Private column50 As Global.System.Data.DataColumn

        Private column51 As Global.System.Data.DataColumn

        Private column52 As Global.System.Data.DataColumn

        Private column53 As Global.System.Data.DataColumn

        Private column54 As Global.System.Data.DataColumn

        Private column55 As Global.System.Data.DataColumn

        Private column56 As Global.System.Data.DataColumn

        Private column57 As Global.System.Data.DataColumn

        Private column58 As Global.System.Data.DataColumn

        Private column59 As Global.System.Data.DataColumn

        Private column60 As Global.System.Data.DataColumn

        Private column61 As Global.System.Data.DataColumn

        Private column62 As Global.System.Data.DataColumn

        Private column63 As Global.System.Data.DataColumn

        Private column64 As Global.System.Data.DataColumn

        Private column65 As Global.System.Data.DataColumn

        Private column66 As Global.System.Data.DataColumn

        Private column67 As Global.System.Data.DataColumn

        Private column68 As Global.System.Data.DataColumn

        Private column69 As Global.System.Data.DataColumn

        Private column70 As Global.System.Data.DataColumn

        Private column71 As Global.System.Data.DataColumn

        Private column72 As Global.System.Data.DataColumn

        Private column73 As Global.System.Data.DataColumn

        Private column74 As Global.System.Data.DataColumn

        Private column75 As Global.System.Data.DataColumn

        Private column76 As Global.System.Data.DataColumn

        Private column77 As Global.System.Data.DataColumn

        Private column78 As Global.System.Data.DataColumn

        Private column79 As Global.System.Data.DataColumn

        Private column80 As Global.System.Data.DataColumn

        Private column81 As Global.System.Data.DataColumn

        Private column82 As Global.System.Data.DataColumn

        Private column83 As Global.System.Data.DataColumn

        Private column84 As Global.System.Data.DataColumn

        Private column85 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.Strings2.GetString(45278)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionDeviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EpfdTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionAccuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransmitIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialManeuverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DraughtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateOfTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavigationalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManeuverIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransmissionModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CargoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column25
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssignedModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column26
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column27
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column28
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column29
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column30
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column31
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsTransmittingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column32
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceFromYourShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column33
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column34
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column35
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column36
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column37
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg14SafetyMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column38
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column39
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vchBearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column40
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vchATDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column41
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column42
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column43
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Interval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column44
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vchShipDrawingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column45
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalMessage19Column() As Global.System.Data.DataColumn
            Get
                Return Me.column46
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalMessage24Column() As Global.System.Data.DataColumn
            Get
                Return Me.column47
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalMessage14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column48
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalMessage18Column() As Global.System.Data.DataColumn
            Get
                Return Me.column49
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtTsSARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column51
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassBUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column52
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassBDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column53
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassBDSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column54
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassBBandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column55
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassBMsg22Column() As Global.System.Data.DataColumn
            Get
                Return Me.column56
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommStateSelFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column57
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bVesselLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column58
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bTurnLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column59
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bTurnRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column60
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dblBeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column61
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffPositionIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column62
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VirtualAtonFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column63
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AtoNStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column64
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg18XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column65
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vchMooredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column66
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg19XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column69
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg24XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column70
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg14XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column75
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkGpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column81
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column82
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vchSartActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column83
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column84
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column85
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTargetRow
            Get
                Return CType(Me.Rows(index),dtTargetRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtTargetRow(ByVal row As dtTargetRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtTargetDataTable = CType(MyBase.Clone,dtTargetDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtTargetDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column1 = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.column2 = MyBase.Columns(StringTable.Strings2.GetString(52324))
            Me.column3 = MyBase.Columns(StringTable.Strings2.GetString(5856))
            Me.column4 = MyBase.Columns(StringTable.Strings2.GetString(5766))
            Me.column5 = MyBase.Columns(StringTable.Strings2.GetString(5692))
            Me.column6 = MyBase.Columns(StringTable.Strings2.GetString(73388))
            Me.column7 = MyBase.Columns(StringTable.Strings2.GetString(5536))
            Me.column8 = MyBase.Columns(StringTable.Strings2.GetString(4264))
            Me.column9 = MyBase.Columns(StringTable.Strings2.GetString(3616))
            Me.column10 = MyBase.Columns(StringTable.Strings2.GetString(3726))
            Me.column11 = MyBase.Columns(StringTable.Strings2.GetString(2714))
            Me.column12 = MyBase.Columns(StringTable.Strings2.GetString(73408))
            Me.column13 = MyBase.Columns(StringTable.Strings2.GetString(73426))
            Me.column14 = MyBase.Columns(StringTable.Strings2.GetString(73444))
            Me.column15 = MyBase.Columns(StringTable.Strings2.GetString(73462))
            Me.column16 = MyBase.Columns(StringTable.Strings2.GetString(2540))
            Me.column17 = MyBase.Columns(StringTable.Strings2.GetString(2412))
            Me.column18 = MyBase.Columns(StringTable.Strings2.GetString(2242))
            Me.column19 = MyBase.Columns(StringTable.Strings2.GetString(73480))
            Me.column20 = MyBase.Columns(StringTable.Strings2.GetString(73512))
            Me.column21 = MyBase.Columns(StringTable.Strings2.GetString(73550))
            Me.column22 = MyBase.Columns(StringTable.Strings2.GetString(73580))
            Me.column23 = MyBase.Columns(StringTable.Strings2.GetString(73612))
            Me.column24 = MyBase.Columns(StringTable.Strings2.GetString(73646))
            Me.column25 = MyBase.Columns(StringTable.Strings2.GetString(9300))
            Me.column26 = MyBase.Columns(StringTable.Strings2.GetString(73680))
            Me.column27 = MyBase.Columns(StringTable.Strings2.GetString(73716))
            Me.column28 = MyBase.Columns(StringTable.Strings2.GetString(73738))
            Me.column29 = MyBase.Columns(StringTable.Strings2.GetString(73782))
            Me.column30 = MyBase.Columns(StringTable.Strings2.GetString(73816))
            Me.column31 = MyBase.Columns(StringTable.Strings2.GetString(73838))
            Me.column32 = MyBase.Columns(StringTable.Strings2.GetString(73872))
            Me.column33 = MyBase.Columns(StringTable.Strings2.GetString(2008))
            Me.column34 = MyBase.Columns(StringTable.Strings2.GetString(1970))
            Me.column35 = MyBase.Columns(StringTable.Strings2.GetString(1848))
            Me.column36 = MyBase.Columns(StringTable.Strings2.GetString(1900))
            Me.column37 = MyBase.Columns(StringTable.Strings2.GetString(1736))
            Me.column38 = MyBase.Columns(StringTable.Strings2.GetString(562))
            Me.column39 = MyBase.Columns(StringTable.Strings2.GetString(20978))
            Me.column40 = MyBase.Columns(StringTable.Strings2.GetString(1610))
            Me.column41 = MyBase.Columns(StringTable.Strings2.GetString(806))
            Me.column42 = MyBase.Columns(StringTable.Strings2.GetString(2658))
            Me.column43 = MyBase.Columns(StringTable.Strings2.GetString(6106))
            Me.column44 = MyBase.Columns(StringTable.Strings2.GetString(73916))
            Me.column45 = MyBase.Columns(StringTable.Strings2.GetString(73942))
            Me.column46 = MyBase.Columns(StringTable.Strings2.GetString(8826))
            Me.column47 = MyBase.Columns(StringTable.Strings2.GetString(8868))
            Me.column48 = MyBase.Columns(StringTable.Strings2.GetString(8742))
            Me.column49 = MyBase.Columns(StringTable.Strings2.GetString(8784))
            Me.column50 = MyBase.Columns(StringTable.Strings2.GetString(73968))
            Me.column51 = MyBase.Columns(StringTable.Strings2.GetString(9014))
            Me.column52 = MyBase.Columns(StringTable.Strings2.GetString(510))
            Me.column53 = MyBase.Columns(StringTable.Strings2.GetString(74012))
            Me.column54 = MyBase.Columns(StringTable.Strings2.GetString(74038))
            Me.column55 = MyBase.Columns(StringTable.Strings2.GetString(74064))
            Me.column56 = MyBase.Columns(StringTable.Strings2.GetString(2080))
            Me.column57 = MyBase.Columns(StringTable.Strings2.GetString(74090))
            Me.column58 = MyBase.Columns(StringTable.Strings2.GetString(74116))
            Me.column59 = MyBase.Columns(StringTable.Strings2.GetString(74142))
            Me.column60 = MyBase.Columns(StringTable.Strings2.GetString(74168))
            Me.column61 = MyBase.Columns(StringTable.Strings2.GetString(74194))
            Me.column62 = MyBase.Columns(StringTable.Strings2.GetString(74222))
            Me.column63 = MyBase.Columns(StringTable.Strings2.GetString(74250))
            Me.column64 = MyBase.Columns(StringTable.Strings2.GetString(74278))
            Me.column65 = MyBase.Columns(StringTable.Strings2.GetString(8518))
            Me.column66 = MyBase.Columns(StringTable.Strings2.GetString(74306))
            Me.column67 = MyBase.Columns(StringTable.Strings2.GetString(74334))
            Me.column68 = MyBase.Columns(StringTable.Strings2.GetString(74362))
            Me.column69 = MyBase.Columns(StringTable.Strings2.GetString(8686))
            Me.column70 = MyBase.Columns(StringTable.Strings2.GetString(8630))
            Me.column71 = MyBase.Columns(StringTable.Strings2.GetString(74390))
            Me.column72 = MyBase.Columns(StringTable.Strings2.GetString(74418))
            Me.column73 = MyBase.Columns(StringTable.Strings2.GetString(74446))
            Me.column74 = MyBase.Columns(StringTable.Strings2.GetString(74474))
            Me.column75 = MyBase.Columns(StringTable.Strings2.GetString(8574))
            Me.column76 = MyBase.Columns(StringTable.Strings2.GetString(74502))
            Me.column77 = MyBase.Columns(StringTable.Strings2.GetString(74530))
            Me.column78 = MyBase.Columns(StringTable.Strings2.GetString(48466))
            Me.column79 = MyBase.Columns(StringTable.Strings2.GetString(74558))
            Me.column80 = MyBase.Columns(StringTable.Strings2.GetString(48388))
            Me.column81 = MyBase.Columns(StringTable.Strings2.GetString(364))
            Me.column82 = MyBase.Columns(StringTable.Strings2.GetString(348))
            Me.column83 = MyBase.Columns(StringTable.Strings2.GetString(254))
            Me.column84 = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.column85 = MyBase.Columns(StringTable.Strings2.GetString(57964))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.InitializeColumns
            Me.column85 = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57964), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column85)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtTargetRow() As dtTargetRow
            Return CType(Me.NewRow,dtTargetRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtTargetRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtTargetRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow

        Private tabledtTarget As dtTargetDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTarget = CType(Me.Table,dtTargetDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetID() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitName() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iMMSI() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetType() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TargetTypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TargetTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TargetTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TargetTypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TargetTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TargetTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchClass() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TargetTypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TargetTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TargetTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMSI() As String
            Get
                If Me.IsNull(Me.tabledtTarget.MMSIColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.MMSIColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.MMSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtTarget.NameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipName() As String
            Get
                If Me.IsNull(Me.tabledtTarget.NameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchName() As String
            Get
                If Me.IsNull(Me.tabledtTarget.NameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallSign() As String
            Get
                If Me.IsNull(Me.tabledtTarget.CallSignColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.CallSignColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.CallSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchCallSign() As String
            Get
                If Me.IsNull(Me.tabledtTarget.CallSignColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.CallSignColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.CallSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As String
            Get
                If Me.IsNull(Me.tabledtTarget.LatitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.LatitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.LatitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchLatitude() As String
            Get
                If Me.IsNull(Me.tabledtTarget.LatitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.LatitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.LatitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ShipTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipType' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ShipTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchShipType() As String
            Get
                If Me.IsNull(Me.tabledtTarget.ShipTypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.ShipTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.ShipTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PositionDevice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.PositionDeviceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionDevice' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.PositionDeviceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DevicePosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.PositionDeviceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevicePosition' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.PositionDeviceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EpfdType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.EpfdTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EpfdType' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.EpfdTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchEpfdType() As String
            Get
                If Me.IsNull(Me.tabledtTarget.EpfdTypeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.EpfdTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.EpfdTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PositionAccuracy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.PositionAccuracyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionAccuracy' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.PositionAccuracyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchPosAccuracy() As String
            Get
                If Me.IsNull(Me.tabledtTarget.PositionAccuracyColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.PositionAccuracyColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.PositionAccuracyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAIM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.RAIMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAIM' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.RAIMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaimFlag() As String
            Get
                If Me.IsNull(Me.tabledtTarget.RAIMColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.RAIMColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.RAIMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchRaim() As String
            Get
                If Me.IsNull(Me.tabledtTarget.RAIMColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.RAIMColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.RAIMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaimCheck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.RAIMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaimCheck' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.RAIMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As String
            Get
                If Me.IsNull(Me.tabledtTarget.LongitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.LongitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.LongitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchLongitude() As String
            Get
                If Me.IsNull(Me.tabledtTarget.LongitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.LongitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.LongitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DestinationColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DestinationColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DestinationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchDestination() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DestinationColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DestinationColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DestinationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransmitInterval() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TransmitIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TransmitIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TransmitIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IMOColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IMOColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IMOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchIMO() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IMOColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IMOColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IMOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignalState() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SignalStateColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SignalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SignalStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eta() As String
            Get
                If Me.IsNull(Me.tabledtTarget.EtaColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.EtaColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.EtaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialManeuver() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SpecialManeuverColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SpecialManeuverColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SpecialManeuverColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchSpecialManouvre() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SpecialManeuverColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SpecialManeuverColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SpecialManeuverColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Draught() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DraughtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Draught' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DraughtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dblDraught() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DraughtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblDraught' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DraughtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateOfTurn() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.RateOfTurnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateOfTurn' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.RateOfTurnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NavigationalStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.NavigationalStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NavigationalStatus' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.NavigationalStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchNavStatus() As String
            Get
                If Me.IsNull(Me.tabledtTarget.NavigationalStatusColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.NavigationalStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.NavigationalStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManeuverIndicator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ManeuverIndicatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManeuverIndicator' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ManeuverIndicatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransmissionMode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.TransmissionModeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransmissionMode' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.TransmissionModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CargoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.CargoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoType' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CargoTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTE' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DTEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssignedMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.AssignedModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssignedMode' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.AssignedModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchAssignedMode() As String
            Get
                If Me.IsNull(Me.tabledtTarget.AssignedModeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.AssignedModeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.AssignedModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimA() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimAColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimAColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimensionToBow() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimAColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimAColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iDimensionA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DimAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDimensionA' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DimAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimB() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimBColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimBColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimensionToStern() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimBColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimBColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iDimensionB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DimBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDimensionB' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DimBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimC() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimCColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimCColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimensionToPort() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimCColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimCColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iDimensionC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DimCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDimensionC' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DimCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimD() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DimensionToStarboard() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DimDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DimDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DimDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iDimensionD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.DimDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDimensionD' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.DimDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.LastUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdate' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.LastUpdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsTransmitting() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IsTransmittingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IsTransmittingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IsTransmittingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DistanceFromYourShip() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DistanceFromYourShipColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DistanceFromYourShipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DistanceFromYourShipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchDistance() As String
            Get
                If Me.IsNull(Me.tabledtTarget.DistanceFromYourShipColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.DistanceFromYourShipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.DistanceFromYourShipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommState() As String
            Get
                If Me.IsNull(Me.tabledtTarget.CommStateColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.CommStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.CommStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COG() As String
            Get
                If Me.IsNull(Me.tabledtTarget.COGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.COGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.COGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CourseOverGround() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.COGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourseOverGround' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.COGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchCOG() As String
            Get
                If Me.IsNull(Me.tabledtTarget.COGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.COGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.COGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOG() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SOGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SOGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeedOverGround() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.SOGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeedOverGround' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.SOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchSOG() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SOGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SOGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDG() As String
            Get
                If Me.IsNull(Me.tabledtTarget.HDGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.HDGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.HDGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrueHeading() As String
            Get
                If Me.IsNull(Me.tabledtTarget.HDGColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.HDGColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.HDGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg14SafetyMessage() As String
            Get
                If Me.IsNull(Me.tabledtTarget.Msg14SafetyMessageColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.Msg14SafetyMessageColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.Msg14SafetyMessageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude() As String
            Get
                If Me.IsNull(Me.tabledtTarget.AltitudeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.AltitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.AltitudeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchBearing() As String
            Get
                If Me.IsNull(Me.tabledtTarget.vchBearingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.vchBearingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.vchBearingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchATD() As String
            Get
                If Me.IsNull(Me.tabledtTarget.vchATDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.vchATDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.vchATDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnShip() As String
            Get
                If Me.IsNull(Me.tabledtTarget.OwnShipColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.OwnShipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.OwnShipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelectedPort() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SelectedPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SelectedPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialPortIndex() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SelectedPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SelectedPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchOutputPort() As String
            Get
                If Me.IsNull(Me.tabledtTarget.SelectedPortColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.SelectedPortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.SelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval1() As String
            Get
                If Me.IsNull(Me.tabledtTarget.Interval1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.Interval1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.Interval1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As String
            Get
                If Me.IsNull(Me.tabledtTarget.Interval1Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.Interval1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.Interval1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchShipDrawing() As String
            Get
                If Me.IsNull(Me.tabledtTarget.vchShipDrawingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.vchShipDrawingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.vchShipDrawingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntervalMessage19() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IntervalMessage19Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IntervalMessage19Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IntervalMessage19Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntervalMessage24() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IntervalMessage24Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IntervalMessage24Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IntervalMessage24Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntervalMessage14() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IntervalMessage14Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IntervalMessage14Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IntervalMessage14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntervalMessage18() As String
            Get
                If Me.IsNull(Me.tabledtTarget.IntervalMessage18Column) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IntervalMessage18Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IntervalMessage18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtTsSART() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.dtTsSARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtTsSART' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.dtTsSARTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorId() As String
            Get
                If Me.IsNull(Me.tabledtTarget.VendorIdColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.VendorIdColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.VendorIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassBUnit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ClassBUnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassBUnit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ClassBUnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassBDisplay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ClassBDisplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassBDisplay' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ClassBDisplayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassBDSC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ClassBDSCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassBDSC' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ClassBDSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassBBand() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ClassBBandColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassBBand' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ClassBBandColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassBMsg22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.ClassBMsg22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassBMsg22' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.ClassBMsg22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommStateSelFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.CommStateSelFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommStateSelFlag' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CommStateSelFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bVesselLength() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.bVesselLengthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bVesselLength' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.bVesselLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bTurnLeft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.bTurnLeftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bTurnLeft' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.bTurnLeftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bTurnRight() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.bTurnRightColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bTurnRight' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.bTurnRightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dblBeam() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.dblBeamColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblBeam' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.dblBeamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffPositionIndicator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.OffPositionIndicatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OffPositionIndicator' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.OffPositionIndicatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VirtualAtonFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.VirtualAtonFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VirtualAtonFlag' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.VirtualAtonFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AtoNStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.AtoNStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtoNStatus' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.AtoNStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Msg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg18Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Msg18XmitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchMoored() As String
            Get
                If Me.IsNull(Me.tabledtTarget.vchMooredColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.vchMooredColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.vchMooredColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Msg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg19Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Msg19XmitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg24Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Msg24XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg24Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Msg24XmitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Msg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg14Xmit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Msg14XmitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkGps() As String
            Get
                If Me.IsNull(Me.tabledtTarget.LinkGpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.LinkGpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.LinkGpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gps() As String
            Get
                If Me.IsNull(Me.tabledtTarget.GpsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.GpsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.GpsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchSartActive() As String
            Get
                If Me.IsNull(Me.tabledtTarget.vchSartActiveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.vchSartActiveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.vchSartActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetName() As String
            Get
                If Me.IsNull(Me.tabledtTarget.TargetNameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TargetNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TargetNameColumn) = value
            End Set
        End Property

    End Class

End Class
