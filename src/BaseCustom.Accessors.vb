Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.Text

Partial Public Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this tab "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbDesc(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkBurstMode(o As Object) As Object
        Return DirectCast(o, BaseCustom).chkBurstMode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkChecksum(o As Object) As Object
        Return DirectCast(o, BaseCustom).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbSelectedPort(o As Object) As Object
        Return DirectCast(o, BaseCustom).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbAlt(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbAlt
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbCourse(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbVelocity(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbRudder(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbLat(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbLat
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbLon(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbLon
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkControlCenter(o As Object) As Object
        Return DirectCast(o, BaseCustom).chkControlCenter
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGps(o As Object) As Object
        Return DirectCast(o, BaseCustom).chkGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbAvailableGps(o As Object) As Object
        Return DirectCast(o, BaseCustom).cmbAvailableGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbCustomSentences(o As Object) As Object
        Return DirectCast(o, BaseCustom).tbCustomSentences
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLblPortParameters(o As Object) As Object
        Return DirectCast(o, BaseCustom).lblPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbSelectedPort(o As Object, value As Object)
        DirectCast(o, BaseCustom).cmbSelectedPort = DirectCast(value, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(o As Object) As String
        Return DirectCast(o, BaseCustom).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(o As Object) As Object
        Return DirectCast(o, TextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(o As Object, value As Object)
        DirectCast(o, TextBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SelectTextRange(o As Object, start As Integer, length As Integer)
        DirectCast(o, TextBox).Select(start, length)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckedState(o As Object) As Object
        Return DirectCast(o, CheckBox).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckBoxChecked(o As Object, value As Object)
        DirectCast(o, CheckBox).Checked = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericValue(o As Object) As Object
        Return DirectCast(o, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericValue(o As Object, value As Object)
        DirectCast(o, NumericUpDown).Value = DirectCast(value, Decimal)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(o As Object) As Object
        Return DirectCast(o, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddComboItem(o As Object, item As Object)
        DirectCast(o, ComboBox.ObjectCollection).Add(item)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedIndex(o As Object) As Object
        Return DirectCast(o, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboSelectedIndex(o As Object, value As Object)
        DirectCast(o, ComboBox).SelectedIndex = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboText(o As Object) As Object
        Return DirectCast(o, ComboBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboText(o As Object, value As Object)
        DirectCast(o, ComboBox).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelText(o As Object, value As Object)
        DirectCast(o, Label).Text = DirectCast(value, String)
    End Sub

#End Region

#Region " The dtCustom row "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentId(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTagText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbTag
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbAlt
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBurstModeFlag(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).chkBurstMode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckSumFlag(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).chkCheckSum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGpsAvailability(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).cmbAvailableGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIntervalText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatitude(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbLat
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLongitude(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbLon
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedPortIndex(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlCenterText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).chkControlCenter
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGpsText(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtCustomRow).chkGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetInstrumentId(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).ID = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTagText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbTag = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAltText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbAlt = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBurstModeFlag(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).chkBurstMode = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckSumFlag(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).chkCheckSum = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCourseText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbCourse = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAvailableGpsText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).cmbAvailableGps = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIntervalText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbInterval = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLatText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbLat = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLonText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbLon = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRudderText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbRudder = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPortIndex(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).cmbSelectedPort = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVelocityText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).tbVelocity = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlCenterText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).chkControlCenter = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGpsText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtCustomRow).chkGps = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCount(rows As Object) As Object
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAt(rows As Object, index As Integer) As Object
        Return DirectCast(rows, DataRowCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateDataRow(table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddDataRow(rows As Object, row As Object)
        DirectCast(rows, DataRowCollection).Add(DirectCast(row, DataRow))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRemoteAddress(row As Object) As Object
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

#End Region

#Region " Ports, files and text "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortName(port As Object) As Object
        Return DirectCast(port, SerialPort).PortName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetListItem(list As Object, index As Integer) As Object
        Return DirectCast(list, ArrayList)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ResolveExternalValue(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RunExternalSequence()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFullPath(directory As Object) As String
        Return DirectCast(directory, DirectoryInfo).FullName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub WriteText(writer As Object, text As Object)
        DirectCast(writer, StreamWriter).Write(DirectCast(text, String))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub CloseWriter(writer As Object)
        DirectCast(writer, StreamWriter).Close()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadStreamToEnd(reader As Object) As Object
        Return DirectCast(reader, StreamReader).ReadToEnd()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub CloseReader(reader As Object)
        DirectCast(reader, StreamReader).Close()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStringLength(text As Object) As Object
        Return Len(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function StartsWithText(text As Object, prefix As Object) As Boolean
        Return DirectCast(text, String).StartsWith(DirectCast(prefix, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstringFrom(text As Object, start As Integer) As Object
        Return Mid(DirectCast(text, String), start)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitByChars(text As Object, separators As Char()) As String()
        Return DirectCast(text, String).Split(separators)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AppendText(builder As Object, text As Object)
        DirectCast(builder, StringBuilder).Append(DirectCast(text, String))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuildString(builder As Object) As Object
        Return DirectCast(builder, StringBuilder).ToString()
    End Function

#End Region

#Region " Main window and its tree "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedInstance() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(form As Object) As Object
        Return DirectCast(form, frmMain).tvInstruments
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
    Friend Shared Sub RemoveTreeNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

#End Region

End Class
