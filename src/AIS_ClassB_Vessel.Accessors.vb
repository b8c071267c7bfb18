<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
        PositionUpdateTimer = New System.Windows.Forms.Timer(components)
        timerMessage18 = New System.Windows.Forms.Timer(components)
        timerMessage19 = New System.Windows.Forms.Timer(components)
        timerMessage24 = New System.Windows.Forms.Timer(components)
        timerMessage14 = New System.Windows.Forms.Timer(components)
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>The general settings row (save policy, start position), read when the tab loads.</summary>
    Private _generalSettingsRow As dsSettings.dtGeneralSettingsRow

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#Region " Controls of this tab "

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeVesselLookup(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).PositionUpdateTimer
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetVesselTimer(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).timerMessage18
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeVesselAccessor(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).timerMessage19
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeVesselQuery(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).timerMessage24
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeVesselLoad(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).timerMessage14
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbSelectedPort(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbSelectedPort
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPortName(vessel As Object, combo As Object)
        DirectCast(vessel, AIS_ClassB_Vessel).cmbSelectedPort = DirectCast(combo, ComboBox)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMinimumMaskedTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).DegreesInputBox2
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaximumMaskedTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).DegreesInputBox1
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetFirstMaskedBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).DegreesInputBox2
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondMaskedBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).DegreesInputBox1
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimeTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbMMSI
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbName
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTitleTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbCallSign
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetAliasTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbTag
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimensionATextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbDimA
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimensionBTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbDimB
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimensionCTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbDimC
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDimensionDTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbDimD
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetFieldTextBox1(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbSOG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetFieldTextBox2(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbHDG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetFieldTextBox3(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbCOG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetFirstTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbCOG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbHDG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetThirdTextBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).tbSOG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionComboBox1(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbTypeOfShip
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionComboBox2(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbTypeOfCargo
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionComboBox3(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbPositionDevice
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionComboBox4(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbPositionAccuracy
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetBtnStop(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).btnStop
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetLinkGpsCheckBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).chkLinkGPS
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetGpsComboBox(vessel As Object) As Object
        Return DirectCast(vessel, AIS_ClassB_Vessel).cmbGPS
    End Function

#End Region

#Region " Controls, rows and values "

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, Timer).Stop()
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(textBox As Object) As Object
        Return DirectCast(textBox, TextBox).Text
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(textBox As Object, value As Object)
        DirectCast(textBox, TextBox).Text = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextMask(box As Object, mask As Object)
        DirectCast(box, MaskedTextBox).Mask = DirectCast(mask, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextText(box As Object, value As Object)
        DirectCast(box, MaskedTextBox).Text = CStr(value)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Items
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub AddComboItem(items As Object, item As Object)
        DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBoxText(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Text
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboBoxSelectedIndex(combo As Object, index As Integer)
        DirectCast(combo, ComboBox).SelectedIndex = index
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBoxChecked(checkBox As Object) As Boolean
        Return DirectCast(checkBox, CheckBox).Checked
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckBoxValue(checkBox As Object, value As Boolean)
        DirectCast(checkBox, CheckBox).Checked = value
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(control As Object, value As Boolean)
        DirectCast(control, Control).Enabled = value
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetValue(control As Object) As Object
        Return DirectCast(control, Control).Controls
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMemberValue(controls As Object, name As Object) As Object
        Return DirectCast(controls, Control.ControlCollection)(DirectCast(name, String))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ToText(control As Object) As Object
        Return DirectCast(control, Control).Text
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, IO.Ports.SerialPort).PortName
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataRows(table As Object) As DataRowCollection
        Return DirectCast(table, DataTable).Rows
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Integer
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAt(rows As Object, index As Integer) As Object
        Return DirectCast(rows, DataRowCollection)(index)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetId(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtTargetRow).ID
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetRbSaveAlways(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetRbSaveAsk(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLatPos(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).InitLatPos
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLonPos(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).InitLonPos
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitRange(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).InitRange
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ParseBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDouble(value As Object) As Double
        Return CDbl(value)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function IntToString(value As Integer) As String
        Return CStr(value)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function DecimalToObject(value As Decimal) As Object
        Return value
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function WrapDecimal(value As Decimal) As Object
        Return value
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function CompareDecimals(left As Decimal, right As Decimal) As Integer
        Return Decimal.Compare(left, right)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function CompareStrings(left As Object, right As Object, textCompare As Boolean) As Integer
        Return CompilerServices.Operators.CompareString(DirectCast(left, String), DirectCast(right, String), textCompare)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatThreeStrings(first As Object, second As Object, third As Object) As String
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatFourStrings(first As Object, second As Object, third As Object, fourth As Object) As String
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String) & DirectCast(fourth, String)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetStringLength(value As Object) As Integer
        Return Len(DirectCast(value, String))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstring(value As Object, start As Integer, length As Integer) As String
        Return Mid(DirectCast(value, String), start, length)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function FindSubstringIndex(value As Object, part As Object, compare As CompareMethod) As Integer
        Return InStr(DirectCast(value, String), DirectCast(part, String), compare)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentTime() As Date
        Return Now
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function FormatValue(value As Object, style As Object) As String
        Return Format(value, DirectCast(style, String))
    End Function

#End Region

#Region " Main window, tabs, tree and the module AngleConverter "

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedState() As Object
        Return My.Forms
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockManager(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SandDockManager1
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControls(manager As Object) As Object
        Return DirectCast(manager, TD.SandDock.SandDockManager).GetDockControls()
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockSituation(dock As Object) As TD.SandDock.DockSituation
        Return DirectCast(dock, TD.SandDock.DockControl).DockSituation
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(dock As Object) As Object
        Return DirectCast(dock, TD.SandDock.DockControl).TabText
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetClosingCancel(e As Object, value As Boolean)
        DirectCast(e, TD.SandDock.DockControlClosingEventArgs).Cancel = value
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessageBox(text As Object, caption As Object, buttons As MessageBoxButtons) As DialogResult
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String), buttons)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodes(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).Nodes
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function FindTreeNodes(nodes As Object, key As Object, searchAllChildren As Boolean) As Object
        Return DirectCast(nodes, TreeNodeCollection).Find(DirectCast(key, String), searchAllChildren)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedNode(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).SelectedNode
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedNode(treeView As Object, node As Object)
        DirectCast(treeView, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodeChildren(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub AddTreeNode(nodes As Object, node As Object)
        DirectCast(nodes, TreeNodeCollection).Add(DirectCast(node, TreeNode))
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeName(node As Object, value As Object)
        DirectCast(node, TreeNode).Name = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeText(node As Object, value As Object)
        DirectCast(node, TreeNode).Text = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeToolTip(node As Object, value As Object)
        DirectCast(node, TreeNode).ToolTipText = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SortTreeNodes(treeView As Object)
        DirectCast(treeView, TreeView).Sort()
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub StoreIndexedValue(portIndex As Integer, owner As Object)
        Astronomy.AngleConverter.ExportRecord(portIndex, owner)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub InvokeCleanup()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ReadSettingValue(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ReadDecimalValue(text As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLatitude(DirectCast(text, String))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ReadDecimalValueAlt(text As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLongitude(DirectCast(text, String))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ComputeSpanDecimal(latitude As Decimal, longitude As Decimal, range As Decimal) As Astronomy.AngleConverter.ConversionResult
        Return Astronomy.AngleConverter.ComputeAngularDifference(latitude, longitude, range)
    End Function

#End Region

End Class
