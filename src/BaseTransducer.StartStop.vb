Imports System.IO.Ports

Partial Public Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Shows the chosen entry's parameters and sets the index the sends and the release use: the
    ''' serial port's position in PendingPorts, or 9900 plus the UDP settings row number for the
    ''' UDP entries, which follow the serial ports in the list.
    ''' </summary>
    Private Sub ShowPortParameters(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim selected As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim port As SerialPort

        selected = GetPortComboIndex(GetCmbSelectedPort(Me))
        If selected < 0 Then
            Exit Sub
        End If

        If selected >= Astronomy.AngleConverter.PendingPorts.Count Then
            _channelIndex = 9900 + selected - Astronomy.AngleConverter.PendingPorts.Count
            udpRow = CType(GetRowAt(GetTableRows(Astronomy.AngleConverter.UdpSettingsTable), _channelIndex - 9900), dsSettings.dtUDPsettingsRow)
            lblPortParameters.Text = udpRow.IP & StringTable.Strings2.GetString(7012) & udpRow.LocalPort & StringTable.Strings2.GetString(7012) & udpRow.RemotePort
        Else
            _channelIndex = selected
            port = CType(Astronomy.AngleConverter.PendingPorts(selected), SerialPort)
            lblPortParameters.Text = port.BaudRate & StringTable.Strings2.GetString(7012) & port.DataBits & StringTable.Strings2.GetString(7012) & port.Parity.ToString() & StringTable.Strings2.GetString(7012) & port.StopBits.ToString()
        End If
    End Sub

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click
        If GetPortComboIndex(GetCmbSelectedPort(Me)) < 0 Then
            ToolTip1.ToolTipTitle = StringTable.Strings2.GetString(9794)
            ToolTip1.Show(StringTable.Strings2.GetString(7636), cmbSelectedPort, 5000)
            ToolTip1.ToolTipTitle = ""
            Exit Sub
        End If

        ShowPortParameters(cmbSelectedPort, Nothing)

        ' A serial port is opened and this tab registered as one of its owners; a UDP entry needs
        ' neither.
        If _channelIndex < 9900 Then
            If Not CBool(Astronomy.AngleConverter.TryInvokePortMethod(_channelIndex, GetDockTabText(Me))) Then
                Exit Sub
            End If
        End If

        ' The interval is in seconds; zero sends once.
        If GetNumericValue(GetTbInterval(Me)) > 0 Then
            timerTransducer.Interval = CInt(GetNumericValue(GetTbInterval(Me)) * 1000)
            timerTransducer.Start()
        Else
            OnStartButtonClick(Nothing, Nothing)
        End If

        SetControlEnabled(GetCmbSelectedPort(Me), False)
        btnStart.Enabled = False
        btnStop.Enabled = True
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop.Click
        StopTimer(GetTransducerInfo(Me))
        DispatchSettingValue(_channelIndex, GetDockTabText(Me))
        SetControlEnabled(GetCmbSelectedPort(Me), True)
        btnStop.Enabled = False
        btnStart.Enabled = True
    End Sub

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

End Class
