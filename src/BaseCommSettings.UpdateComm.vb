' Keeps a serial-port settings grid, the pending SerialPort objects and a single generic
' handshaking setting in step with shared tables held by Astronomy.AngleConverter. Loading binds
' the grid, pushes table values onto the ports, refreshes the port list and reads the first
' generic row. Reload rescans ports and then repeats that work. OK saves port settings, rewrites
' the generic row and checks the UDP rows, then rebuilds the schema and closes only if every row
' passes.
Imports System.IO.Ports
Imports TD.SandDock

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub HandleCommSettingsLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Application.DoEvents()
        ' Binding errors are swallowed so that the port and handshaking steps below still run.
        Try
            dgvCommSettings.Rows.Clear()
            dgvCommSettings.DataSource = Astronomy.AngleConverter.CommSettingsTable
            BindingSource1.DataSource = Astronomy.AngleConverter.Settings
        Catch ex As Exception
        End Try
        ApplySerialPortSettings()
        RefreshComPortList()
        ' Only row 0 is read, and an empty table leaves the checkbox and the logging flag
        ' unchanged.
        If Astronomy.AngleConverter.GenericCommSettingsTable.Rows.Count > 0 Then
            currentSettingsRow = CType(Astronomy.AngleConverter.GenericCommSettingsTable.Rows(0), dsSettings.dtGenericCommSettingsRow)
            If currentSettingsRow.HandShaking Is Nothing Then
                chkHandShaking.Checked = False
                Astronomy.AngleConverter.IsLogging = False
            Else
                chkHandShaking.Checked = CBool(currentSettingsRow.HandShaking)
                ' The checkbox follows HandShaking, while IsLogging comes from another column of
                ' the same row, named through the string table.
                Astronomy.AngleConverter.IsLogging = CBool(Astronomy.AngleConverter.GenericCommSettingsTable.Rows(0)(StringTable.Strings2.GetString(15928)))
            End If
        End If
    End Sub

    Private Sub OnRefreshRequested(ByVal sender As Object, ByVal e As EventArgs) Handles ReloadButton.Click
        Application.DoEvents()
        ' The order is rescan, copy table values onto the ports, load port settings, then refresh
        ' the list.
        Astronomy.AngleConverter.ScanPorts()
        ApplySerialPortSettings()
        Astronomy.AngleConverter.LoadPortSettings()
        RefreshComPortList()
    End Sub

