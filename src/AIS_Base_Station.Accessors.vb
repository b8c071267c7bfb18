Imports System.Runtime.CompilerServices

Partial Public Class AIS_Base_Station
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this tab "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortComboBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortCombo(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSupportValue(station As Object, combo As Object)
        DirectCast(station, AIS_Base_Station).cmbSelectedPort = DirectCast(combo, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetReportBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).lblPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMinMaskedBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatitudeBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaxMaskedBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLongitudeBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameTextBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDateTextBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbMMSI
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMmsiBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbMMSI
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFirstComboBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbPositionDevice
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDevicePositionCombo(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbPositionDevice
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondComboBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbPositionAccuracy
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionAccuracyCombo(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).cmbPositionAccuracy
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericControl(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIntervalNumeric(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEtaPicker(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).dtpUTC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRaimCheckBox(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).chkRAIM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeOnStation(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).ToolTip1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadStationData(station As Object) As Object
        Return DirectCast(station, AIS_Base_Station).timerMessage4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(dock As Object) As Object
        Return DirectCast(dock, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDockTabText(dock As Object, value As Object)
        DirectCast(dock, TD.SandDock.DockControl).TabText = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetClosingCancel(e As Object, value As Object)
        DirectCast(e, TD.SandDock.DockControlClosingEventArgs).Cancel = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddComboItem(items As Object, item As Object)
        DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBoxText(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboSelectedIndex(combo As Object) As Object
        Return DirectCast(combo, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboSelectedIndex(combo As Object, value As Object)
        DirectCast(combo, ComboBox).SelectedIndex = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskPattern(maskedBox As Object, value As Object)
        DirectCast(maskedBox, MaskedTextBox).Mask = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaskedText(maskedBox As Object) As Object
        Return DirectCast(maskedBox, MaskedTextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedText(maskedBox As Object, value As Object)
        DirectCast(maskedBox, MaskedTextBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectionStart(textBox As Object, value As Object)
        DirectCast(textBox, TextBoxBase).SelectionStart = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(textBox As Object) As Object
        Return DirectCast(textBox, TextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(textBox As Object, value As Object)
        DirectCast(textBox, TextBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlText(control As Object, value As Object)
        DirectCast(control, Control).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub FocusControl(control As Object)
        DirectCast(control, Control).Focus()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(upDown As Object) As Object
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericValue(upDown As Object, value As Object)
        DirectCast(upDown, NumericUpDown).Value = DirectCast(value, Decimal)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPickerDateTime(picker As Object) As Object
        Return DirectCast(picker, DateTimePicker).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPickerDateTime(picker As Object, value As Object)
        DirectCast(picker, DateTimePicker).Value = DirectCast(value, Date)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckedState(checkBox As Object) As Object
        Return DirectCast(checkBox, CheckBox).CheckState
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckedState(checkBox As Object, value As Object)
        DirectCast(checkBox, CheckBox).CheckState = CType(value, CheckState)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTipTitle(toolTip As Object, value As Object)
        DirectCast(toolTip, ToolTip).ToolTipTitle = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ShowToolTip(toolTip As Object, text As Object, control As Object, duration As Object)
        DirectCast(toolTip, ToolTip).Show(DirectCast(text, String), DirectCast(control, Control), DirectCast(duration, Integer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetKeyCode(e As Object) As Object
        Return DirectCast(e, KeyEventArgs).KeyCode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSuppressKeyPress(e As Object, value As Object)
        DirectCast(e, KeyEventArgs).SuppressKeyPress = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, System.IO.Ports.SerialPort).PortName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessageBox(text As Object, caption As Object, buttons As Object) As Object
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String), DirectCast(buttons, MessageBoxButtons))
    End Function

#End Region

#Region " Main window "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAppInstance() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodes(tree As Object) As Object
        Return DirectCast(tree, TreeView).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FindTreeNodes(nodes As Object, key As Object, searchAllChildren As Object) As Object
        Return DirectCast(nodes, TreeNodeCollection).Find(DirectCast(key, String), DirectCast(searchAllChildren, Boolean))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedTreeNode(tree As Object) As Object
        Return DirectCast(tree, TreeView).SelectedNode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedTreeNode(tree As Object, node As Object)
        DirectCast(tree, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SortTreeView(tree As Object)
        DirectCast(tree, TreeView).Sort()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChildTreeNodes(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddTreeNode(nodes As Object, node As Object)
        DirectCast(nodes, TreeNodeCollection).Add(DirectCast(node, TreeNode))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeName(node As Object, value As Object)
        DirectCast(node, TreeNode).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeText(node As Object, value As Object)
        DirectCast(node, TreeNode).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeToolTip(node As Object, value As Object)
        DirectCast(node, TreeNode).ToolTipText = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveTreeNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

#End Region

#Region " Rows and settings "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Object
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowByIndex(rows As Object, index As Object) As Object
        Return DirectCast(rows, DataRowCollection)(DirectCast(index, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateTableRow(table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddTableRow(rows As Object, row As Object)
        DirectCast(rows, DataRowCollection).Add(DirectCast(row, DataRow))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLatitude(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitLatPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLongitude(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitLonPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitRange(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitRange
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIpAddress(udpRow As Object) As Object
        Return DirectCast(udpRow, dsSettings.dtUDPsettingsRow).UdpIpAddress
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLocalPort(udpRow As Object) As Object
        Return DirectCast(udpRow, dsSettings.dtUDPsettingsRow).UdpLocalPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRemotePort(udpRow As Object) As Object
        Return DirectCast(udpRow, dsSettings.dtUDPsettingsRow).UdpRemotePort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetId(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetId(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).ID = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetType(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).TargetType = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetName(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).TargetName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetName(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).TargetName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetMmsi(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).MMSI
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetMmsi(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).MMSI = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetLatitude(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).Latitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetLatitude(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Latitude = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetLongitude(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).Longitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetLongitude(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Longitude = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetDevicePosition(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).DevicePosition
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetDevicePosition(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).DevicePosition = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetPositionAccuracy(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).PositionAccuracy
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetPositionAccuracy(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).PositionAccuracy = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetEta(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).Eta
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetEta(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Eta = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetRaimCheck(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).RaimCheck
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetRaimCheck(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).RaimCheck = CInt(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetSelectedPort(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).SelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetSelectedPort(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).SelectedPort = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetInterval(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).Interval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetInterval(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Interval = DirectCast(value, String)
    End Sub

#End Region

#Region " AngleConverter "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ResolveSupportValue(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDecimalField(text As Object) As Object
        Return Astronomy.AngleConverter.ParseLatitude(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseCoordinate(text As Object) As Object
        Return Astronomy.AngleConverter.ParseLongitude(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertDecimalToObject(minutes As Object) As Object
        Return Astronomy.AngleConverter.FormatLatitude(DirectCast(minutes, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatDecimalValue(minutes As Object) As Object
        Return Astronomy.AngleConverter.FormatLongitude(DirectCast(minutes, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateGeoPoint(latitude As Object, longitude As Object, range As Object) As Object
        Return Astronomy.AngleConverter.ComputeAngularDifference(DirectCast(latitude, Decimal), DirectCast(longitude, Decimal), DirectCast(range, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ApplyIndexedValue(portIndex As Object, owner As Object)
        Astronomy.AngleConverter.ExportRecord(DirectCast(portIndex, Integer), owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RunSupportTask()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetArrayListItem(list As Object, index As Object) As Object
        Return DirectCast(list, ArrayList)(DirectCast(index, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function LateGetMember(instance As Object, type As Object, memberName As Object, arguments As Object, argumentNames As Object, typeArguments As Object, copyBack As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(instance, DirectCast(type, Type), DirectCast(memberName, String), DirectCast(arguments, Object()), DirectCast(argumentNames, String()), DirectCast(typeArguments, Type()), DirectCast(copyBack, Boolean()))
    End Function

#End Region

#Region " Text and numbers "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseBoolean(value As Object) As Object
        Return CBool(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseInteger(value As Object) As Object
        Return CInt(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDecimal(value As Object) As Object
        Return CDec(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDouble(value As Object) As Object
        Return CDbl(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDateTime(value As Object) As Object
        Return CDate(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToInt(value As Object) As Object
        Return CInt(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IntToText(value As Object) As Object
        Return CStr(DirectCast(value, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DecimalToText(value As Object) As Object
        Return CStr(DirectCast(value, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DateToText(value As Object) As Object
        Return CStr(DirectCast(value, Date))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareDecimals(first As Object, second As Object) As Object
        Return Decimal.Compare(DirectCast(first, Decimal), DirectCast(second, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareStrings(first As Object, second As Object, textCompare As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(first, String), DirectCast(second, String), DirectCast(textCompare, Boolean))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function JoinThreeStrings(first As Object, second As Object, third As Object) As Object
        Return String.Concat(DirectCast(first, String), DirectCast(second, String), DirectCast(third, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function JoinFourStrings(first As Object, second As Object, third As Object, fourth As Object) As Object
        Return String.Concat(DirectCast(first, String), DirectCast(second, String), DirectCast(third, String), DirectCast(fourth, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FindSubstringPosition(text As Object, value As Object, compare As Object) As Object
        Return InStr(DirectCast(text, String), DirectCast(value, String), DirectCast(compare, CompareMethod))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function StringStartsWith(text As Object, value As Object) As Object
        Return DirectCast(text, String).StartsWith(DirectCast(value, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStringLength(text As Object) As Object
        Return Len(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SubstringFrom(text As Object, start As Object) As Object
        Return Mid(DirectCast(text, String), DirectCast(start, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstring(text As Object, start As Object, length As Object) As Object
        Return Mid(DirectCast(text, String), DirectCast(start, Integer), DirectCast(length, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReplaceText(text As Object, find As Object, replacement As Object, start As Object, count As Object, compare As Object) As Object
        Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), DirectCast(start, Integer), DirectCast(count, Integer), DirectCast(compare, CompareMethod))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitText(text As Object, separators As Object) As Object
        Return DirectCast(text, String).Split(DirectCast(separators, Char()))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AppendToBuilder(builder As Object, value As Object)
        DirectCast(builder, System.Text.StringBuilder).Append(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuilderToString(builder As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).ToString()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentTime() As Object
        Return Now
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatValue(value As Object, style As Object) As Object
        Return Format(value, DirectCast(style, String))
    End Function

#End Region

End Class
