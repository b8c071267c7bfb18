' Runs the start/stop cycle of a listening session for the port chosen in cboPort, shows its
' connection details and handles the dock, float and close menu items. btnStart_Click checks the
' selection, sets _listenPort and opens the shared helper if needed, then calls LoadUdpSettings to
' fill txtConnection. It then either starts tmrRefresh or builds a single report. btnStop_Click
' undoes this, passing the same _listenPort and UdpReceiver to CloseSharedHelper. The four angle
' handlers all apply the same wrap to a late-bound property of their sender.
Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

#Region "Functionality"

    ''' <summary>
    ''' A text starting with string 7024 picks a row of UdpSettingsTable. Any other text reads
    ''' connection values from PendingPorts by late binding. Bad suffixes or row indexes throw, and
    ''' nothing here catches them.
    ''' </summary>
    Private Sub LoadUdpSettings(ByVal e As Object, ByVal o As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim PortIndex As Integer
        Dim UDPSetting As dsSettings.dtUDPsettingsRow
        Dim Str2B As System.Text.StringBuilder
        Dim StrOutput As System.Text.StringBuilder

        If cboPort.Text.StartsWith(StringTable.Strings2.GetString(7024)) Then
            ' Mid takes the text from the fourth character on, so a three-character text means row
            ' 0 and "abc2" means row 2.
            If Len(cboPort.Text) <= 3 Then
                PortIndex = 0
            Else
                PortIndex = CInt(Mid(cboPort.Text, 4))
            End If
            UDPSetting = CType(Astronomy.AngleConverter.UdpSettingsTable.Rows(PortIndex), dsSettings.dtUDPsettingsRow)
            '----------------------------------------------
            Str2B = New System.Text.StringBuilder
            With Str2B
                .Append(UDPSetting.IP)
                .Append(StringTable.Strings2.GetString(7012))
                .Append(UDPSetting.LocalPort)
                .Append(StringTable.Strings2.GetString(7012))
                .Append(UDPSetting.RemotePort)
            End With
            txtConnection.Text = Str2B.ToString
        Else
            ' Overwrites _listenPort with a property of the sender and uses it as the PendingPorts
            ' key, so that entry must exist.
            _listenPort = CInt(CallByName(e, StringTable.Strings2.GetString(7034), CallType.Get))
            '----------------------------------------------
            StrOutput = New System.Text.StringBuilder
            With StrOutput
                .Append(CallByName(Astronomy.AngleConverter.PendingPorts(_listenPort), StringTable.Strings2.GetString(7064), CallType.Get).ToString)
                .Append(StringTable.Strings2.GetString(7012))
                .Append(CallByName(Astronomy.AngleConverter.PendingPorts(_listenPort), StringTable.Strings2.GetString(7084), CallType.Get).ToString)
                .Append(StringTable.Strings2.GetString(7012))
                .Append(CallByName(Astronomy.AngleConverter.PendingPorts(_listenPort), StringTable.Strings2.GetString(7104), CallType.Get).ToString)
                .Append(StringTable.Strings2.GetString(7012))
                .Append(CallByName(Astronomy.AngleConverter.PendingPorts(_listenPort), StringTable.Strings2.GetString(7120), CallType.Get).ToString)
            End With
            txtConnection.Text = StrOutput.ToString
        End If
    End Sub

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' The buttons are switched first, and every early exit below restores them.
        btnStop.Enabled = True
        btnStart.Enabled = False

        If cboPort.Text = "" Then
            ttHelp.ToolTipTitle = StringTable.Strings2.GetString(9794)
            ttHelp.Show(StringTable.Strings2.GetString(7636), cboPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            cboPort.Focus()
            ' The title is cleared so later tooltips from ttHelp do not carry it.
            ttHelp.ToolTipTitle = ""
            Exit Sub
        End If

        My.Forms.MainForm.StatusStrip.Text = StringTable.Strings2.GetString(7710) & cboPort.Text & StringTable.Strings2.GetString(7740)
        ' Lets the status text repaint before the setup, which may be slow.
        Application.DoEvents()

        Try
            If cboPort.Text = StringTable.Strings2.GetString(7024) Then
                cboPort.Text = StringTable.Strings2.GetString(7750)
            End If

            If cboPort.Text.StartsWith(StringTable.Strings2.GetString(7024)) Then
                ' Unlike the row index in LoadUdpSettings, the port adds 9900 to the suffix: a
                ' suffix of 3 gives 9903.
                _listenPort = 9900 + CInt(Mid(cboPort.Text, 4))
            Else
                ' This branch passes whatever _listenPort already holds. A False result cancels
                ' the start with no timer and no report.
                If CallSharedHelper(_listenPort, UdpReceiver) = False Then
                    btnStop.Enabled = False
                    btnStart.Enabled = True
                    My.Forms.MainForm.StatusStrip.Text = ""
                    Exit Sub
                End If
            End If

            LoadUdpSettings(cboPort, Nothing)
        Catch ex As Exception
            ' The error is only shown. The code below still runs and the buttons stay in the
            ' started state.
            ttHelp.Show(ex.Message, cboPort, 5000)
        End Try

        UpdateRates(StringTable.Strings2.GetString(6092))
        My.Forms.MainForm.StatusStrip.Text = ""

        ' The interval is in seconds and is converted to milliseconds, so 2.5 gives 2500. A value
        ' of zero or less gives one report and no timer. cboPort stays disabled until Stop in both
        ' cases.
        If tbInterval.Value > 0.0 Then
            tmrRefresh.Interval = CInt(tbInterval.Value * 1000)
            tmrRefresh.Start()
            cboPort.Enabled = False
        Else
            BuildDockReport(Nothing, Nothing)
            cboPort.Enabled = False
        End If
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        tmrRefresh.Stop()
        cboPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True
        UpdateRates(StringTable.Strings2.GetString(6026))
        ' Closes with the same _listenPort and UdpReceiver that btnStart_Click used.
        CloseSharedHelper(_listenPort, UdpReceiver)
    End Sub

    ''' <summary>
    ''' Applies a changed tbInterval to tmrRefresh on each tick. Setting it to zero stops
    ''' tmrRefresh.
    ''' </summary>
    Private Sub OnRefreshTick(ByVal e As Object, ByVal o As System.EventArgs) Handles timerAttitude.Tick
        If tbInterval.Value > 0.0 Then
            tmrRefresh.Interval = CInt(tbInterval.Value * 1000)
        Else
            tmrRefresh.Stop()
        End If
    End Sub

    ''' <summary>
    ''' The property named by string 13274 is wrapped: exactly 360 becomes 0 and any negative value
    ''' becomes 359.9. Values above 360 are left unchanged.
    ''' </summary>
    Private Sub WrapHeadingAngle(ByVal e As Object, ByVal o As System.EventArgs)
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) = 360.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 0.0)
        End If
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) < 0.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 359.9)
        End If
    End Sub

    ''' <summary>
    ''' Does the same as WrapHeadingAngle: 360 becomes 0 and negatives become 359.9.
    ''' </summary>
    Private Sub ClampHeadingAngle(ByVal e As Object, ByVal o As System.EventArgs)
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) = 360.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 0.0)
        End If
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) < 0.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 359.9)
        End If
    End Sub

    ''' <summary>
    ''' Does the same as WrapHeadingAngle. With no Handles clause here, it runs only if wired up
    ''' elsewhere.
    ''' </summary>
    Private Sub NormalizeAngleInput(ByVal e As Object, ByVal o As System.EventArgs)
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) = 360.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 0.0)
        End If
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) < 0.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 359.9)
        End If
    End Sub

    ''' <summary>
    ''' Does the same as WrapHeadingAngle, for example -0.5 becomes 359.9.
    ''' </summary>
    Private Sub ResetAngleOnLimit(ByVal e As Object, ByVal o As System.EventArgs)
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) = 360.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 0.0)
        End If
        If CallByName(e, StringTable.Strings2.GetString(13274), CallType.Get) < 0.0 Then
            CallByName(e, StringTable.Strings2.GetString(13274), CallType.Let, 359.9)
        End If
    End Sub

    Private Sub OnCloseRequested(ByVal e As Object, ByVal o As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub OnOpenRequested(ByVal e As Object, ByVal o As System.EventArgs) Handles tsDock.Click
        ' Docks the document again, using OnScreenActivate as the open method.
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub OnRefreshRequested(ByVal e As Object, ByVal o As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#End Region

End Class
