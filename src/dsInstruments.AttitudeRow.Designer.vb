Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtAttitudeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAttitudeRow)

        Private columnID As Global.System.Data.DataColumn

        Private columntbTag As Global.System.Data.DataColumn

        Private columntbInterval As Global.System.Data.DataColumn

        Private columncmbSelectedPort As Global.System.Data.DataColumn

        Private columnoptNative As Global.System.Data.DataColumn

        Private columnoptII As Global.System.Data.DataColumn

        Private columnoptP As Global.System.Data.DataColumn

        Private columnstrP As Global.System.Data.DataColumn

        Private columnchkCheckSum As Global.System.Data.DataColumn

        Private columnchkSimRoll As Global.System.Data.DataColumn

        Private columnchkSimPitch As Global.System.Data.DataColumn

        Private columnchkSimHeave As Global.System.Data.DataColumn

        Private columncmbIMUStatus As Global.System.Data.DataColumn

        Private columncmbManufacturer As Global.System.Data.DataColumn

        Private columncmbStatus As Global.System.Data.DataColumn

        Private columncmbGPSPosMode As Global.System.Data.DataColumn

        Private columnudHeading As Global.System.Data.DataColumn

        Private columnudHeadingRate As Global.System.Data.DataColumn

        Private columnudHeave As Global.System.Data.DataColumn

        Private columnudPitch As Global.System.Data.DataColumn

        Private columnudPitchAccuracy As Global.System.Data.DataColumn

        Private columnudRoll As Global.System.Data.DataColumn

        Private columnudRollAccuracy As Global.System.Data.DataColumn

        Private columnudSimHeave As Global.System.Data.DataColumn

        Private columnudSimHeaveMeters As Global.System.Data.DataColumn

        Private columnudSimPitch As Global.System.Data.DataColumn

        Private columnudSimPitchTime As Global.System.Data.DataColumn

        Private columnudSimRollTime As Global.System.Data.DataColumn

        Private columnudSimRoll As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.Strings2.GetString(57930))
            Me.columntbTag = MyBase.Columns(StringTable.Strings2.GetString(6442))
            Me.columntbInterval = MyBase.Columns(StringTable.Strings2.GetString(10366))
            Me.columncmbSelectedPort = MyBase.Columns(StringTable.Strings2.GetString(6106))
            Me.columnoptNative = MyBase.Columns(StringTable.Strings2.GetString(10270))
            Me.columnoptII = MyBase.Columns(StringTable.Strings2.GetString(34784))
            Me.columnoptP = MyBase.Columns(StringTable.Strings2.GetString(10250))
            Me.columnstrP = MyBase.Columns(StringTable.Strings2.GetString(10238))
            Me.columnchkCheckSum = MyBase.Columns(StringTable.Strings2.GetString(73024))
            Me.columnchkSimRoll = MyBase.Columns(StringTable.Strings2.GetString(11778))
            Me.columnchkSimPitch = MyBase.Columns(StringTable.Strings2.GetString(11736))
            Me.columnchkSimHeave = MyBase.Columns(StringTable.Strings2.GetString(11710))
            Me.columncmbIMUStatus = MyBase.Columns(StringTable.Strings2.GetString(11088))
            Me.columncmbManufacturer = MyBase.Columns(StringTable.Strings2.GetString(10876))
            Me.columncmbStatus = MyBase.Columns(StringTable.Strings2.GetString(11226))
            Me.columncmbGPSPosMode = MyBase.Columns(StringTable.Strings2.GetString(11356))
            Me.columnudHeading = MyBase.Columns(StringTable.Strings2.GetString(10952))
            Me.columnudHeadingRate = MyBase.Columns(StringTable.Strings2.GetString(74992))
            Me.columnudHeave = MyBase.Columns(StringTable.Strings2.GetString(12576))
            Me.columnudPitch = MyBase.Columns(StringTable.Strings2.GetString(12686))
            Me.columnudPitchAccuracy = MyBase.Columns(StringTable.Strings2.GetString(12452))
            Me.columnudRoll = MyBase.Columns(StringTable.Strings2.GetString(12778))
            Me.columnudRollAccuracy = MyBase.Columns(StringTable.Strings2.GetString(12510))
            Me.columnudSimHeave = MyBase.Columns(StringTable.Strings2.GetString(11894))
            Me.columnudSimHeaveMeters = MyBase.Columns(StringTable.Strings2.GetString(11802))
            Me.columnudSimPitch = MyBase.Columns(StringTable.Strings2.GetString(12084))
            Me.columnudSimPitchTime = MyBase.Columns(StringTable.Strings2.GetString(11960))
            Me.columnudSimRollTime = MyBase.Columns(StringTable.Strings2.GetString(12152))
            Me.columnudSimRoll = MyBase.Columns(StringTable.Strings2.GetString(12266))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(57930), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columntbInterval = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10366), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(6106), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnoptNative = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10270), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptII = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(34784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptP = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10250), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10238), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(73024), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnchkSimRoll = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSimRoll)
            Me.columnchkSimPitch = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSimPitch)
            Me.columnchkSimHeave = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11710), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSimHeave)
            Me.columncmbIMUStatus = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11088), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbIMUStatus)
            Me.columncmbManufacturer = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10876), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbManufacturer)
            Me.columncmbStatus = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11226), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbStatus)
            Me.columncmbGPSPosMode = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11356), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGPSPosMode)
            Me.columnudHeading = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(10952), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeading)
            Me.columnudHeadingRate = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(74992), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeadingRate)
            Me.columnudHeave = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12576), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeave)
            Me.columnudPitch = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12686), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudPitch)
            Me.columnudPitchAccuracy = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12452), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudPitchAccuracy)
            Me.columnudRoll = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRoll)
            Me.columnudRollAccuracy = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRollAccuracy)
            Me.columnudSimHeave = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11894), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimHeave)
            Me.columnudSimHeaveMeters = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimHeaveMeters)
            Me.columnudSimPitch = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12084), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimPitch)
            Me.columnudSimPitchTime = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(11960), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimPitchTime)
            Me.columnudSimRollTime = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12152), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimRollTime)
            Me.columnudSimRoll = New Global.System.Data.DataColumn(StringTable.Strings2.GetString(12266), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSimRoll)
            Me.columntbInterval.DefaultValue = CType(StringTable.Strings2.GetString(11214),Object)
            Me.columncmbSelectedPort.AllowDBNull = false
            Me.columncmbSelectedPort.DefaultValue = CType(0,Object)
            Me.columnoptNative.AllowDBNull = false
            Me.columnoptNative.DefaultValue = CType(StringTable.Strings2.GetString(73138),Object)
            Me.columnoptII.AllowDBNull = false
            Me.columnoptII.DefaultValue = CType(StringTable.Strings2.GetString(46334),Object)
            Me.columnoptP.AllowDBNull = false
            Me.columnoptP.DefaultValue = CType(StringTable.Strings2.GetString(46334),Object)
            Me.columnstrP.DefaultValue = CType("",Object)
            Me.columnchkCheckSum.DefaultValue = CType(True,Object)
            Me.columnchkSimRoll.AllowDBNull = false
            Me.columnchkSimRoll.DefaultValue = CType(StringTable.Strings2.GetString(46334),Object)
            Me.columnchkSimPitch.AllowDBNull = false
            Me.columnchkSimPitch.DefaultValue = CType(StringTable.Strings2.GetString(46334),Object)
            Me.columnchkSimHeave.AllowDBNull = false
            Me.columnchkSimHeave.DefaultValue = CType(StringTable.Strings2.GetString(46334),Object)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtAttitudeRow() As dtAttitudeRow
            Return CType(Me.NewRow,dtAttitudeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtAttitudeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtAttitudeRow)
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtAttitudeRow
        Inherits Global.System.Data.DataRow

        Private tabledtAttitude As dtAttitudeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtAttitude = CType(Me.Table,dtAttitudeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Alias]() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.IDColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.tbTagColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.tbIntervalColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtAttitude.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectedPort' in table 'dtAttitude' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtAttitude.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptNative() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.optNativeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.optNativeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptP() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.optPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.optPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrP() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.strPColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtAttitude.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckSum' in table 'dtAttitude' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtAttitude.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkSimRoll() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.chkSimRollColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.chkSimRollColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.chkSimRollColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkSimPitch() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.chkSimPitchColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.chkSimPitchColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.chkSimPitchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkSimHeave() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.chkSimHeaveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.chkSimHeaveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.chkSimHeaveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GpsPosMode() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.cmbGPSPosModeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.cmbGPSPosModeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.cmbGPSPosModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Manufacturer() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.cmbManufacturerColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.cmbManufacturerColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.cmbManufacturerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImuStatus() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.cmbIMUStatusColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.cmbIMUStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.cmbIMUStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.cmbStatusColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.cmbStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.cmbStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdHeading() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udHeadingColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udHeadingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udHeadingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdHeadingRate() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udHeadingRateColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udHeadingRateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udHeadingRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdHeave() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udHeaveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udHeaveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udHeaveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdPitch() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udPitchColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udPitchColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udPitchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdPitchAccuracy() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udPitchAccuracyColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udPitchAccuracyColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udPitchAccuracyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdRoll() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udRollColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udRollColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udRollColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdRollAccuracy() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udRollAccuracyColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udRollAccuracyColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udRollAccuracyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimHeave() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimHeaveColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimHeaveColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimHeaveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimHeaveMeters() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimHeaveMetersColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimHeaveMetersColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimHeaveMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimPitch() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimPitchColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimPitchColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimPitchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimPitchTime() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimPitchTimeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimPitchTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimPitchTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimRollTime() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimRollTimeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimRollTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimRollTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UdSimRoll() As String
            Get
                If Me.IsNull(Me.tabledtAttitude.udSimRollColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtAttitude.udSimRollColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtAttitude.udSimRollColumn) = value
            End Set
        End Property

    End Class

    Public Delegate Sub dtAttitudeRowChangeEventHandler(ByVal sender As Object, ByVal e As dtAttitudeRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtAttitudeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dtAttitudeRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtAttitudeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtAttitudeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
