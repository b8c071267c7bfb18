' Loads, edits and persists one instrument's settings row and ties them to this document's
' controls. On load the port list is filled from the pending serial ports, the matching row of the
' instrument table is copied into the controls, a one-second timer starts and the first receive is
' requested. SyncInstruments does the reverse, copying the controls into the row and then saving.
' The port selector shows either UDP endpoint details or serial port properties, depending on the
' prefix of its text.
Imports System.Text
Imports System.IO.Ports

Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

#Region "Other sub"

    ''' <summary>
    ''' Order matters here: the combo must be filled before BuildInstrumentTree, because the saved
    ''' port index is only applied when it is below the combo's item count. SelectedPort is then
    ''' read from the restored selection.
    ''' </summary>
    Private Sub PollSerialPort(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            Me._generalSettings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        For Each Port As SerialPort In Astronomy.AngleConverter.PendingPorts

            Me.SelectedPortCombo.Items.Add(Port.PortName)

        Next
        Astronomy.AngleConverter.ConvertValue(Me.SelectedPortCombo)

        BuildInstrumentTree()
        Me.SelectedPort = Me.SelectedPortCombo.SelectedItem
        Application.DoEvents()

        ' An interval of 1000 ms gives one tick per second.
        Me.Timer1.Interval = 1000
        Me.Timer1.Start()

        Astronomy.AngleConverter.IsScanning = False
        ReceiveNext()

    End Sub

    ''' <summary>
    ''' Matches rows by HowManyBAM, so at most one new row is added per call; if none matches, an
    ''' empty row is created first and then filled by the second loop.
    ''' </summary>
    Private Sub SyncInstruments()

        Dim findOK As Boolean = False
        Dim objBAM As dsInstruments.dtBAMRow = Nothing

        For Each objBAM In Astronomy.AngleConverter.BamTable.Rows

            If objBAM.HowManyBAM = Me.HowManyBAM Then
                findOK = True
                Exit For
            End If
        Next

        If findOK = False Then

            objBAM = CType(Astronomy.AngleConverter.BamTable.NewRow(), dsInstruments.dtBAMRow)
            objBAM.HowManyBAM = Me.HowManyBAM
            Astronomy.AngleConverter.BamTable.Rows.Add(objBAM)

        End If

        ' Any exception while copying control values is discarded, so SaveInstruments still runs
        ' with whatever fields were set.
        Try
            For Each objBAM In Astronomy.AngleConverter.BamTable.Rows

                If objBAM.HowManyBAM = Me.HowManyBAM Then

                    objBAM.HowManyBAM = Me.HowManyBAM
                    objBAM.Description = Me.DescBox.Text
                    objBAM.Checksum = Me.ChecksumCheckBox.Checked
                    objBAM.PortIndex = Me.SelectedPortCombo.SelectedIndex
                    objBAM.Interval = CInt(Me.IntervalBox.Value)
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        SaveInstruments()

    End Sub

    ''' <summary>
    ''' Copies the first matching row into the controls and expands the matching nodes of the main
    ''' form's tree; errors are discarded and leave controls partly filled.
    ''' </summary>
    Private Sub BuildInstrumentTree()

        Try
            For Each objBAM As dsInstruments.dtBAMRow In Astronomy.AngleConverter.BamTable.Rows

                If objBAM.HowManyBAM = Me.HowManyBAM Then

                    Me.DescBox.Text = objBAM.Description
                    ' A value of -1 is accepted and clears the combo selection; larger
                    ' out-of-range values leave the selection unchanged.
                    If objBAM.PortIndex >= -1 AndAlso objBAM.PortIndex < Me.SelectedPortCombo.Items.Count Then
                        Me.SelectedPortCombo.SelectedIndex = objBAM.PortIndex
                    End If
                    Me.IntervalBox.Value = objBAM.Interval
                    Me.ChecksumCheckBox.Checked = objBAM.Checksum

                    For Each ht As TreeNode In My.Forms.MainForm.InstrumentTree.Nodes
                        FindMatchingNodes(ht)
                    Next

                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Walks the whole subtree depth-first and expands every node whose text, up to the first
    ''' space, equals HowManyBAM. For example, "5 North" yields the token "5".
    ''' </summary>
    Private Sub FindMatchingNodes(ByVal parentNode As TreeNode)

        For Each ht As TreeNode In parentNode.Nodes

            Dim arrElm() As String = ht.Text.Split(" "c)
            If arrElm(0) = Me.HowManyBAM Then

                ht.Expand()

            End If

            FindMatchingNodes(ht)

        Next

    End Sub

    Private Sub UpdateUdpStatus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged

        Dim index As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim sbUdp As StringBuilder
        Dim sbSerial As StringBuilder

        ' Text after the fourth character picks the UDP row; for example, a six-character text
        ' ending in "12" reads row 12, and a text of three characters or fewer uses row 0.
        If Me.SelectedPortCombo.Text.StartsWith(StringTable.Strings2.GetString(7024)) Then

            If Me.SelectedPortCombo.Text.Length > 3 Then
                index = CInt(Me.SelectedPortCombo.Text.Substring(4))
            Else
                index = 0
            End If

            udpRow = CType(Astronomy.AngleConverter.UdpSettingsTable.Rows(index), dsSettings.dtUDPsettingsRow)

            sbUdp = New StringBuilder()
            sbUdp.Append(udpRow.RemoteIP)
            sbUdp.Append(StringTable.Strings2.GetString(7012))
            sbUdp.Append(udpRow.RemotePort)
            sbUdp.Append(StringTable.Strings2.GetString(7012))
            sbUdp.Append(udpRow.LocalPort)

            Me.PortParametersLabel.Text = sbUdp.ToString()

        Else

            ' The selected index is read through a late-bound property and reused as an index into
            ' PendingPorts, whose order the combo copied on load.
            Me._currentPort = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))

            sbSerial = New StringBuilder()
            sbSerial.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Me._currentPort), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            sbSerial.Append(StringTable.Strings2.GetString(7012))
            sbSerial.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Me._currentPort), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            sbSerial.Append(StringTable.Strings2.GetString(7012))
            sbSerial.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Me._currentPort), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            sbSerial.Append(StringTable.Strings2.GetString(7012))
            sbSerial.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Me._currentPort), StringTable.Strings2.GetString(7120), CallType.Get).ToString())

            Me.PortParametersLabel.Text = sbSerial.ToString()

        End If

    End Sub

    Public Sub btnbtnReceiveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiveNext.Click

        ReceiveNext()

    End Sub


#End Region


End Class