#Region "Update Comm"
    Friend Sub ApplySerialPortSettings()
        If Astronomy.AngleConverter.CommSettingsTable.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Each table row is matched to ports by name, and a row with no matching port changes
        ' nothing. Text that is not a Parity or StopBits name makes Enum.Parse throw here, outside
        ' the Try below.
        For Each src As DataRow In Astronomy.AngleConverter.CommSettingsTable.Rows
            For Each com As SerialPort In Astronomy.AngleConverter.PendingPorts
                If com.PortName = src(StringTable.Strings2.GetString(16384)) Then
                    com.BaudRate = CInt(src(StringTable.Strings2.GetString(16404)))
                    com.DataBits = CInt(src(StringTable.Strings2.GetString(16640)))
                    com.Parity = CType([Enum].Parse(GetType(Parity), CStr(src(StringTable.Strings2.GetString(16684)))), Parity)
                    com.StopBits = CType([Enum].Parse(GetType(StopBits), CStr(src(StringTable.Strings2.GetString(16760)))), StopBits)
                End If
            Next
        Next
        Try
            ' The grid row index picks rows from both CommSettingsTable and PendingPorts, so all
            ' three must share order and length. An index past either one ends in the Catch
            ' message.
            For Each gridRow As DataGridViewRow In dgvCommSettings.Rows
                If Astronomy.AngleConverter.CommSettingsTable.Rows(gridRow.Index)(StringTable.Strings2.GetString(16828)) IsNot System.DBNull.Value Then
                    gridRow.Cells(StringTable.Strings2.GetString(16828)).Value = CStr(Astronomy.AngleConverter.CommSettingsTable.Rows(gridRow.Index)(StringTable.Strings2.GetString(16828)))
                End If
                ' CallByName reads a port property by name at run time. When that property is
                ' true, InvokeTarget is given the port name and returns a list of IDs.
                If CBool(CallByName(Astronomy.AngleConverter.PendingPorts(gridRow.Index), StringTable.Strings2.GetString(18136), CallType.Get)) Then
                    Dim QueriedIDs As New ArrayList
                    QueriedIDs = CType(Astronomy.AngleConverter.InvokeTarget(CStr(CallByName(Astronomy.AngleConverter.PendingPorts(gridRow.Index), StringTable.Strings2.GetString(16384), CallType.Get))), ArrayList)

                    Dim IDNs As String = ""
                    For Each ID As String In QueriedIDs
                        IDNs = IDNs & StringTable.Strings2.GetString(7012) & ID
                    Next
                    ' Every ID is prefixed with the separator, and Mid drops the first one. With
                    ' IDs A and B and a two-character separator S, "SASB" becomes "ASB" from
                    ' position 3. An empty list gives "".
                    gridRow.Cells(StringTable.Strings2.GetString(16990)).Value = Mid(IDNs, Len(StringTable.Strings2.GetString(7012)) + 1)

                    ' The whole row is locked and greyed so those settings cannot be edited.
                    For Each td As DataGridViewCell In gridRow.Cells
                        td.ReadOnly = True
                        td.Style.BackColor = Drawing.SystemColors.Control
                    Next
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(StringTable.Strings2.GetString(18152) & ex.Message)
        End Try
    End Sub

    Private Sub OnSettingsApplied(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        Dim settingsRow As dsSettings.dtGenericCommSettingsRow
        UpdateComPortSettings()
        Application.DoEvents()
        dgvCommSettings.DataSource = Astronomy.AngleConverter.CommSettingsTable
        ApplySerialPortSettings()
        ' Clearing before the add leaves exactly one generic row. HandShaking is stored as the
        ' text "True" or "False".
        Astronomy.AngleConverter.GenericCommSettingsTable.Clear()
        settingsRow = CType(Astronomy.AngleConverter.GenericCommSettingsTable.NewRow(), dsSettings.dtGenericCommSettingsRow)
        settingsRow.HandShaking = CStr(chkHandShaking.Checked)
        Astronomy.AngleConverter.GenericCommSettingsTable.Rows.Add(settingsRow)
        Astronomy.AngleConverter.IsLogging = chkHandShaking.Checked
        ' The first failing UDP row shows a message and returns with the form still open and no
        ' schema rebuild, though the port and generic settings above are already applied. Rows
        ' with an empty IP are skipped.
        For Each udp As dsSettings.dtUDPsettingsRow In Astronomy.AngleConverter.UdpSettingsTable.Rows
            If IsNothing(udp.IP) Or udp.IP = "" Then Continue For
            If Not Astronomy.AngleConverter.MatchesPattern(udp.IP) Then
                MessageBox.Show(StringTable.Strings2.GetString(18266) & udp.Name & StringTable.Strings2.GetString(18316), StringTable.Strings2.GetString(18352))
                Return
            End If
            If Not IsNumeric(udp.LocalPort) Then
                MessageBox.Show(StringTable.Strings2.GetString(18392) & udp.Name & StringTable.Strings2.GetString(18316), StringTable.Strings2.GetString(18352))
                Return
            End If
            If Not IsNumeric(udp.Port) Then
                MessageBox.Show(StringTable.Strings2.GetString(18456) & udp.Name & StringTable.Strings2.GetString(18316), StringTable.Strings2.GetString(18352))
                Return
            End If
            ' An empty TTL skips the remaining TTL checks for that row.
            If IsNothing(udp.TTL) Or udp.TTL = "" Then Continue For
            If Not IsNumeric(udp.TTL) Then
                MessageBox.Show(StringTable.Strings2.GetString(18522) & udp.Name & StringTable.Strings2.GetString(18316), StringTable.Strings2.GetString(18352))
                Return
            End If
            ' "300" is rejected here, while "255" passes.
            If Val(udp.TTL) > 255 Then
                MessageBox.Show(StringTable.Strings2.GetString(18522) & udp.Name & StringTable.Strings2.GetString(18316), StringTable.Strings2.GetString(18352))
                Return
            End If
        Next
        ' Reached only when every UDP row has passed its checks.
        Astronomy.AngleConverter.RebuildSchema()
        Me.Close()
    End Sub
#End Region 'Update Comm
End Class
