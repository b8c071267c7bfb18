#Region " Imports "

Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.Text
Imports TD.SandDock

#End Region

Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this tab "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).udHeading
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingMagneticControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).udHeadingMagnetic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdROT(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).udROT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagDevControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).udMagDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVarControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).udMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbDesc(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStrPControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptPControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNativeControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptIIControl(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optII
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptEastDev(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optEastDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptWestDev(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optWestDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptEastVar(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optEastVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptWestVar(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).optWestVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChecksumCheckBox(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkHDG(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkHDG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkHDM(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkHDM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkHDT(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkHDT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkROT(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkROT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkTHS(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkTHS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkRSA(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).RsaCheckBox
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkCopyFromSU(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkCopyFromSU
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkDynamic(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkDynamic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkDynamicMagnetic(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).chkDynamicMagnetic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbTHSmode(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).cmbTHSmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbRSArudder(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).cmbRSArudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbAvailableGPS(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).cmbAvailableGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbAvailableGPSMagnetic(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).cmbAvailableGPSMagnetic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbSelectedPort(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLblPortParameters(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).lblPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadHeadingState(heading As Object) As Object
        Return DirectCast(heading, BaseHeading).timerHeading
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbSelectedPort(heading As Object, value As Object)
        DirectCast(heading, BaseHeading).cmbSelectedPort = DirectCast(value, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlColor() As Color
        Return SystemColors.Control
    End Function

#End Region

#Region " Control values "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericValue(upDown As Object, value As Decimal)
        DirectCast(upDown, NumericUpDown).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsCheckBoxChecked(checkBox As Object) As Boolean
        Return DirectCast(checkBox, CheckBox).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckBoxChecked(checkBox As Object, value As Boolean)
        DirectCast(checkBox, CheckBox).Checked = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsRadioChecked(radioButton As Object) As Boolean
        Return DirectCast(radioButton, RadioButton).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRadioButtonChecked(radioButton As Object, value As Boolean)
        DirectCast(radioButton, RadioButton).Checked = value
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
    Friend Shared Sub SetLabelText(label As Object, value As Object)
        DirectCast(label, Label).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlText(control As Object) As Object
        Return DirectCast(control, Control).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlCollection(control As Object) As Object
        Return DirectCast(control, Control).Controls
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlByName(controls As Object, name As Object) As Object
        Return DirectCast(controls, Control.ControlCollection)(DirectCast(name, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboText(comboBox As Object) As Object
        Return DirectCast(comboBox, ComboBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboBoxText(comboBox As Object, value As Object)
        DirectCast(comboBox, ComboBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBoxItems(comboBox As Object) As Object
        Return DirectCast(comboBox, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddComboItem(items As Object, item As Object) As Integer
        Return DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ClearComboItems(items As Object)
        DirectCast(items, ComboBox.ObjectCollection).Clear()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItemAt(items As Object, index As Integer) As Object
        Return DirectCast(items, ComboBox.ObjectCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetItemCount(items As Object) As Integer
        Return DirectCast(items, ComboBox.ObjectCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedComboIndex(comboBox As Object) As Integer
        Return DirectCast(comboBox, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedIndex(comboBox As Object, index As Integer)
        DirectCast(comboBox, ComboBox).SelectedIndex = index
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, SerialPort).PortName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetListItem(list As Object, index As Integer) As Object
        Return DirectCast(list, ArrayList)(index)
    End Function

#End Region

#Region " Main window, tabs and tree "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSessionCurrent() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainFormState(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SandDockManager1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlList(manager As Object) As Object
        Return DirectCast(manager, SandDockManager).GetDockControls()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).nudCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderControl(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).udRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(dock As Object) As Object
        Return DirectCast(dock, DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockSituation(dock As Object) As DockSituation
        Return DirectCast(dock, DockControl).DockSituation
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCancelClose(e As Object, value As Boolean)
        DirectCast(e, DockControlClosingEventArgs).Cancel = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessageBox(text As Object, caption As Object, buttons As MessageBoxButtons) As DialogResult
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String), buttons)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodes(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FindTreeNodes(nodes As Object, key As Object, searchAllChildren As Boolean) As Object
        Return DirectCast(nodes, TreeNodeCollection).Find(DirectCast(key, String), searchAllChildren)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedTreeNode(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).SelectedNode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedTreeNode(treeView As Object, node As Object)
        DirectCast(treeView, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChildTreeNodes(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddTreeNode(nodes As Object, node As Object) As Integer
        Return DirectCast(nodes, TreeNodeCollection).Add(DirectCast(node, TreeNode))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SortTreeNodes(treeView As Object)
        DirectCast(treeView, TreeView).Sort()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeName(node As Object, value As Object)
        DirectCast(node, TreeNode).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeText(node As Object, value As Object)
        DirectCast(node, TreeNode).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

#End Region

#Region " Send path and instruments store (Astronomy.AngleConverter) "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSupportValue(owner As Object, description As Object, portIndex As Integer, sentence As Object, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(DirectCast(owner, String), DirectCast(description, String), portIndex, DirectCast(sentence, String), checksum)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub DispatchCommand(portIndex As Integer, owner As Object)
        Astronomy.AngleConverter.ExportRecord(portIndex, owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RunHelperAction()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ResolveHelperValue(comboBox As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(comboBox)
    End Function

#End Region

#Region " Tables and rows "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Integer
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAt(rows As Object, index As Integer) As Object
        Return DirectCast(rows, DataRowCollection)(index)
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
    Friend Shared Function GetSaveAlwaysOption(settings As Object) As Object
        Return DirectCast(settings, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskOption(settings As Object) As Object
        Return DirectCast(settings, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVarText(settings As Object) As Object
        Return DirectCast(settings, dsSettings.dtGeneralSettingsRow).tbMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVarEastOption(settings As Object) As Object
        Return DirectCast(settings, dsSettings.dtGeneralSettingsRow).rbMagVarEast
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIpAddress(row As Object) As Object
        Return DirectCast(row, dsSettings.dtUDPsettingsRow).IP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLocalPort(row As Object) As Object
        Return DirectCast(row, dsSettings.dtUDPsettingsRow).LocalPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRemotePort(row As Object) As Object
        Return DirectCast(row, dsSettings.dtUDPsettingsRow).RemotePort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingId(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingTag(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).tbTag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingLabel(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).udHeading
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingMagLabel(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).udHeadingMagnetic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInterval(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagDevLabel(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).udMagDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVarLabel(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).udMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPString(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRotLabel(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).udROT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRsaChecked(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkRSA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRsaRudder(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).cmbRSArudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetThsChecked(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkTHS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetThsMode(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtHeadingRow).cmbTHSmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedPort(row As Object) As Integer
        Return DirectCast(row, dsInstruments.dtHeadingRow).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsCheckSumChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkCheckSum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsCopyFromSuChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkCopyFromSU
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsDynamicChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkDynamic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsEastDevSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optEastDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsEastVarSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optEastVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsHdgChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkHDG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsHdmChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkHDM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsHdtChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkHDT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsIISelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optII
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsNativeSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsPSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsRotChecked(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).chkROT
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsWestDevSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optWestDev
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsWestVarSelected(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtHeadingRow).optWestVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeadingId(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).ID = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeadingTag(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).tbTag = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeadingLabel(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).udHeading = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeadingMagLabel(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).udHeadingMagnetic = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIntervalText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).tbInterval = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMagDevLabel(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).udMagDev = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMagVarLabel(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).udMagVar = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStrPText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).strP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRotLabel(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).udROT = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRsaCheckText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).chkRSA = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRsaRudderText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).cmbRSArudder = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetThsCheckText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).chkTHS = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetThsModeText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtHeadingRow).cmbTHSmode = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPortIndex(row As Object, value As Integer)
        DirectCast(row, dsInstruments.dtHeadingRow).cmbSelectedPort = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckSumCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkCheckSum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCopyFromSuCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkCopyFromSU = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDynamicCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkDynamic = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEastDevOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optEastDev = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEastVarOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optEastVar = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHdgCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkHDG = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHdmCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkHDM = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHdtCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkHDT = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIIOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optII = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNativeOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optNative = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optP = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRotCheck(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).chkROT = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWestDevOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optWestDev = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWestVarOption(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtHeadingRow).optWestVar = value
    End Sub

#End Region

#Region " Text and numbers "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AppendText(builder As Object, text As Object) As Object
        Return DirectCast(builder, StringBuilder).Append(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuilderToText(builder As Object) As Object
        Return DirectCast(builder, StringBuilder).ToString()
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
    Friend Shared Function CompareTextValues(first As Object, second As Object, textCompare As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(first, String), DirectCast(second, String), textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function StartsWithText(text As Object, prefix As Object) As Boolean
        Return DirectCast(text, String).StartsWith(DirectCast(prefix, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ExtractSubstring(text As Object, start As Integer, length As Integer) As Object
        Return Mid(DirectCast(text, String), start, length)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMidText(text As Object, start As Integer) As Object
        Return Mid(DirectCast(text, String), start)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextLength(text As Object) As Integer
        Return Len(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitText(text As Object, separators As Char()) As String()
        Return DirectCast(text, String).Split(separators)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReplaceText(text As Object, find As Object, replacement As Object, start As Integer, count As Integer, compare As CompareMethod) As Object
        Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatText(value As Object, style As Object) As Object
        Return Format(value, DirectCast(style, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToText(value As Object) As Object
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDecimal(value As Object) As Decimal
        Return CDec(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDouble(text As Object) As Double
        Return Double.Parse(DirectCast(text, String), Globalization.CultureInfo.InvariantCulture)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToDouble(value As Object) As Double
        Return CDbl(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DecimalToDouble(value As Decimal) As Double
        Return CDbl(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SelectByCondition(condition As Boolean, whenTrue As Object, whenFalse As Object) As Object
        Return If(condition, whenTrue, whenFalse)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareDecimal(first As Decimal, second As Decimal) As Integer
        Return Decimal.Compare(first, second)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddDecimal(first As Decimal, second As Decimal) As Decimal
        Return first + second
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function MultiplyDecimal(first As Decimal, second As Decimal) As Decimal
        Return first * second
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DivideDecimal(first As Decimal, second As Decimal) As Decimal
        Return first / second
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function RoundDecimal(value As Decimal, decimals As Integer) As Decimal
        Return Math.Round(value, decimals)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function RoundDouble(value As Double, digits As Integer) As Double
        Return Math.Round(value, digits)
    End Function

#End Region

End Class
