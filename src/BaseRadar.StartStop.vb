Imports System.IO.Ports

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Friend WithEvents udOwnHeading As System.Windows.Forms.NumericUpDown

    Public Speed As Single

    Private generalSettings As dsSettings.dtGeneralSettingsRow

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub SetToolTip1(ByVal value As System.Windows.Forms.ToolTip)
        ToolTip1 = value
    End Sub

    Private Sub UpdateUtcDisplay()
        dtpUtc.Value = Date.UtcNow.AddHours(CDbl(udUtcOffset.Value))
    End Sub

    ''' <summary>
    ''' Serial ports come first in the list, then one entry per UDP settings row; a UDP entry sends
    ''' on 9900 plus its row number.
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim serialCount As Integer = Astronomy.AngleConverter.PendingPorts.Count
        Dim port As SerialPort
        Dim udpRow As dsSettings.dtUDPsettingsRow

        If cmbSelectedPort.SelectedIndex < 0 Then
            Exit Sub
        End If

        If cmbSelectedPort.SelectedIndex < serialCount Then
            _vesselRowIndex = cmbSelectedPort.SelectedIndex
            port = CType(Astronomy.AngleConverter.PendingPorts(_vesselRowIndex), SerialPort)
            lblPortParameters.Text = port.BaudRate & StringTable.Strings2.GetString(7012) & port.DataBits & StringTable.Strings2.GetString(7012) & port.Parity.ToString() & StringTable.Strings2.GetString(7012) & port.StopBits.ToString()
        Else
            udpRow = CType(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(cmbSelectedPort.SelectedIndex - serialCount), dsSettings.dtUDPsettingsRow)
            _vesselRowIndex = 9900 + cmbSelectedPort.SelectedIndex - serialCount
            lblPortParameters.Text = GetUdpIpAddress(udpRow) & StringTable.Strings2.GetString(7012) & GetUdpLocalPort(udpRow) & StringTable.Strings2.GetString(7012) & GetUdpRemotePort(udpRow)
        End If
    End Sub

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If cmbSelectedPort.SelectedIndex < 0 Then
            ToolTip1.ToolTipTitle = StringTable.Strings2.GetString(9794)
            ToolTip1.Show(StringTable.Strings2.GetString(7636), cmbSelectedPort, 5000)
            ToolTip1.ToolTipTitle = ""
            cmbSelectedPort.Focus()
            Exit Sub
        End If

        If _vesselRowIndex < 9900 Then
            If CBool(ForwardEngineCall(_vesselRowIndex, Me.TabText)) = False Then
                Exit Sub
            End If
        End If

        btnStart.Enabled = False
        btnStop.Enabled = True
        cmbSelectedPort.Enabled = False

        If tbInterval.Value > 0 Then
            PositionUpdateTimer.Interval = CInt(tbInterval.Value * 1000)
            PositionUpdateTimerInterval = PositionUpdateTimer.Interval
            PositionUpdateTimer.Start()
        Else
            BuildPositionReport(Nothing, Nothing)
        End If
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        StopTimer(ReadRadarState(Me))
        ForwardIntegerMessage(_vesselRowIndex, GetDockTabText(Me))
        cmbSelectedPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts back the row LoadRadarRows saved under this tab's title, and takes its node out of the
    ''' radar folder of the instruments tree while the tab is open.
    ''' </summary>
    Private Sub RestoreRadarRow()
        Dim row As dsInstruments.dtRadarRow

        For Each row In Astronomy.AngleConverter.RadarTable.Rows
            If row.RadarId = Me.Text Then
                Try
                    DegreesInputBox1.Value = row.DegreesInput1
                    DegreesInputBox2.Value = row.DegreesInput2
                    dtpUtc.Value = CDate(row.dtpUtc)
                    udUtcOffset.Value = CDec(row.UtcOffset)
                    udTargetNumber.Value = CDec(row.TargetNumber)
                    tbName.Text = row.Name
                    tbLabel.Text = row.Label
                    chkReferenceTarget.Checked = row.ReferenceTarget
                    cmbStatus.SelectedIndex = row.Status
                    cmbType.SelectedIndex = row.TargetType
                    udCpaDistance.Value = CDec(row.CpaDistance)
                    udCpaTime.Value = CDec(row.CpaTime)
                    udBearing.Value = CDec(row.Bearing)
                    cmbBearing.SelectedIndex = row.BearingRef
                    udCourse.Value = CDec(row.Course)
                    cmbCourse.SelectedIndex = row.CourseRef
                    udDistance.Value = CDec(row.Distance)
                    udSpeed.Value = CDec(row.Speed)
                    optII.Checked = row.OptionII
                    optNative.Checked = row.OptionRA
                    optP.Checked = row.OptionP
                    tbStrP.Text = row.strP
                    chkTll.Checked = row.chkTLL
                    chkTtm.Checked = row.chkTTM
                    chkTlb.Checked = CBool(row.chkTLB)
                    chkChecksum.Checked = row.chkCheckSum
                    If row.cmbSelectedPort < cmbSelectedPort.Items.Count Then
                        cmbSelectedPort.SelectedIndex = row.cmbSelectedPort
                    End If
                    tbInterval.Value = CDec(row.tbInterval)
                    chkLinkGps.Checked = CBool(row.chkLinkGps)
                    cmbGps.Text = row.cmbGps
                    chkOwnVesselLinkGps.Checked = CBool(row.chkOwnVesselLinkGps)
                    cmbOwnVesselGps.Text = row.cmbOwnVesselGps
                    udOwnCourse.Value = CDec(row.udOwnCourse)
                    udOwnSpeed.Value = CDec(row.udOwnSpeed)
                    OwnVesselDegreesInputBox1.Value = row.OwnVesselDegreesInputBox1
                    OwnVesselDegreesInputBox2.Value = row.OwnVesselDegreesInputBox2
                    cmbOwnVesselCourseRef.Text = row.cmbOwnVesselCourseRef
                    cmbOwnVesselSpeedRef.Text = row.cmbOwnVesselSpeedRef
                    udOwnSet.Value = CDec(row.udOwnSet)
                    udOwnDrift.Value = CDec(row.udOwnDrift)
                    chkOsd.Checked = CBool(row.chkOsd)
                Catch ex As Exception
                End Try

                For Each node As TreeNode In My.Forms.MainForm.tvInstruments.Nodes.Find(Me.TabText, True)
                    If node.Parent IsNot Nothing AndAlso node.Parent.Name = StringTable.Strings2.GetString(36856) Then
                        node.Remove()
                    End If
                Next
                Exit For
            End If
        Next
    End Sub

End Class
