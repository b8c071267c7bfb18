' Loads, saves and displays the settings of one target document. On load the form gets defaults:
' port names from the shared pending port list, a start position computed from the general
' settings row, and an MMSI cut from the current time. RebuildTargetTree then replaces those
' defaults with the stored target row, if one exists. The document title is the key all methods
' share: it must equal the row's TargetID and the first word of instrument tree nodes.
' ApplyTargetRows writes the fields back to that row, and the port combo handler shows the
' parameters of the chosen serial or UDP port.
Imports System.IO.Ports
Imports System.Text

Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' Runs when the document loads. It fills defaults first and calls RebuildTargetTree last, so
    ''' values from a stored target row win over these defaults.
    ''' </summary>
    Private Sub OnConnectRequested(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim result As Astronomy.AngleConverter.ConversionResult

        PositionUpdateTimerInterval = 1000
        nudInterval.Value = 10

        If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            ' Only the first general settings row is used. The start position and range below come
            ' from it.
            GeneralSettingsRow = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        'Fill the list of available ports
        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            cboSelectedPort.Items.Add(port.PortName)
        Next
        ApplySelectedPort(ConvertFromHelper(cboSelectedPort))

        mtbLatitude.Mask = StringTable.Strings2.GetString(6802)
        mtbLongitude.Mask = StringTable.Strings2.GetString(6838)
        mtbLatitude.Text = StringTable.Strings2.GetString(6876)
        mtbLongitude.Text = StringTable.Strings2.GetString(6910)

        'Starting position from the general settings
        Dim latitude As Decimal = Astronomy.AngleConverter.ParseLatitude(GeneralSettingsRow.InitLatPos)
        Dim longitude As Decimal = Astronomy.AngleConverter.ParseLongitude(GeneralSettingsRow.InitLonPos)
        Dim range As Decimal = CDec(Val(GeneralSettingsRow.InitRange))
        ' Val returns 0 for text that is not numeric, so such text also falls back to 10. For
        ' example, InitRange "0.5" gives 10 and "25" gives 25.
        If range < 1 Then
            range = 10
        End If
        result = ComputeFromThreeValues(latitude, longitude, range)
        ' The result's Minimum becomes the latitude text and its Maximum the longitude text.
        mtbLatitude.Text = Astronomy.AngleConverter.FormatLatitude(result.Minimum)
        mtbLongitude.Text = Astronomy.AngleConverter.FormatLongitude(result.Maximum)

        ' Takes the nine characters that start at the second character of the formatted current
        ' time. Documents opened at different moments therefore get different MMSI defaults.
        txtMMSI.Text = Mid(Format(Now, StringTable.Strings2.GetString(6946)), 2, 9)
        ' The name defaults to the document title, which also serves as the target key.
        txtName.Text = Me.Text
        txtCOG.Text = StringTable.Strings2.GetString(7006)
        txtSOG.Text = StringTable.Strings2.GetString(7006)
        txtAltitude.Text = StringTable.Strings2.GetString(7006)
        cboPositionAccuracy.SelectedIndex = 0
        cboAltitudeSensor.SelectedIndex = 0

        RebuildTargetTree()
    End Sub

    ''' <summary>
    ''' Stores the form fields in the target row of this aircraft, creating the row if needed.
    ''' </summary>
    Private Sub ApplyTargetRows()
        Dim found As Boolean
        Dim row As dsInstruments.dtTargetRow

        found = False
        ' The first pass only makes sure a row keyed by the title exists. The second pass fills
        ' it.
        For Each row In Astronomy.AngleConverter.TargetTable.Rows
            If row.TargetID = Me.Text Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            row = CType(Astronomy.AngleConverter.TargetTable.NewRow(), dsInstruments.dtTargetRow)
            row.TargetID = Me.Text
            Astronomy.AngleConverter.TargetTable.Rows.Add(row)
        End If

        ' An exception here is swallowed, so fields assigned before the failing one stay written
        ' and later ones do not.
        Try
            For Each row In Astronomy.AngleConverter.TargetTable.Rows
                If row.TargetID = Me.Text Then
                    row.TargetID = Me.Text
                    row.TargetType = StringTable.Strings2.GetString(11082)
                    row.MMSI = txtMMSI.Text
                    row.Latitude = mtbLatitude.Text
                    row.Longitude = mtbLongitude.Text
                    row.TargetName = txtName.Text
                    row.RAIM = chkRAIM.Checked
                    row.COG = txtCOG.Text
                    row.SOG = txtSOG.Text
                    row.Altitude = txtAltitude.Text
                    row.AssignedMode = chkAssignedModeFlag.Checked
                    row.DTE = chkDTE.Checked
                    ' OwnShip, Interval1 and SelectedPort are stored as text. RebuildTargetTree
                    ' converts them back with CBool, CDec and CInt, so these strings must stay
                    ' convertible.
                    row.OwnShip = CStr(chkOwnShip.Checked)
                    row.Interval1 = CStr(nudInterval.Value)
                    ' Stores the combo index, or -1 when nothing is selected. On reload, -1 passes
                    ' the count check and clears the selection.
                    row.SelectedPort = CStr(cboSelectedPort.SelectedIndex)
                    ' Only the first row with a matching TargetID is updated.
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ResetHelperState()
    End Sub

    ''' <summary>
    ''' Loads the form fields from the target row of this aircraft and refreshes the instrument tree.
    ''' </summary>
    Private Sub RebuildTargetTree()
        Try
            For Each row As dsInstruments.dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows
                If row.TargetID = Me.Text Then
                    ' An exception on any field here, such as stored text that does not convert,
                    ' leaves the fields after it unloaded.
                    If CInt(row.SelectedPort) < cboSelectedPort.Items.Count Then
                        cboSelectedPort.SelectedIndex = CInt(row.SelectedPort)
                    End If
                    Me.Text = row.TargetID
                    ' Keeps at most the first nine characters of the stored MMSI.
                    txtMMSI.Text = Mid(row.MMSI, 1, 9)
                    mtbLatitude.Text = row.Latitude
                    mtbLongitude.Text = row.Longitude
                    txtName.Text = row.TargetName
                    chkRAIM.Checked = row.RAIM
                    chkAssignedModeFlag.Checked = row.AssignedMode
                    chkDTE.Checked = row.DTE
                    txtCOG.Text = row.COG
                    txtSOG.Text = row.SOG
                    txtAltitude.Text = row.Altitude
                    nudInterval.Value = CDec(row.Interval1)
                    chkOwnShip.Checked = CBool(row.OwnShip)

                    ' Only descendants of the top-level nodes are checked; the top-level nodes
                    ' themselves are never removed. Every matching row runs this again.
                    For Each node As TreeNode In My.Forms.frmMain.tvInstruments.Nodes
                        RemoveMatchingNode(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes every descendant whose first space-separated word equals the title. For example,
    ''' with title T, a child named "T something" is removed. The children are copied into an
    ''' ArrayList first, so removing them does not break the enumeration.
    ''' </summary>
    Private Sub RemoveMatchingNode(ByVal node As TreeNode)
        For Each child As TreeNode In New ArrayList(node.Nodes)
            If child.Text.Split(New Char() {" "c})(0) = Me.Text Then
                child.Remove()
            End If
            RemoveMatchingNode(child)
        Next
    End Sub

    Private Sub UpdateStatusDisplay(ByVal sender As Object, ByVal e As EventArgs) Handles SelectedPortComboBox.SelectedIndexChanged
        Dim index As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim udpText As StringBuilder
        Dim portText As StringBuilder

        If cboSelectedPort.Text.StartsWith(StringTable.Strings2.GetString(7024)) Then
            ' With three or fewer characters, UDP settings row 0 is used. Otherwise the text from
            ' the fourth character on is the row index, so a fourth character of 2 selects row 2.
            If Len(cboSelectedPort.Text) <= 3 Then
                index = 0
            Else
                index = CInt(Mid(cboSelectedPort.Text, 4))
            End If
            udpRow = CType(Astronomy.AngleConverter.UdpSettingsTable.Rows(index), dsSettings.dtUDPsettingsRow)
            udpText = New StringBuilder
            udpText.Append(udpRow.UdpIpAddress)
            udpText.Append(StringTable.Strings2.GetString(7012))
            udpText.Append(udpRow.UdpLocalPort)
            udpText.Append(StringTable.Strings2.GetString(7012))
            udpText.Append(udpRow.UdpRemotePort)
            lblPortParameters.Text = udpText.ToString()
        Else
            ' The channel number comes from a property of the sender read by name. It indexes the
            ' pending port list, and four properties of that port are joined with the same
            ' separator used in the UDP branch.
            Channel = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))
            portText = New StringBuilder
            portText.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Channel), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            portText.Append(StringTable.Strings2.GetString(7012))
            portText.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Channel), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            portText.Append(StringTable.Strings2.GetString(7012))
            portText.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Channel), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            portText.Append(StringTable.Strings2.GetString(7012))
            portText.Append(CallByName(Astronomy.AngleConverter.PendingPorts(Channel), StringTable.Strings2.GetString(7120), CallType.Get).ToString())
            lblPortParameters.Text = portText.ToString()
        End If
    End Sub

End Class
