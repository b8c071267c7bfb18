' Sets up and saves a radar target document. On load, it fills the controls with defaults, the
' first general-settings row, the pending serial ports and a start position built from settings.
' It then restores saved values and sets which controls are enabled. LoadRadarRows copies the
' control values into the shared RadarTable row whose RadarId matches the tab text, creating that
' row first if it is missing, and then calls ResetEngine.
Imports System.IO.Ports

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Reset to 1000 on every Load, so any earlier value is replaced.
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' Runs on the Load event. Defaults are set first so that RestoreRadarRow, which runs later,
    ''' and the enable-state checks at the end see the final control values.
    ''' </summary>
    Private Sub RefreshPositionData(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim result As Astronomy.AngleConverter.ConversionResult
        Dim port As SerialPort

        cmbStatus.SelectedIndex = 0
        cmbType.SelectedIndex = 0
        cmbBearing.SelectedIndex = 0
        cmbCourse.SelectedIndex = 0

        Try
            ' Reads the tab text from character index 6 onward as an integer. If the text is
            ' shorter than that or not numeric, the exception is swallowed and the up-down keeps
            ' its designer value.
            udTargetNumber.Value = CInt(Me.Text.Substring(6))
        Catch ex As Exception
        End Try
        PositionUpdateTimerInterval = 1000

        If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            generalSettings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' The port list shows names only, in PendingPorts order, and is filled before a port is
        ' selected.
        For Each port In Astronomy.AngleConverter.PendingPorts
            cmbPort.Items.Add(port.PortName)
        Next
        SetCmbSelectedPort(Me, ResolveHelperValue(cmbPort))

        DegreesInputBox1.Mask = StringTable.Strings2.GetString(6802)
        DegreesInputBox2.Mask = StringTable.Strings2.GetString(6838)
        ' These values are placeholders. The formatted start position below overwrites them.
        DegreesInputBox1.Value = StringTable.Strings2.GetString(6876)
        DegreesInputBox2.Value = StringTable.Strings2.GetString(6910)

        OwnVesselDegreesInputBox1.Mask = StringTable.Strings2.GetString(6802)
        OwnVesselDegreesInputBox2.Mask = StringTable.Strings2.GetString(6838)
        OwnVesselDegreesInputBox1.Value = StringTable.Strings2.GetString(6876)
        OwnVesselDegreesInputBox2.Value = StringTable.Strings2.GetString(6910)

        Dim latitude As Decimal = ToDecimalLatitude(generalSettings.InitLatitudePosition)
        Dim longitude As Decimal = ToDecimalLongitude(generalSettings.InitLongitudePosition)
        ' CInt rounds the setting, and anything under 1 falls back to 10. For example, 0 becomes
        ' 10 and 3 stays 3.
        Dim range As Decimal = CInt(generalSettings.InitRange)
        If range < 1 Then
            range = 10
        End If

        result = BuildCoordinateResult(latitude, longitude, range)
        ' The result's Minimum is shown as latitude and its Maximum as longitude. Both the target
        ' and own-vessel boxes get the same start position.
        DegreesInputBox1.Value = Astronomy.AngleConverter.FormatLatitude(result.Minimum)
        DegreesInputBox2.Value = Astronomy.AngleConverter.FormatLongitude(result.Maximum)

        result = BuildCoordinateResult(latitude, longitude, range)
        OwnVesselDegreesInputBox1.Value = Astronomy.AngleConverter.FormatLatitude(result.Minimum)
        OwnVesselDegreesInputBox2.Value = Astronomy.AngleConverter.FormatLongitude(result.Maximum)

        dtpUtc.Value = Date.UtcNow
        udUtcOffset.Value = CDec(generalSettings.UtcOffset)
        ' Runs after the date and offset are set, so the display uses the current UTC time and the
        ' configured offset.
        UpdateUtcDisplay()

        My.Forms.MainForm.tbRudder.Value = 0
        My.Forms.MainForm.udRudder.Value = 0
        ' Restores this document's saved row after the main form's rudder is zeroed.
        RestoreRadarRow()

        ' Checked after the restore, so enabled states follow the restored checkboxes.
        If chkTtm.Checked Then
            UpdateControlStates(True)
        Else
            UpdateControlStates(False)
        End If

        If chkOsd.Checked Then
            UpdateStatusControls(True)
        Else
            UpdateStatusControls(False)
        End If
    End Sub


    ''' <summary>
    ''' Despite the name, this writes the control values out to the table. The first loop only
    ''' ensures that a row keyed by the tab text exists.
    ''' </summary>
    Private Sub LoadRadarRows()
        Dim row As dsInstruments.dtRadarRow
        Dim found As Boolean = False

        For Each row In Astronomy.AngleConverter.RadarTable.Rows
            If row.RadarId = Me.Text Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            row = CType(Astronomy.AngleConverter.RadarTable.NewRow(), dsInstruments.dtRadarRow)
            row.RadarId = Me.Text
            Astronomy.AngleConverter.RadarTable.Rows.Add(row)
        End If

        ' Only the first row with a matching RadarId is updated. Any duplicates are left
        ' unchanged.
        Try
            For Each row In Astronomy.AngleConverter.RadarTable.Rows
                If row.RadarId = Me.Text Then
                    row.RadarId = Me.Text
                    row.DegreesInput1 = DegreesInputBox1.Value
                    row.DegreesInput2 = DegreesInputBox2.Value
                    ' CStr formats the date using the current culture, so reading it back depends
                    ' on that culture.
                    row.dtpUtc = CStr(dtpUtc.Value)
                    row.UtcOffset = CStr(udUtcOffset.Value)
                    row.TargetNumber = CStr(udTargetNumber.Value)
                    row.Name = txtName.Text
                    row.Label = txtLabel.Text
                    row.ReferenceTarget = chkReferenceTarget.Checked
                    row.Status = cmbStatus.SelectedIndex
                    row.TargetType = cmbType.SelectedIndex
                    row.CpaDistance = CStr(udCpaDistance.Value)
                    row.CpaTime = CStr(udCpaTime.Value)
                    row.Bearing = CStr(udBearing.Value)
                    row.BearingRef = cmbBearing.SelectedIndex
                    row.Course = CStr(udCourse.Value)
                    row.CourseRef = cmbCourse.SelectedIndex
                    row.Distance = CStr(udDistance.Value)
                    row.Speed = CStr(udSpeed.Value)
                    row.OptionII = optII.Checked
                    row.OptionRA = optRA.Checked
                    row.OptionP = optP.Checked
                    row.strP = txtStrP.Text
                    row.chkTLL = chkTll.Checked
                    row.chkTTM = chkTtm.Checked
                    ' Some checkboxes are stored as the strings "True"/"False" through CStr, while
                    ' others are stored as Booleans. A reader must match each column's form.
                    row.chkTLB = CStr(chkTlb.Checked)
                    row.chkCheckSum = chkChecksum.Checked
                    row.cmbSelectedPort = cmbPort.SelectedIndex
                    row.tbInterval = CStr(tbInterval.Value)
                    row.chkLinkGps = CStr(chkLinkGps.Checked)
                    row.cmbGps = cmbGps.Text
                    row.chkOwnVesselLinkGps = CStr(chkOwnVesselLinkGps.Checked)
                    row.cmbOwnVesselGps = cmbOwnVesselGps.Text
                    row.udOwnCourse = CStr(udOwnCourse.Value)
                    row.udOwnSpeed = CStr(udOwnSpeed.Value)
                    row.OwnVesselDegreesInputBox1 = OwnVesselDegreesInputBox1.Value
                    row.OwnVesselDegreesInputBox2 = OwnVesselDegreesInputBox2.Value
                    row.cmbOwnVesselCourseRef = cmbOwnVesselCourseRef.Text
                    row.cmbOwnVesselSpeedRef = cmbOwnVesselSpeedRef.Text
                    row.udOwnSet = CStr(udOwnSet.Value)
                    row.udOwnDrift = CStr(udOwnDrift.Value)
                    row.chkOsd = CStr(chkOsd.Checked)
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Runs even if saving the row failed.
        ResetEngine()
    End Sub

End Class
