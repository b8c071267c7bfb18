Imports System.Text

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Private _generalSettings As dsSettings.dtGeneralSettingsRow
    Private _lastUpdate As Date

    Public Sub New()
        InitializeComponent()
        timerVelocity = New System.Windows.Forms.Timer(components)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' restores the saved row of this tab into the controls and takes its node out of the tree
    ''' </summary>
    Private Sub UpdateVelocityView()
        For Each drInstrument As dsInstruments.dtVelocityRow In Astronomy.AngleConverter.VelocityTable.Rows
            If GetVelocityRowId(drInstrument) = Me.TabText Then
                Try
                    tbDesc.Text = drInstrument.tbTag
                    udOffset.Value = CDec(drInstrument.udOffset)
                    udGroundSpeedLong.Value = CDec(drInstrument.udGroundSpeedLong)
                    udGroundSpeedTrans.Value = CDec(drInstrument.udGroundSpeedTrans)
                    udWaterSpeedLong.Value = CDec(drInstrument.udWaterSpeedLong)
                    udWaterSpeedTrans.Value = CDec(drInstrument.udWaterSpeedTrans)
                    udSternSpeedGround.Value = CDec(drInstrument.udSternSpeedGround)
                    udSternSpeedWater.Value = CDec(drInstrument.udSternSpeedWater)
                    udTrip.Value = CDec(drInstrument.udTrip)
                    udTotal.Value = CDec(drInstrument.udTotal)
                    optII.Checked = drInstrument.optII
                    optNative.Checked = drInstrument.optNative
                    optP.Checked = drInstrument.optP
                    strP.Text = drInstrument.strP
                    chkVHW.Checked = drInstrument.chkVHW
                    chkVLW.Checked = drInstrument.chkVLW
                    chkVBW.Checked = drInstrument.chkVBW
                    cmbGroundSpeedValid.Text = drInstrument.cmbGroundSpeedValid
                    cmbWaterspeedValid.Text = drInstrument.cmbWaterspeedValid
                    cmbSternSpeedGroundValid.Text = drInstrument.cmbSternSpeedGroundValid
                    cmbSternSpeedWaterValid.Text = drInstrument.cmbSternSpeedWaterValid
                    tbInterval.Value = CDec(drInstrument.tbInterval)
                    chkChecksum.Checked = drInstrument.chkCheckSum
                    ' The port is restored by position in the list, as it was saved.
                    If drInstrument.cmbSelectedPort < cmbSelectedPort.Items.Count Then
                        cmbSelectedPort.SelectedIndex = drInstrument.cmbSelectedPort
                    End If
                Catch ex As Exception
                End Try
                For Each folder As TreeNode In GetInstrumentsTree(GetMainForm(GetSharedInstance())).Nodes.Find(StringTable.Strings2.GetString(20578), True)
                    For Each node As TreeNode In folder.Nodes.Find(Me.TabText, False)
                        node.Remove()
                    Next
                Next
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' sets the port the sentences go to and shows its parameters; the UDP entries follow the
    ''' serial ports in the list
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim portText As New StringBuilder
        If cmbSelectedPort.SelectedIndex < 0 Then
            Exit Sub
        End If
        If cmbSelectedPort.SelectedIndex < Astronomy.AngleConverter.PendingPorts.Count Then
            _selectedIndex = cmbSelectedPort.SelectedIndex
            With CType(Astronomy.AngleConverter.PendingPorts(_selectedIndex), System.IO.Ports.SerialPort)
                portText.Append(.BaudRate)
                portText.Append(StringTable.Strings2.GetString(7012))
                portText.Append(.DataBits)
                portText.Append(StringTable.Strings2.GetString(7012))
                portText.Append(.Parity.ToString)
                portText.Append(StringTable.Strings2.GetString(7012))
                portText.Append(.StopBits.ToString)
            End With
        Else
            _selectedIndex = 9900 + cmbSelectedPort.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
            With CType(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(_selectedIndex - 9900), dsSettings.dtUDPsettingsRow)
                portText.Append(.IP)
                portText.Append(StringTable.Strings2.GetString(7012))
                portText.Append(.LocalPort)
                portText.Append(StringTable.Strings2.GetString(7012))
                portText.Append(.RemotePort)
            End With
        End If
        lblPortParameters.Text = portText.ToString
    End Sub

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If cmbSelectedPort.SelectedIndex < 0 Then
            ToolTip1.Show(StringTable.Strings2.GetString(7636), cmbSelectedPort, 5000)
            cmbSelectedPort.Focus()
            Exit Sub
        End If
        ' A serial port is opened and this tab registered as one of its users; a UDP entry needs
        ' neither.
        If _selectedIndex < 9900 Then
            If CBool(Astronomy.AngleConverter.TryInvokePortMethod(_selectedIndex, Me.TabText)) = False Then
                Exit Sub
            End If
        End If
        cmbSelectedPort.Enabled = False
        btnStart.Enabled = False
        btnStop.Enabled = True
        _lastUpdate = Now
        ' The interval is in seconds; zero sends the sentences once.
        If tbInterval.Value > 0 Then
            timerVelocity.Interval = CInt(tbInterval.Value * 1000)
            timerVelocity.Start()
        Else
            BuildVelocityReport(Nothing, Nothing)
        End If
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        timerVelocity.Stop()
        ApplyIndexedValue(_selectedIndex, Me.TabText)
        cmbSelectedPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True
    End Sub

    Private Sub btnResetTrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetTrip.Click
        udTrip.Value = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        udTotal.Value = 0
    End Sub

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

End Class
