Imports FenteNix
Imports System.IO
Imports System.IO.Ports

Namespace Global.Astronomy
Partial Module AngleConverter

#Region " Ports, settings and coordinates "

    ''' <summary>
    ''' Set once the saved instruments have been reopened at start-up (frmMain.LoadSettings).
    ''' Handlers that fill lists of other documents wait for it, so restoring a tab does not
    ''' refuse a link to a document that is not open yet.
    ''' </summary>
    Friend SettingsLoaded As Boolean = False

    ''' <summary>Other names of SettingsLoaded used by the instrument windows.</summary>
    Friend ReadOnly Property IsInitialized As Boolean
        Get
            Return SettingsLoaded
        End Get
    End Property

    Friend ReadOnly Property IsActive As Boolean
        Get
            Return SettingsLoaded
        End Get
    End Property

    Friend ReadOnly Property IsCompactMode As Boolean
        Get
            Return SettingsLoaded
        End Get
    End Property

    ''' <summary>UDP items wait here for the UDP worker; serial items wait in ConfigTarget.</summary>
    Friend UdpQueue As Object = New ArrayList()

    Private ReadOnly Property CurrentPort As SerialPort
        Get
            Return _CurrentPort
        End Get
    End Property

    Private Sub EnqueuePortState(ByVal queue As Object, ByVal state As PortState)
        queue.Add(state)
    End Sub

    ''' <summary>Opens port index for owner: the same job as TryInvokePortMethod.</summary>
    Public Function OpenPort(ByVal portIndex As Integer, ByVal owner As Object) As Boolean
        Return CBool(TryInvokePortMethod(portIndex, owner))
    End Function

    ''' <summary>Copies the port's communications settings row into the port before it opens.</summary>
    Public Sub ApplyPortSettings(ByVal portIndex As Integer)
        Dim port As SerialPort = CType(PendingPorts(portIndex), SerialPort)

        For Each row As DataRow In CType(CommSettingsTable, DataTable).Rows
            If CStr(row(StringTable.Strings2.GetString(16384))) = port.PortName Then
                port.BaudRate = CInt(row(StringTable.Strings2.GetString(16404)))
                port.DataBits = CInt(row(StringTable.Strings2.GetString(16640)))
                port.Parity = CType([Enum].Parse(GetType(Parity), CStr(row(StringTable.Strings2.GetString(16684)))), Parity)
                port.StopBits = CType([Enum].Parse(GetType(StopBits), CStr(row(StringTable.Strings2.GetString(16760)))), StopBits)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>A port marked as an NMEA 2000 device gets its settings row applied again.</summary>
    Private Sub HandlePendingPort(ByVal index As Integer)
        ApplyPortSettings(index)
    End Sub

    ''' <summary>Removes the owner from the port's owner list.</summary>
    Private Sub ReplaceNoCopy(ByVal owners As ArrayList, ByVal owner As Object)
        owners.Remove(owner)
    End Sub

    ''' <summary>Asks both send workers to stop before the ports close.</summary>
    Private Sub BeginPortShutdown()
        If SerialWorker IsNot Nothing Then SerialWorker.CancelAsync()
        If UdpWorker IsNot Nothing Then UdpWorker.CancelAsync()
    End Sub

    ''' <summary>Detaches the receive handler from every port, so no data arrives while they close.</summary>
    Private Sub ReleasePortHandlers()
        For Each comPort As SerialPort In PendingPorts
            RemoveHandler comPort.DataReceived, AddressOf OnDataReceived
        Next
    End Sub

    ''' <summary>
    ''' Without an activation, sending stops after TimeoutMs sends: the program closes, as the
    ''' other versions of this module do.
    ''' </summary>
    Private Sub OnRetryLimitReached()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The activation key: the first eight characters of both texts XORed (plus 3), written as
    ''' hex, of which every second digit is kept.
    ''' </summary>
    Private Function BuildKey(ByVal first As Object, ByVal second As Object) As String
        Dim mixed As String = ""
        Dim hexText As String = ""
        Dim result As String = ""

        For i As Integer = 1 To 8
            mixed = mixed & Chr((Asc(Mid(second, i, 1)) Xor Asc(Mid(first, i, 1))) + 3)
        Next
        For i As Integer = 1 To Len(mixed)
            hexText = hexText & Hex(Asc(Mid(mixed, i, 1))).PadLeft(2, "0"c)
        Next
        For i As Integer = 2 To 16 Step 2
            result = result & Mid(hexText, i, 1)
        Next
        Return result
    End Function

    Private _tagLineCount As Integer = 0

    ''' <summary>
    ''' The NMEA TAG block put before a sentence when the general settings ask for it: UNIX time
    ''' (c), source (s: the sending instrument's description) and line count (n), as ticked.
    ''' </summary>
    Private Function GetCommandPrefix(ByVal host As String) As String
        Dim settingsRow As FenteNix.dsSettings.dtGeneralSettingsRow = CType(GeneralSettingsTable.Rows(0), FenteNix.dsSettings.dtGeneralSettingsRow)
        Dim fields As New List(Of String)

        If Not settingsRow.IsCheckCNull AndAlso CBool(settingsRow.CheckC) Then fields.Add("c:" & ToUnixTime(Date.UtcNow))
        If Not settingsRow.IsCheckSNull AndAlso CBool(settingsRow.CheckS) AndAlso host <> "" Then fields.Add("s:" & host)
        If Not settingsRow.IsCheckNNull AndAlso CBool(settingsRow.CheckN) Then
            _tagLineCount += 1
            fields.Add("n:" & _tagLineCount)
        End If
        If fields.Count = 0 Then Return ""
        Dim block As String = String.Join(",", fields)
        Return "\" & block & "*" & ComputeChecksum(block) & "\"
    End Function

    ''' <summary>
    ''' Reads settings.xml, or makes the defaults when there is none: one general settings row
    ''' and one communications row per scanned port.
    ''' </summary>
    Public Sub LoadSettings()
        Dim settingsFile As String = Path.Combine(AppDataDirectory.FullName, "settings.xml")

        ' The folder is made first, so that the saves have somewhere to write.
        Directory.CreateDirectory(AppDataDirectory.FullName)

        If File.Exists(settingsFile) Then
            Try
                Settings.ReadXml(settingsFile, XmlReadMode.ReadSchema)
            Catch ex As Exception
                Settings.Clear()
            End Try
        End If
        If GeneralSettingsTable.Rows.Count = 0 Then
            GeneralSettingsTable.Rows.Add(NewGeneralSettingsRow())
            AddDefaultUdpRows()
            StateSettingsTable.Rows.Add(StateSettingsTable.NewRow())
            StateSettingsTable.Rows(0)("AppsToRestore") = ""
        End If
        If GenericCommSettingsTable.Rows.Count > 0 Then
            IsLogging = CBool(GenericCommSettingsTable.Rows(0)(StringTable.Strings2.GetString(15928)))
        End If
        ' The saved rows configure the ports first; the rows are then made anew from the ports.
        ApplyLoadedPortSettings()
        LoadPortSettings()
    End Sub

    ''' <summary>
    ''' Sixteen UDP rows named by id 7024 and their number, as the other versions of this module
    ''' make them, with no address yet: the communications settings fill them in.
    ''' </summary>
    Private Sub AddDefaultUdpRows()
        For index As Integer = 0 To 15
            Dim udpRow As FenteNix.dsSettings.dtUDPsettingsRow = CType(UdpSettingsTable.NewRow(), FenteNix.dsSettings.dtUDPsettingsRow)
            udpRow.Name = StringTable.Strings2.GetString(7024) & index.ToString()
            udpRow.IP = ""
            udpRow.LocalPort = ""
            udpRow.RemotePort = ""
            UdpSettingsTable.Rows.Add(udpRow)
        Next
    End Sub

    ''' <summary>
    ''' The general settings a first start begins with: exactly one choice in each group (west
    ''' variation, nautical miles, version 2.30, ask before saving), every option off, and the
    ''' control panel's ranges.
    ''' </summary>
    Private Function NewGeneralSettingsRow() As FenteNix.dsSettings.dtGeneralSettingsRow
        Dim generalRow As FenteNix.dsSettings.dtGeneralSettingsRow = CType(GeneralSettingsTable.NewRow(), FenteNix.dsSettings.dtGeneralSettingsRow)
        generalRow.MagVarEast = CStr(False)
        generalRow.MagVarWest = CStr(True)
        generalRow.NauticalMiles = CStr(True)
        generalRow.Kilometers = CStr(False)
        generalRow.Version220 = CStr(False)
        generalRow.Version230 = CStr(True)
        generalRow.SaveAlways = CStr(False)
        generalRow.SaveNever = CStr(False)
        generalRow.SaveAsk = CStr(True)
        generalRow.LogDateTime = CStr(False)
        generalRow.LogObjectId = CStr(False)
        generalRow.LogPort = CStr(False)
        generalRow.NewVersionCheck = CStr(False)
        generalRow.AltitudeSim = CStr(False)
        generalRow.AutoStart = CStr(False)
        generalRow.IncludeBam = CStr(False)
        generalRow.RealUtc = CStr(True)
        generalRow.TweakedUtc = CStr(False)
        ' The main window's own fallbacks when these are empty (frmMain.FormLoad.vb LoadSettings).
        generalRow.MaxAltitude = "10000"
        generalRow.MaxVelocity = "30"
        generalRow.MaxRudder = "30"
        Return generalRow
    End Function

    ''' <summary>Gives each scanned port the settings of its communications row.</summary>
    Private Sub ApplyLoadedPortSettings()
        For index As Integer = 0 To PendingPorts.Count - 1
            Try
                ApplyPortSettings(index)
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Text from FormatLatitude (degrees, minutes, hemisphere) back to minutes of arc. A text
    ''' that does not read sets IsCompleted and gives 0.
    ''' </summary>
    Public Function ParseLatitude(ByVal text As String) As Decimal
        Return ParseAngle(text, StringTable.Strings2.GetString(34486), StringTable.Strings2.GetString(11070), StringTable.Strings2.GetString(21260), 5400)
    End Function

    Public Function ParseLongitude(ByVal text As String) As Decimal
        Return ParseAngle(text, StringTable.Strings2.GetString(34538), StringTable.Strings2.GetString(26258), StringTable.Strings2.GetString(26252), 10800)
    End Function

    ''' <summary>
    ''' Undoes FormatLatitude / FormatLongitude: degrees, the degree mark, the minutes mark and the
    ''' hemisphere letter are the same strings those functions write.
    ''' </summary>
    Private Function ParseAngle(ByVal text As String, ByVal degreeMark As String, ByVal negative As String, ByVal positive As String, ByVal limit As Decimal) As Decimal
        Dim body As String
        Dim sign As Decimal
        Dim degreeAt As Integer
        Dim degrees, minutes, result As Decimal
        Dim minutesText As String

        IsCompleted = False
        Try
            body = Trim(text)
            If body.EndsWith(negative) Then
                sign = -1
                body = body.Substring(0, body.Length - negative.Length)
            ElseIf body.EndsWith(positive) Then
                sign = 1
                body = body.Substring(0, body.Length - positive.Length)
            Else
                Throw New FormatException()
            End If
            degreeAt = body.IndexOf(degreeMark)
            If degreeAt < 1 Then Throw New FormatException()
            degrees = Decimal.Parse(Trim(body.Substring(0, degreeAt)), Globalization.CultureInfo.CurrentCulture)
            minutesText = body.Substring(degreeAt + degreeMark.Length)
            minutesText = minutesText.Replace(StringTable.Strings2.GetString(33850), "").Replace(StringTable.Strings2.GetString(46544), "").Replace(StringTable.Strings2.GetString(33858), "")
            minutes = Decimal.Parse(Trim(minutesText), Globalization.CultureInfo.CurrentCulture)
            If degrees < 0 OrElse minutes < 0 OrElse minutes >= 60 Then Throw New FormatException()
            result = degrees * 60 + minutes
            If result > limit Then Throw New FormatException()
            Return sign * result
        Catch ex As Exception
            IsCompleted = True
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Adds a port-list entry for each UDP settings row (its name, made from id 7024 and the row
    ''' number) to the combo box, after the serial ports the window put there, and returns it.
    ''' </summary>
    Public Function ConvertValue(ByVal target As Object) As Object
        Dim combo As ComboBox = CType(target, ComboBox)
        For Each udpRow As FenteNix.dsSettings.dtUDPsettingsRow In CType(UdpSettingsTable, DataTable).Rows
            combo.Items.Add(udpRow.Name)
        Next
        Return combo
    End Function

#End Region

End Module
End Namespace
