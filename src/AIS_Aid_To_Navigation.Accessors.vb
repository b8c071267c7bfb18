Imports System.Runtime.CompilerServices

Partial Public Class AIS_Aid_To_Navigation
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this tab "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameTextBox(aid As Object) As Object
        Return DirectCast(aid, AIS_Aid_To_Navigation).tbName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTagTextBox(aid As Object) As Object
        Return DirectCast(aid, AIS_Aid_To_Navigation).tbTag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadNavigationAidState(aid As Object) As Object
        Return DirectCast(aid, AIS_Aid_To_Navigation).timerMessage21
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPortText(aid As Object, combo As Object)
        DirectCast(aid, AIS_Aid_To_Navigation).cmbSelectedPort = DirectCast(combo, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabText(dock As Object) As Object
        Return DirectCast(dock, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabText(dock As Object, value As Object)
        DirectCast(dock, TD.SandDock.DockControl).TabText = DirectCast(value, String)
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
    Friend Shared Function GetMaskedTextText(maskedBox As Object) As Object
        Return DirectCast(maskedBox, MaskedTextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextText(maskedBox As Object, value As Object)
        DirectCast(maskedBox, MaskedTextBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextMask(maskedBox As Object, value As Object)
        DirectCast(maskedBox, MaskedTextBox).Mask = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboSelectedIndex(combo As Object) As Object
        Return DirectCast(combo, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboSelectedIndex(combo As Object, value As Object)
        DirectCast(combo, ComboBox).SelectedIndex = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddComboItem(items As Object, item As Object)
        DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBoxChecked(checkBox As Object) As Object
        Return DirectCast(checkBox, CheckBox).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(upDown As Object) As Object
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, System.IO.Ports.SerialPort).PortName
    End Function

#End Region

#Region " Main window "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedInstance() As Object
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
    Friend Shared Function GetChildTreeNodes(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

#End Region

#Region " Rows and settings "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Object
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAt(rows As Object, index As Object) As Object
        Return DirectCast(rows, DataRowCollection)(DirectCast(index, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateNewRow(table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddDataRow(rows As Object, row As Object)
        DirectCast(rows, DataRowCollection).Add(DirectCast(row, DataRow))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysFlag(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskFlag(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLatitudePos(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitLatPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLongitudePos(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitLonPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitRange(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).InitRange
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
    Friend Shared Function GetTargetName(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).TargetName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetName(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).TargetName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetDimA(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).DimA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetDimA(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).DimA = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetDimB(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).DimB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetDimB(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).DimB = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetDimC(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).DimC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetDimC(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).DimC = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetDimD(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).DimD
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetDimD(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).DimD = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetShipType(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).ShipType
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetShipType(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).ShipType = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetRaim(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).RAIM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetRaim(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).RAIM = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetAssignedMode(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).AssignedMode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetAssignedMode(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).AssignedMode = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetOffPositionIndicator(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).OffPositionIndicator
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetOffPositionIndicator(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).OffPositionIndicator = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetVirtualAtonFlag(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).VirtualAtonFlag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetVirtualAtonFlag(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).VirtualAtonFlag = DirectCast(value, Boolean)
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
    Friend Shared Function GetTargetPositionDevice(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).PositionDevice
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetPositionDevice(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).PositionDevice = DirectCast(value, Integer)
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
    Friend Shared Sub SetTargetInterval1(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Interval1 = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetTag(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).Tag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetTag(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).Tag = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTargetAtoNStatus(targetRow As Object, value As Object)
        DirectCast(targetRow, dsInstruments.dtTargetRow).AtoNStatus = DirectCast(value, Integer)
    End Sub

#End Region

#Region " AngleConverter "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFormattedValue(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToDecimalValue(text As Object) As Object
        Return Astronomy.AngleConverter.ParseLatitude(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToDecimalPosition(text As Object) As Object
        Return Astronomy.AngleConverter.ParseLongitude(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatDecimalValue(minutes As Object) As Object
        Return Astronomy.AngleConverter.FormatLatitude(DirectCast(minutes, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatDecimalDegrees(minutes As Object) As Object
        Return Astronomy.AngleConverter.FormatLongitude(DirectCast(minutes, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuildPositionInfo(latitude As Object, longitude As Object, range As Object) As Object
        Return Astronomy.AngleConverter.ComputeAngularDifference(DirectCast(latitude, Decimal), DirectCast(longitude, Decimal), DirectCast(range, Decimal))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ForwardToHost(portIndex As Object, owner As Object)
        Astronomy.AngleConverter.ExportRecord(DirectCast(portIndex, Integer), owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetHostState()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

#End Region

#Region " Text "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentTime() As Object
        Return Now
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatValue(value As Object, style As Object) As Object
        Return Format(value, DirectCast(style, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstring(text As Object, start As Object, length As Object) As Object
        Return Mid(DirectCast(text, String), DirectCast(start, Integer), DirectCast(length, Integer))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitText(text As Object, separators As Object) As Object
        Return DirectCast(text, String).Split(DirectCast(separators, Char()))
    End Function

#End Region

End Class
