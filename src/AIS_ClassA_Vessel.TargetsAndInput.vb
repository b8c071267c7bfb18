' Fills a vessel tab's input controls from stored target data and checks the latitude and
' longitude text. LoadTargets copies the target-table row whose MMSI equals the tab text into the
' controls, then calls the recursive ProcessNodeTree to remove matching nodes from the main form's
' tree. RefreshStatusText fills the description box from either a UDP settings row or a pending
' port, and keeps the chosen pending index in _lastSelectedIndex. The two coordinate handlers
' either show a validation tooltip or write the parsed decimal back to their text box.
Imports System.Text
Imports TD.SandDock

Partial Public Class AIS_ClassA_Vessel
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Every row whose iMMSI equals the tab text is applied, so with duplicate rows the last one
    ''' wins. Any exception is discarded and stops filling at the failing field, so the fields
    ''' before it keep their new values.
    ''' </summary>
    Private Sub LoadTargets()
        Try

            For Each item As dsInstruments.dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows
                If item.iMMSI = Me.TabText Then
                    ' The stored port index is applied only when it is inside the combo's item
                    ' range; otherwise the current selection stays.
                    If CInt(item.vchOutputPort) < cboOutputPort.Items.Count Then
                        cboOutputPort.SelectedIndex = CInt(item.vchOutputPort)
                    End If
                    Me.TabText = item.iMMSI
                    ' Only the first nine characters of the name are shown.
                    txtVesselName4Summary.Text = Mid(item.vchName, 1, 9)
                    txtVesselLatitude.Text = item.vchLatitude
                    txtVesselLongitude4Summary.Text = item.vchLongitude
                    txtVesselSOG4Summary.Text = item.vchSOG
                    txtVesselCOG4Summary.Text = item.vchCOG
                    txtVesselNavStatus.SelectedIndex = CInt(item.vchNavStatus)
                    txtVesselDestination4Summary.Text = item.vchDestination
                    txtVesselShipType.SelectedIndex = CInt(item.vchShipType)
                    txtAISShipMMSI.Text = item.MMSI
                    txtHeading.Text = item.TrueHeading
                    dtpEta.Value = CDate(item.Eta)
                    txtDimensionA.Text = item.DimensionToBow
                    txtDimensionB.Text = item.DimensionToStern
                    nudRateOfTurn.Value = CDec(item.RateOfTurn)
                    txtDimensionC.Text = item.DimensionToPort
                    txtDimensionD.Text = item.DimensionToStarboard
                    txtDraught.Text = CStr(item.dblDraught)
                    txtVesselImo.Text = item.vchIMO
                    txtVesselCallSign.Text = item.vchCallSign
                    txtPosAccuracy.SelectedIndex = CInt(item.vchPosAccuracy)
                    cboEpfdType.SelectedIndex = CInt(item.vchEpfdType)
                    chkRaim.CheckState = CType(CInt(item.vchRaim), CheckState)
                    chkSpecialManeuver.CheckState = CType(item.ManeuverIndicator, CheckState)

                    ' The tree is pruned once for each matching row, after its fields have been
                    ' copied.
                    For Each oldNode As TreeNode In My.Forms.frmMain.tvwAISvesselPieces.Nodes
                        ProcessNodeTree(oldNode)
                    Next

                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only the descendants of the passed node are tested, never the node itself. Each child whose
    ''' first space-separated word equals the tab text is removed. The child list is copied with
    ''' ToList first, so removing a node does not disturb the loop. The recursion still walks a
    ''' removed node's own children.
    ''' </summary>
    Private Sub ProcessNodeTree(ByVal e As TreeNode)
        For Each nodo As TreeNode In e.Nodes.Cast(Of TreeNode)().ToList()
            If nodo.Text.Split(" "c)(0) = Me.TabText Then
                nodo.Remove()
            End If
            ProcessNodeTree(nodo)
        Next
    End Sub
    Private Sub RefreshStatusText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim nIndex As Integer
        Dim tRowSettings As dsSettings.dtUDPsettingsRow

        Dim strOnlyString As StringBuilder
        Dim strAllInstructions As StringBuilder

        ' Text starting with string-table entry 7024 selects a UDP settings row. Any other text
        ' uses the sender's selected pending port.
        If cboOutputPort.Text.StartsWith(StringTable.Strings2.GetString(7024)) Then
            If cboOutputPort.Text.Length <= 3 Then
                nIndex = 0
            Else
                ' The row index is read from the fourth character onward. For example, a
                ' five-character text ending in 12 selects settings row 12.
                nIndex = CInt(Mid(cboOutputPort.Text, 4))
            End If
            tRowSettings = CType(Astronomy.AngleConverter.UdpSettingsTable.Rows(nIndex), dsSettings.dtUDPsettingsRow)

            strOnlyString = New StringBuilder()
            strOnlyString.Append(tRowSettings.vchDescription)
            strOnlyString.Append(StringTable.Strings2.GetString(7012))
            strOnlyString.Append(tRowSettings.vchRemoteHost)
            strOnlyString.Append(StringTable.Strings2.GetString(7012))
            strOnlyString.Append(tRowSettings.vchRemotePort)

            rtxtDescription.Text = strOnlyString.ToString
        Else
            ' The sender's property named by entry 7034 is read by name and stored for use
            ' elsewhere in the class.
            _lastSelectedIndex = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))

            strAllInstructions = New StringBuilder()
            ' Four properties of the pending port are read by name and joined with entry 7012
            ' between each pair.
            strAllInstructions.Append(CallByName(Astronomy.AngleConverter.PendingPorts(_lastSelectedIndex), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            strAllInstructions.Append(StringTable.Strings2.GetString(7012))
            strAllInstructions.Append(CallByName(Astronomy.AngleConverter.PendingPorts(_lastSelectedIndex), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            strAllInstructions.Append(StringTable.Strings2.GetString(7012))
            strAllInstructions.Append(CallByName(Astronomy.AngleConverter.PendingPorts(_lastSelectedIndex), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            strAllInstructions.Append(StringTable.Strings2.GetString(7012))
            strAllInstructions.Append(CallByName(Astronomy.AngleConverter.PendingPorts(_lastSelectedIndex), StringTable.Strings2.GetString(7120), CallType.Get).ToString())

            rtxtDescription.Text = strAllInstructions.ToString
        End If
    End Sub

    Private Sub UpdateFrequencyText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strValue As String
        Dim decValue As Decimal

        ' Every occurrence of entry 6750 is replaced by entry 7006. Entry 6750 is then written
        ' back at fixed character positions 4 and 14 before the text is parsed. The text must be
        ' at least 14 characters long, or the Mid assignment fails.
        strValue = Replace(txtVesselLatitude.Text, StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006))
        Mid(strValue, 4, 1) = StringTable.Strings2.GetString(6750)
        Mid(strValue, 14, 1) = StringTable.Strings2.GetString(6750)
        decValue = CDec(strValue)
        ' While the converter reports completion and no close has been confirmed, the text is left
        ' as typed and a five-second tooltip returns focus to the box. Otherwise the box gets the
        ' parsed value.
        If Astronomy.AngleConverter.IsCompleted And Not _closeConfirmed Then
            tipValidation.ToolTipTitle = StringTable.Strings2.GetString(7140)
            tipValidation.Show(StringTable.Strings2.GetString(7188), txtVesselLatitude, 5000)
            txtVesselLatitude.Focus()
            tipValidation.ToolTipTitle = ""
        Else
            txtVesselLatitude.Text = CStr(decValue)
        End If
    End Sub

    Private Sub ValidateFrequencyInput(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strValue As String
        Dim decValue As Decimal

        strValue = Replace(txtVesselLongitude4Summary.Text, StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006))
        ' The same pattern as latitude, with positions 5 and 15, one further right.
        Mid(strValue, 5, 1) = StringTable.Strings2.GetString(6750)
        Mid(strValue, 15, 1) = StringTable.Strings2.GetString(6750)
        decValue = CDec(strValue)
        If Astronomy.AngleConverter.IsCompleted And Not _closeConfirmed Then
            tipValidation.ToolTipTitle = StringTable.Strings2.GetString(7140)
            tipValidation.Show(StringTable.Strings2.GetString(7292), txtVesselLongitude4Summary, 5000)
            txtVesselLongitude4Summary.Focus()
            tipValidation.ToolTipTitle = ""
        Else
            txtVesselLongitude4Summary.Text = CStr(decValue)
        End If
    End Sub

    Private Sub ClearPrimarySelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _degreesBox2.Click
        ' A click moves the caret back to the start of the box.
        txtVesselLatitude.SelectionStart = 0
    End Sub

    Private Sub ClearSecondarySelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _degreesBox1.Click
        txtVesselLongitude4Summary.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' The space key is swallowed in both boxes, so it never reaches them.
    ''' </summary>
    Private Sub HandleSpaceKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _degreesBox2.KeyDown, _degreesBox1.KeyDown
        If e.KeyCode = Keys.Space Then
            e.SuppressKeyPress = True
        End If

    End Sub
End Class
