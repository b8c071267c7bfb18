' Backs a docked tabbed document that edits one velocity instrument, whose settings live in a row
' of the shared velocity table keyed by the tab text. On load it takes the general settings,
' clears the validity combo boxes and lists the pending serial ports. On closing it saves
' silently, asks, or skips saving according to two general settings. It then calls Stop on the
' object from GetCurrentTabKey and applies the selected index. If the instrument has a row, it
' adds the instrument back to the instruments tree. SaveVelocityRows copies every editor control
' into that row, creating the row first when it is missing.
Partial Public Class BaseVelocity
	Inherits TD.SandDock.UserTabbedDocument

	Friend WithEvents chkDynamic As System.Windows.Forms.CheckBox
	Friend WithEvents cmbAvailableHeading As System.Windows.Forms.ComboBox
	Friend WithEvents timerVelocity As System.Windows.Forms.Timer
	Private _selectedIndex As Integer
	Private _isDirty As Boolean

	''' <summary>
	''' handles the closing query of the document
	''' </summary>
	Private Sub HandleDockClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
		Dim dR As System.Windows.Forms.DialogResult
		Dim r_tnNode() As TreeNode
		Dim tnNode As TreeNode
		' When both settings are on, only the prompt runs.
		If CBool(GetSaveAlwaysSetting(_generalSettings)) AndAlso Not CBool(GetSaveAskSetting(_generalSettings)) Then
			' Silent save path: the same stop-and-apply steps as a Yes answer run before
			' SaveVelocityRows, so the row is written with the current index already applied.
			_isDirty = True
			GetCurrentTabKey(Me).Stop()
			ApplyIndexedValue(_selectedIndex, Me.TabText)
			SaveVelocityRows()
		End If
		If CBool(GetSaveAskSetting(_generalSettings)) Then
			' Yes saves. No repeats the stop-and-apply steps but leaves the velocity table
			' untouched. Cancel sets e.Cancel and returns before the tree update, so the tab stays
			' open and nothing below runs.
			dR = System.Windows.Forms.MessageBox.Show("Save changes to " & Me.TabText & "?", System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.YesNoCancel)
			If dR = System.Windows.Forms.DialogResult.Cancel Then
				e.Cancel = True
				Exit Sub
			ElseIf dR = System.Windows.Forms.DialogResult.Yes Then
				_isDirty = True
				GetCurrentTabKey(Me).Stop()
				ApplyIndexedValue(_selectedIndex, Me.TabText)
				SaveVelocityRows()
			ElseIf dR = System.Windows.Forms.DialogResult.No Then
				_isDirty = True
				GetCurrentTabKey(Me).Stop()
				ApplyIndexedValue(_selectedIndex, Me.TabText)
			End If
		End If
		' Saved or not, a closed tab sends no more and gives up its port.
		GetCurrentTabKey(Me).Stop()
		ApplyIndexedValue(_selectedIndex, Me.TabText)
		' A tree node is added only when a row with this tab's ID already exists, so a new tab
		' closed without saving leaves no entry in the instruments tree.
		For Each drInstrument As dsInstruments.dtVelocityRow In Astronomy.AngleConverter.VelocityTable.Rows
			If GetVelocityRowId(drInstrument) = Me.TabText Then
				r_tnNode = GetInstrumentsTree(GetMainForm(GetSharedInstance())).Nodes.Find(StringTable.Strings2.GetString(20578), True)
				GetInstrumentsTree(GetMainForm(GetSharedInstance())).SelectedNode = r_tnNode(0)
				tnNode = New TreeNode
				tnNode.Name = Me.TabText
				' The node label is the tab ID and the description text joined by two table
				' strings. Sort then places the node among its siblings.
				tnNode.Text = Me.TabText & StringTable.Strings2.GetString(6756) & GetDescTextBox(Me).Text & StringTable.Strings2.GetString(6764)
				GetInstrumentsTree(GetMainForm(GetSharedInstance())).SelectedNode.Nodes.Add(tnNode)
				GetInstrumentsTree(GetMainForm(GetSharedInstance())).Sort()
				Exit For
			End If
		Next
	End Sub

	''' <summary>
	''' Runs on Load. It reads the first general-settings row only when the table has one, so the
	''' closing handler's save settings come from that row; with an empty table the field keeps its
	''' earlier value.
	''' </summary>
	Private Sub HandleSerialPortsRefresh(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
		If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
			_generalSettings = Astronomy.AngleConverter.GeneralSettingsTable.Rows(0)
		End If
		GetGroundSpeedValidComboBox(Me).Text = ""
		GetSternSpeedGroundValidComboBox(Me).Text = ""
		GetSternSpeedWaterValidComboBox(Me).Text = ""
		GetWaterSpeedValidComboBox(Me).Text = ""
		' Port names are listed in PendingPorts order, so the SelectedIndex stored by
		' SaveVelocityRows is a position in that list rather than a port name.
		For Each aPort As System.IO.Ports.SerialPort In Astronomy.AngleConverter.PendingPorts
			GetSelectedPortComboBox(Me).Items.Add(aPort.PortName)
		Next
		AssignCmbSelectedPort(Me, GetDatabaseRecord(GetSelectedPortComboBox(Me)))
		IsAnyControlFloating()
		UpdateVelocityView()
	End Sub

	''' <summary>
	''' populates the data to be saved
	''' </summary>
	Private Sub SaveVelocityRows()
		Dim bFoundRow As Boolean
		Dim drInstrument As dsInstruments.dtVelocityRow
		bFoundRow = False
		' Find-or-create keyed by TabText: if no row matches, a new row with only its ID set is
		' appended, and the second loop below then finds it and fills every column.
		For Each drInstrument In Astronomy.AngleConverter.VelocityTable.Rows
			If GetVelocityRowId(drInstrument) = Me.TabText Then
				bFoundRow = True
				Exit For
			End If
		Next
		If Not bFoundRow Then
			drInstrument = Astronomy.AngleConverter.VelocityTable.NewRow()
			SetVelocityRowId(drInstrument, Me.TabText)
			Astronomy.AngleConverter.VelocityTable.Rows.Add(drInstrument)
		End If
		Try
			For Each drInstrument In Astronomy.AngleConverter.VelocityTable.Rows
				If GetVelocityRowId(drInstrument) = Me.TabText Then
					SetVelocityRowId(drInstrument, Me.TabText)
					SetVelocityRowTag(drInstrument, GetDescTextBox(Me).Text)
					' Numeric up-down values are stored as strings through CStr, while check
					' states are stored as Booleans and combo box texts as typed.
					SetVelocityOffset(drInstrument, CStr(GetOffsetUpDown(Me).Value))
					SetGroundSpeedLong(drInstrument, CStr(GetGroundSpeedLongUpDown(Me).Value))
					SetGroundSpeedTrans(drInstrument, CStr(GetGroundSpeedTransUpDown(Me).Value))
					SetWaterSpeedLong(drInstrument, CStr(GetWaterSpeedLongUpDown(Me).Value))
					SetWaterSpeedTrans(drInstrument, CStr(GetWaterSpeedTransUpDown(Me).Value))
					SetSternSpeedGround(drInstrument, CStr(GetSternSpeedGroundUpDown(Me).Value))
					SetSternSpeedWater(drInstrument, CStr(GetSternSpeedWaterUpDown(Me).Value))
					SetTrip(drInstrument, CStr(GetTripUpDown(Me).Value))
					SetTotal(drInstrument, CStr(GetTotalUpDown(Me).Value))
					SetOptionII(drInstrument, GetOptIIControl(Me).Checked)
					SetOptionNative(drInstrument, GetOptNativeControl(Me).Checked)
					SetOptionP(drInstrument, GetOptPControl(Me).Checked)
					SetStrP(drInstrument, GetStrPControl(Me).Text)
					SetCheckVHW(drInstrument, GetVHWCheckBox(Me).Checked)
					SetCheckVLW(drInstrument, GetVLWCheckBox(Me).Checked)
					SetCheckVBW(drInstrument, GetVBWCheckBox(Me).Checked)
					SetGroundSpeedValid(drInstrument, GetGroundSpeedValidComboBox(Me).Text)
					SetWaterspeedValid(drInstrument, GetWaterSpeedValidComboBox(Me).Text)
					SetSternGroundValid(drInstrument, GetSternSpeedGroundValidComboBox(Me).Text)
					SetSternWaterValid(drInstrument, GetSternSpeedWaterValidComboBox(Me).Text)
					' SelectedIndex is -1 when no port is chosen, and that value is stored as is.
					SetSelectedPort(drInstrument, GetSelectedPortComboBox(Me).SelectedIndex)
					SetIntervalText(drInstrument, CStr(GetTbInterval(Me).Value))
					SetCheckSum(drInstrument, GetChecksumCheckBox(Me).Checked)
					Exit For
				End If
			Next
		Catch exO As Exception
		End Try
		' Runs after the copy loop whether or not that loop threw.
		ResetSharedConnection()
	End Sub
End Class
