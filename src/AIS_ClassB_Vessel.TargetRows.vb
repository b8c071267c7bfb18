' Keeps one row of a shared target table in step with this tabbed document's controls, keyed by
' the document's caption text. PopulateTargetRows finds or adds the row whose ID equals the
' caption, copies every control value into it and then calls InvokeCleanup. RefreshTargetView does
' the reverse: it loads the row back into the controls and prunes matching nodes from the main
' form's instrument tree through VisitNodesRecursive. Flags stored as text are written with CStr
' and read back with CBool, so both methods must agree on column formats.
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub PopulateTargetRows()
        ' This first pass only makes sure a row exists; the second loop below does the copy, so a
        ' new row and an existing one take the same path.
        Dim found As Boolean = False
        Dim itemAIS As dsInstruments.dtTargetRow

        For Each itemAIS In Astronomy.AngleConverter.TargetTable.Rows
            If itemAIS.ID = Me.Text Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            ' NewRow gives a detached row, which joins the table only on Rows.Add; only ID is set
            ' before the copy below.
            itemAIS = CType(Astronomy.AngleConverter.TargetTable.NewRow(), dsInstruments.dtTargetRow)
            itemAIS.ID = Me.Text
            Astronomy.AngleConverter.TargetTable.Rows.Add(itemAIS)
        End If

        Try
            ' The table is walked again from the start, and the row added above is found here by
            ' its ID. Exit For means only the first matching row is written.
            For Each itemAIS In Astronomy.AngleConverter.TargetTable.Rows
                If itemAIS.ID = Me.Text Then
                    itemAIS.ID = Me.Text
                    itemAIS.Type = StringTable.Strings2.GetString(7402)
                    itemAIS.MMSI = Me.tbMmsi.Text
                    itemAIS.Latitude = Me.mtbLatitude.Text
                    itemAIS.Longitude = Me.mtbLongitude.Text
                    itemAIS.CallSign = Me.tbCallSign.Text
                    itemAIS.Name = Me.tbVesselName.Text
                    itemAIS.DimA = Me.tbDimensionBow.Text
                    itemAIS.DimB = Me.tbDimensionStern.Text
                    itemAIS.DimC = Me.tbDimensionPort.Text
                    itemAIS.DimD = Me.tbDimensionStarboard.Text
                    ' Combo selections are stored as indexes, so a saved row keeps its meaning
                    ' only while each list keeps its item order.
                    itemAIS.ShipType = Me.cmbShipType.SelectedIndex
                    itemAIS.CargoType = Me.cmbCargoType.SelectedIndex
                    itemAIS.RAIM = Me.chkRaim.Checked
                    itemAIS.ClassBUnit = Me.chkClassBUnit.Checked
                    itemAIS.ClassBDisplay = Me.chkClassBDisplay.Checked
                    itemAIS.ClassBDSC = Me.chkClassBDsc.Checked
                    itemAIS.ClassBBand = Me.chkClassBBand.Checked
                    itemAIS.ClassBMsg22 = Me.chkClassBMsg22.Checked
                    itemAIS.AssignedMode = Me.chkAssignedMode.Checked
                    itemAIS.DTE = Me.chkDte.Checked
                    ' These two values are fixed and are not taken from any control.
                    itemAIS.CommStateSelFlag = True
                    itemAIS.CommState = CStr(393222)
                    itemAIS.COG = Me.tbCog.Text
                    itemAIS.SOG = Me.tbSog.Text
                    itemAIS.HDG = Me.tbHdg.Text
                    ' CStr of a Boolean gives "True" or "False", which is the text CBool in
                    ' RefreshTargetView parses back.
                    itemAIS.OwnShip = CStr(Me.chkOwnShip.Checked)
                    itemAIS.IntervalMessage18 = CStr(Me.nudIntervalMsg18.Value)
                    itemAIS.IntervalMessage19 = CStr(Me.nudIntervalMsg19.Value)
                    itemAIS.IntervalMessage24 = CStr(Me.nudIntervalMsg24.Value)
                    itemAIS.IntervalMessage14 = CStr(Me.nudIntervalMsg14.Value)
                    itemAIS.SelectedPort = CStr(Me.cmbSelectedPort.SelectedIndex)
                    itemAIS.Msg18Xmit = Me.chkMsg18Xmit.Checked
                    itemAIS.Msg19Xmit = Me.chkMsg19Xmit.Checked
                    itemAIS.Msg24Xmit = Me.chkMsg24Xmit.Checked
                    itemAIS.Msg14Xmit = Me.chkMsg14Xmit.Checked
                    itemAIS.Msg14SafetyMessage = Me.tbSafetyMessage.Text
                    itemAIS.VendorId = Me.tbVendorId.Text
                    itemAIS.PositionDevice = Me.cmbPositionDevice.SelectedIndex
                    itemAIS.PositionAccuracy = Me.cmbPositionAccuracy.SelectedIndex
                    itemAIS.LinkGps = CStr(Me.chkLinkGps.Checked)
                    itemAIS.Gps = Me.cmbGps.Text
                    itemAIS.Tag = Me.tbTag.Text
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        InvokeCleanup()
    End Sub

    Private Sub RefreshTargetView()

        Try
            ' This loop does not stop at the first match, so each row with this ID is loaded in
            ' turn and the last one wins.
            For Each itemAIS As dsInstruments.dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows
                If itemAIS.ID = Me.Text Then
                    ' The stored port index is applied only when the combo has enough items; with
                    ' three items, a stored "3" is skipped and the current selection is kept.
                    If CInt(itemAIS.SelectedPort) < Me.cmbSelectedPort.Items.Count Then
                        Me.cmbSelectedPort.SelectedIndex = CInt(itemAIS.SelectedPort)
                    End If
                    Me.Text = itemAIS.ID
                    ' Mid keeps at most the first nine characters, so "1234567890" shows as
                    ' "123456789".
                    Me.tbMmsi.Text = Mid(itemAIS.MMSI, 1, 9)
                    Me.mtbLatitude.Text = itemAIS.Latitude
                    Me.mtbLongitude.Text = itemAIS.Longitude
                    Me.tbCallSign.Text = itemAIS.CallSign
                    Me.tbVesselName.Text = itemAIS.Name
                    Me.tbDimensionBow.Text = itemAIS.DimA
                    Me.tbDimensionStern.Text = itemAIS.DimB
                    Me.tbDimensionPort.Text = itemAIS.DimC
                    Me.tbDimensionStarboard.Text = itemAIS.DimD
                    Me.cmbShipType.SelectedIndex = itemAIS.ShipType
                    Me.cmbCargoType.SelectedIndex = itemAIS.CargoType
                    Me.chkRaim.Checked = itemAIS.RAIM
                    Me.chkClassBUnit.Checked = itemAIS.ClassBUnit
                    Me.chkClassBDisplay.Checked = itemAIS.ClassBDisplay
                    Me.chkClassBDsc.Checked = itemAIS.ClassBDSC
                    Me.chkClassBBand.Checked = itemAIS.ClassBBand
                    Me.chkClassBMsg22.Checked = itemAIS.ClassBMsg22
                    Me.chkAssignedMode.Checked = itemAIS.AssignedMode
                    Me.chkDte.Checked = itemAIS.DTE
                    Me.tbCog.Text = itemAIS.COG
                    Me.tbSog.Text = itemAIS.SOG
                    Me.tbHdg.Text = itemAIS.HDG
                    Me.chkOwnShip.Checked = CBool(itemAIS.OwnShip)
                    ' CDec parses the stored text; a value outside the control's Minimum to
                    ' Maximum range throws, which ends loading through the Catch below.
                    Me.nudIntervalMsg18.Value = CDec(itemAIS.IntervalMessage18)
                    Me.nudIntervalMsg19.Value = CDec(itemAIS.IntervalMessage19)
                    Me.nudIntervalMsg24.Value = CDec(itemAIS.IntervalMessage24)
                    Me.nudIntervalMsg14.Value = CDec(itemAIS.IntervalMessage14)
                    Me.chkMsg18Xmit.Checked = itemAIS.Msg18Xmit
                    Me.chkMsg19Xmit.Checked = itemAIS.Msg19Xmit
                    Me.chkMsg24Xmit.Checked = itemAIS.Msg24Xmit
                    Me.chkMsg14Xmit.Checked = itemAIS.Msg14Xmit
                    Me.tbSafetyMessage.Text = itemAIS.Msg14SafetyMessage
                    Me.tbVendorId.Text = itemAIS.VendorId
                    Me.chkLinkGps.Checked = CBool(itemAIS.LinkGps)
                    ' The stored GPS name is added to the list before it is shown, so the combo
                    ' can display it even when its items lack it.
                    If Me.chkLinkGps.Checked Then
                        Me.cmbGps.Items.Add(itemAIS.Gps)
                        Me.cmbGps.Text = itemAIS.Gps
                        Me.cmbGps.Visible = True
                        Me.chkLinkGps.Checked = True
                    End If
                    Me.cmbPositionDevice.SelectedIndex = itemAIS.PositionDevice
                    Me.cmbPositionAccuracy.SelectedIndex = itemAIS.PositionAccuracy
                    Me.tbTag.Text = itemAIS.Tag

                    ' Only descendants of the root nodes are examined; the roots themselves are
                    ' never removed.
                    For Each tmpTreeNode As System.Windows.Forms.TreeNode In My.Forms.MainForm.tvInstruments.Nodes
                        VisitNodesRecursive(tmpTreeNode)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try

        ' These checks run after the Try, so the enabled state follows the checkboxes even when
        ' loading failed partway or no row matched.
        If Me.chkMsg18Xmit.Checked Then
            Me.nudIntervalMsg18.Enabled = True
        Else
            Me.nudIntervalMsg18.Enabled = False
        End If

        If Me.chkMsg19Xmit.Checked Then
            Me.nudIntervalMsg19.Enabled = True
        Else
            Me.nudIntervalMsg19.Enabled = False
        End If

        If Me.chkMsg24Xmit.Checked Then
            Me.nudIntervalMsg24.Enabled = True
        Else
            Me.nudIntervalMsg24.Enabled = False
        End If

        If Me.chkMsg14Xmit.Checked Then
            Me.nudIntervalMsg14.Enabled = True
            Me.tbSafetyMessage.Enabled = True
        Else
            Me.nudIntervalMsg14.Enabled = False
            Me.tbSafetyMessage.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Removes each node at any depth below anode whose text before the first space equals the
    ''' caption; for example, "Boat1 (B)" splits to "Boat1".
    ''' </summary>
    Private Sub VisitNodesRecursive(ByVal anode As TreeNode)

        Dim tmpTreeNode As System.Windows.Forms.TreeNode

        ' ToList takes a snapshot of the children, so removing one does not disturb the
        ' enumeration of its siblings.
        For Each tmpTreeNode In anode.Nodes.Cast(Of TreeNode)().ToList()
            If tmpTreeNode.Text.Split(" "c)(0) = Me.Text Then
                tmpTreeNode.Remove()
            End If
            ' A removed node is still visited, and its subtree went with it, so its descendants
            ' are checked while detached.
            VisitNodesRecursive(tmpTreeNode)
        Next

    End Sub

End Class
