Imports System.IO.Ports
Imports System.Runtime.CompilerServices

Partial Public Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    Private m_generalsettings_row As dsSettings.dtGeneralSettingsRow

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkChecksum(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkXdr(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkXDR
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptIi(o As Object) As Object
        Return DirectCast(o, BaseTransducer).optII
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNative(o As Object) As Object
        Return DirectCast(o, BaseTransducer).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptP(o As Object) As Object
        Return DirectCast(o, BaseTransducer).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStrP(o As Object) As Object
        Return DirectCast(o, BaseTransducer).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbDesc(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbSelectedPort(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS1Active(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkS1Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS1TypeCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS1Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdS1Value(o As Object) As Object
        Return DirectCast(o, BaseTransducer).udS1Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS1UnitCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS1Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS1IdBox(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbS1ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS2Active(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkS2Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS2TypeCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS2Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdS2Value(o As Object) As Object
        Return DirectCast(o, BaseTransducer).udS2Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS2UnitCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS2Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS2IdBox(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbS2ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS3Active(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkS3Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS3TypeCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS3Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdS3Value(o As Object) As Object
        Return DirectCast(o, BaseTransducer).udS3Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetS3UnitCombo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS3Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbS3Id(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbS3ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkS4Active(o As Object) As Object
        Return DirectCast(o, BaseTransducer).chkS4Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbS4Type(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS4Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdS4Value(o As Object) As Object
        Return DirectCast(o, BaseTransducer).udS4Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbS4Unit(o As Object) As Object
        Return DirectCast(o, BaseTransducer).cmbS4Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbS4Id(o As Object) As Object
        Return DirectCast(o, BaseTransducer).tbS4ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTransducerInfo(o As Object) As Object
        Return DirectCast(o, BaseTransducer).timerTransducer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AssignCmbSelectedPort(o As Object, value As Object)
        DirectCast(o, BaseTransducer).cmbSelectedPort = DirectCast(value, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckSumEnabled(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkCheckSum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIntervalText(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionII(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtTransducerRow).optII
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionNative(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtTransducerRow).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionP(row As Object) As Boolean
        Return DirectCast(row, dsInstruments.dtTransducerRow).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowTag(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbTag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedPort(row As Object) As Integer
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor1Enabled(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkS1Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor1Id(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbS1Id
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor1Type(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS1Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor1Unit(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS1Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor1Value(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).udS1Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor2Enabled(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkS2Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor2Id(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbS2Id
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor2Type(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS2Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor2Unit(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS2Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor2Value(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).udS2Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor3Enabled(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkS3Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor3Id(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbS3Id
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor3Type(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS3Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor3Unit(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS3Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor3Value(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).udS3Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor4Enabled(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkS4Active
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor4Id(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).tbS4Id
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor4Type(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS4Type
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor4Unit(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).cmbS4Unit
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSensor4Value(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).udS4Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStringP(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTransducerId(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetXdrText(row As Object) As String
        Return DirectCast(row, dsInstruments.dtTransducerRow).chkXdr
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckSumEnabled(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtTransducerRow).chkCheckSum = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIntervalText(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbInterval = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionII(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtTransducerRow).optII = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionNative(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtTransducerRow).optNative = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionP(row As Object, value As Boolean)
        DirectCast(row, dsInstruments.dtTransducerRow).optP = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetS1ActiveText(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).chkS1Active = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPort(row As Object, value As Integer)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbSelectedPort = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor1Id(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbS1Id = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor1Unit(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS1Unit = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor2Enabled(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).chkS2Active = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor2Id(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbS2Id = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor2Type(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS2Type = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor2Unit(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS2Unit = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor2Value(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).udS2Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor3Enabled(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).chkS3Active = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor3Id(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbS3Id = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor3Type(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS3Type = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor3Unit(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS3Unit = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor3Value(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).udS3Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor4Enabled(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).chkS4Active = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor4Id(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbS4Id = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor4Type(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS4Type = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor4Unit(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS4Unit = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSensor4Value(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).udS4Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStringP(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).strP = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTransducerName(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).ID = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTransducerS1Type(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).cmbS1Type = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTransducerTag(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).tbTag = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTransducerUdS1Value(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).udS1Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetXdrText(row As Object, value As String)
        DirectCast(row, dsInstruments.dtTransducerRow).chkXdr = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysFlag(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveNeverFlag(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).SaveNever
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskFlag(row As Object) As Object
        Return DirectCast(row, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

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
    Friend Shared Function CreateTableRow(table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddTableRow(rows As Object, row As Object)
        DirectCast(rows, DataRowCollection).Add(DirectCast(row, DataRow))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetHelperState()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub DispatchSettingValue(portIndex As Integer, owner As Object)
        Astronomy.AngleConverter.ExportRecord(portIndex, owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ApplyHelperOperation(owner As Object, description As Object, portIndex As Integer, sentence As Object, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(DirectCast(owner, String), DirectCast(description, String), portIndex, DirectCast(sentence, String), checksum)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function LookupSettingValue(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(o As Object) As Object
        Return DirectCast(o, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessage(text As Object, caption As Object, buttons As MessageBoxButtons) As DialogResult
        Return MessageBox.Show(DirectCast(text, String), DirectCast(caption, String), buttons)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetClosingCancel(e As Object, value As Boolean)
        DirectCast(e, TD.SandDock.DockControlClosingEventArgs).Cancel = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAppState() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).MainForm
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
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
    Friend Shared Sub SetSelectedTreeNode(treeView As Object, node As Object)
        DirectCast(treeView, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedTreeNode(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).SelectedNode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodeChildren(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeName(node As Object, value As Object)
        DirectCast(node, TreeNode).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeText(node As Object, value As Object)
        DirectCast(node, TreeNode).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddTreeNode(nodes As Object, node As Object) As Integer
        Return DirectCast(nodes, TreeNodeCollection).Add(DirectCast(node, TreeNode))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveTreeNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SortTree(treeView As Object)
        DirectCast(treeView, TreeView).Sort()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitText(text As Object, separators As Char()) As String()
        Return DirectCast(text, String).Split(separators)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(textBox As Object) As Object
        Return DirectCast(textBox, TextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(textBox As Object, value As Object)
        DirectCast(textBox, TextBox).Text = DirectCast(value, String)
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
    Friend Shared Function GetComboBoxText(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboText(combo As Object, value As Object)
        DirectCast(combo, ComboBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(combo As Object) As Object
        Return DirectCast(combo, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddComboItem(items As Object, item As Object) As Integer
        Return DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortComboIndex(combo As Object) As Integer
        Return DirectCast(combo, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboSelectedIndex(combo As Object, index As Integer)
        DirectCast(combo, ComboBox).SelectedIndex = index
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, SerialPort).PortName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetValue(upDown As Object, value As Decimal)
        DirectCast(upDown, NumericUpDown).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(control As Object, value As Boolean)
        DirectCast(control, Control).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AppendText(builder As Object, text As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).Append(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuildText(builder As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).ToString()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextSubstring(text As Object, start As Integer, length As Integer) As Object
        Return Mid(DirectCast(text, String), start, length)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareTextValues(left As Object, right As Object, textCompare As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(left, String), DirectCast(right, String), textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatText(value As Object, style As Object) As Object
        Return Format(value, DirectCast(style, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReplaceText(text As Object, find As Object, replacement As Object, start As Integer, count As Integer, compare As CompareMethod) As Object
        Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
    End Function

End Class
