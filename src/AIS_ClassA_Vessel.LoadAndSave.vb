Imports Astronomy

Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Public PositionUpdateTimerInterval As Long
    Private _rowsChanged As Boolean
    Private _pendingIndex As Integer

    ''' <summary>
    ''' Presets the form from the first general-settings row and the listed serial ports, then loads
    ''' targets and clears the pending index.
    ''' </summary>
    Private Sub RefreshVesselDisplay(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim position As AngleConverter.ConversionResult = Nothing

        PositionUpdateTimerInterval = 1000

        ' Only row 0 is read; if the table is empty, _generalSettings keeps whatever value it
        ' already had.
        If AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            _generalSettings = CType(AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        For Each serialPort As IO.Ports.SerialPort In AngleConverter.PendingPorts
            cmbSerialPort.Items.Add(serialPort.PortName)
        Next
        ' This runs after the serial ports are added, so the UDP entries follow them.
        AngleConverter.ConvertValue(cmbSerialPort)

        txtLatitude.Mask = StringTable.Strings2.GetString(6802)
        txtLongitude.Mask = StringTable.Strings2.GetString(6838)
        ' Each mask is set before its text, so the text is fitted to that mask.
        txtLatitude.Text = StringTable.Strings2.GetString(6876)
        txtLongitude.Text = StringTable.Strings2.GetString(6910)

        Dim latitude As Decimal = ParseLatitude(_generalSettings.Latitude)
        Dim longitude As Decimal = ParseLongitude(_generalSettings.Longitude)
        Dim altitude As Decimal = CDec(CDbl(_generalSettings.InitRange))
        ' Any range below 1, including zero or a negative value, becomes 10. For example, 0.5
        ' is converted as 10.
        If altitude < 1 Then
            altitude = 10
        End If
        position = ConvertCoordinates(latitude, longitude, altitude)

        txtLatitude.Text = CStr(position.Minimum)
        txtLongitude.Text = CStr(position.Maximum)
        ' Takes at most 9 characters, starting at the second. A 12-character result yields
        ' characters 2 to 10; a shorter one yields fewer.
        txtAISShipMMSI.Text = Mid(CombineText(GetIdentifierSeed(), StringTable.Strings2.GetString(6946)), 2, 9)
        txtAISShipName.Text = Me.Name
        txtAISShipDestination.Text = CombineText(GetIdentifierSeed(), StringTable.Strings2.GetString(6968))
        txtAISShipCallsign.Text = Me.Name
        txtDimensionToBow.Text = CStr(80)
        txtDimensionToStern.Text = CStr(20)
        txtDimensionToPort.Text = CStr(5)
        txtDimensionToStarboard.Text = CStr(15)
        txtSpeedOverGround.Text = StringTable.Strings2.GetString(7006)
        txtHeading.Text = StringTable.Strings2.GetString(7006)
        txtCourseOverGround.Text = StringTable.Strings2.GetString(7006)
        txtAISShipIMO.Text = StringTable.Strings2.GetString(7006)
        ' The ship-type list must hold at least 16 items, or this assignment throws.
        cmbShipType.SelectedIndex = 15
        cmbEpfdType.SelectedIndex = 0
        cmbNavigationalStatus.SelectedIndex = 0

        LoadTargets()

        _pendingIndex = -1
    End Sub

    ''' <summary>
    ''' Makes sure a target row exists whose ID equals the tab text, then copies the form's
    ''' current values into it.
    ''' </summary>
    Private Sub SyncInstrumentTargets()
        Dim targetRow As dsInstruments.dtTargetRow = Nothing

        For Each targetRow In AngleConverter.TargetTable.Rows
            If targetRow.UnitName = Me.TabText Then
                _rowsChanged = True
                Exit For
            End If
        Next

        ' The tab text acts as the key, so a row is added only when no match was found.
        If Not _rowsChanged Then
            targetRow = CType(AngleConverter.TargetTable.NewRow(), dsInstruments.dtTargetRow)
            targetRow.UnitName = Me.TabText
            AngleConverter.TargetTable.Rows.Add(targetRow)
        End If

        Try
            ' Because of the Exit For below, only the first matching row is written.
            For Each targetRow In AngleConverter.TargetTable.Rows
                If targetRow.UnitName = Me.TabText Then
                    targetRow.UnitName = Me.TabText
                    targetRow.TargetType = StringTable.Strings2.GetString(124)
                    targetRow.MMSI = txtAISShipMMSI.Text
                    targetRow.Latitude = txtLatitude.Text
                    targetRow.Longitude = txtLongitude.Text
                    targetRow.ShipName = txtAISShipName.Text
                    targetRow.Destination = txtAISShipDestination.Text
                    targetRow.CallSign = txtAISShipCallsign.Text
                    targetRow.DimensionToBow = txtDimensionToBow.Text
                    targetRow.DimensionToStern = txtDimensionToStern.Text
                    targetRow.DimensionToPort = txtDimensionToPort.Text
                    targetRow.DimensionToStarboard = txtDimensionToStarboard.Text
                    targetRow.Eta = CStr(dtpEta.Value)
                    targetRow.NavigationalStatus = cmbNavigationalStatus.SelectedIndex
                    targetRow.ManeuverIndicator = CInt(chkSpecialManeuver.CheckState)
                    targetRow.PositionAccuracy = _positionAccuracyComboBox.SelectedIndex
                    targetRow.EpfdType = cmbEpfdType.SelectedIndex
                    targetRow.Draught = Val(_draughtTextBox.Text)
                    targetRow.RateOfTurn = CDbl(nudRateOfTurn.Value)
                    ' The text goes through a string replacement before CDbl parses it in the
                    ' current culture. If any conversion throws, the copy stops there; earlier
                    ' fields keep their new values and later fields are left unchanged.
                    targetRow.SpeedOverGround = CSng(CDbl(Replace(txtSpeedOverGround.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary)))
                    targetRow.CourseOverGround = CSng(CDbl(Replace(txtCourseOverGround.Text, StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary)))
                    targetRow.TrueHeading = txtHeading.Text
                    targetRow.IMO = txtAISShipIMO.Text
                    targetRow.ShipType = CStr(cmbShipType.SelectedIndex)
                    targetRow.RAIM = chkRaimFlag.Checked
                    targetRow.SerialPortIndex = CStr(cmbSerialPort.SelectedIndex)
                    targetRow.SpecialManeuver = CStr(chkSpecialManeuver.Checked)
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        DoEventsSpeedwise()
    End Sub

End Class
