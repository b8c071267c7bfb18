Imports System.IO.Ports
Imports TD.SandDock

Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this tab "

    Friend Shared Function GetAvailableHeadingCombo(e As Object) As Object
        Return DirectCast(e, BaseWeather).cmbAvailableHeading
    End Function

    Friend Shared Function GetChecksumCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkChecksum
    End Function

    Friend Shared Function GetDescriptionTextBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).tbDesc
    End Function

    Friend Shared Function GetDynamicCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkDynamic
    End Function

    Friend Shared Function GetIntervalTextBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).tbInterval
    End Function

    Friend Shared Function GetKilometersOption(e As Object) As Object
        Return DirectCast(e, BaseWeather).optKM
    End Function

    Friend Shared Function GetKnotsOption(e As Object) As Object
        Return DirectCast(e, BaseWeather).optKnots
    End Function

    Friend Shared Function GetMetersOption(e As Object) As Object
        Return DirectCast(e, BaseWeather).optMeters
    End Function

    Friend Shared Function GetMtwCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkMTW
    End Function

    Friend Shared Function GetMwdCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkMWD
    End Function

    Friend Shared Function GetMwvCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkMWV
    End Function

    Friend Shared Function GetOptionIIControl(e As Object) As Object
        Return DirectCast(e, BaseWeather).optII
    End Function

    Friend Shared Function GetOptionWIControl(e As Object) As Object
        Return DirectCast(e, BaseWeather).optWI
    End Function

    Friend Shared Function GetParityOption(e As Object) As Object
        Return DirectCast(e, BaseWeather).optP
    End Function

    Friend Shared Function GetRandomVarBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).udRandomVar
    End Function

    Friend Shared Function GetRandomWindShiftBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).udRandomWindShift
    End Function

    Friend Shared Function GetSelectedPortCombo(e As Object) As Object
        Return DirectCast(e, BaseWeather).cmbSelectedPort
    End Function

    Friend Shared Function GetStrPControl(e As Object) As Object
        Return DirectCast(e, BaseWeather).strP
    End Function

    Friend Shared Function GetVwrCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkVWR
    End Function

    Friend Shared Function GetVwtCheckBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).chkVWT
    End Function

    Friend Shared Function GetWindAngleBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).udWindAngle
    End Function

    Friend Shared Function GetWindAngleRelativeOption(e As Object) As Object
        Return DirectCast(e, BaseWeather).optWindAngleRelative
    End Function

    Friend Shared Function GetWindAngleTrueOption2(e As Object) As Object
        Return DirectCast(e, BaseWeather).optWindAngleTrue
    End Function

    Friend Shared Function GetWindSpeedBox(e As Object) As Object
        Return DirectCast(e, BaseWeather).udWindSpeed
    End Function

    Friend Shared Function InvokeRefresh(e As Object) As Object
        Return DirectCast(e, BaseWeather).timerWeather
    End Function

#End Region

#Region " Control values "

    Friend Shared Function GetNumericValue(e As Object) As Decimal
        Return DirectCast(e, NumericUpDown).Value
    End Function

    Friend Shared Sub SetNumericValue(e As Object, o As Decimal)
        DirectCast(e, NumericUpDown).Value = o
    End Sub

    Friend Shared Function IsCheckBoxChecked(e As Object) As Boolean
        Return DirectCast(e, CheckBox).Checked
    End Function

    Friend Shared Sub SetCheckBoxChecked(e As Object, o As Boolean)
        DirectCast(e, CheckBox).Checked = o
    End Sub

    Friend Shared Function IsRadioChecked(e As Object) As Boolean
        Return DirectCast(e, RadioButton).Checked
    End Function

    Friend Shared Sub SetRadioButtonChecked(e As Object, o As Boolean)
        DirectCast(e, RadioButton).Checked = o
    End Sub

    Friend Shared Function GetTextBoxText(e As Object) As Object
        Return DirectCast(e, TextBox).Text
    End Function

    Friend Shared Sub SetTextBoxText(e As Object, o As Object)
        DirectCast(e, TextBox).Text = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetControlEnabled(e As Object, o As Boolean)
        DirectCast(e, Control).Enabled = o
    End Sub

    Friend Shared Sub SetControlVisible(e As Object, o As Boolean)
        DirectCast(e, Control).Visible = o
    End Sub

    Friend Shared Function GetSelectedIndex(e As Object) As Integer
        Return DirectCast(e, ComboBox).SelectedIndex
    End Function

    Friend Shared Sub SetSelectedIndex(e As Object, o As Integer)
        DirectCast(e, ComboBox).SelectedIndex = o
    End Sub

    Friend Shared Sub SetComboText(e As Object, o As Object)
        DirectCast(e, ComboBox).Text = DirectCast(o, String)
    End Sub

    Friend Shared Function GetComboItems(e As Object) As Object
        Return DirectCast(e, ComboBox).Items
    End Function

    Friend Shared Function AddComboItem(e As Object, o As Object) As Integer
        Return DirectCast(e, ComboBox.ObjectCollection).Add(o)
    End Function

    Friend Shared Sub ClearComboItems(e As Object)
        DirectCast(e, ComboBox.ObjectCollection).Clear()
    End Sub

    Friend Shared Function GetComboItem(e As Object, o As Integer) As Object
        Return DirectCast(e, ComboBox.ObjectCollection)(o)
    End Function

    Friend Shared Function GetComboItemCount(e As Object) As Integer
        Return DirectCast(e, ComboBox.ObjectCollection).Count
    End Function

    Friend Shared Sub StopTimer(e As Object)
        DirectCast(e, Timer).Stop()
    End Sub

    Friend Shared Function GetPortName(e As Object) As Object
        Return DirectCast(e, SerialPort).PortName
    End Function

    Friend Shared Function ToText(e As Object) As String
        Return CStr(e)
    End Function

    Friend Shared Function CompareStrings(e As Object, o As Object, textCompare As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(e, String), DirectCast(o, String), textCompare)
    End Function

    Friend Shared Function GetSubstring(e As Object, start As Integer, length As Integer) As Object
        Return Mid(DirectCast(e, String), start, length)
    End Function

#End Region

#Region " Main window, tabs and tree "

    Friend Shared Function GetAppInstance() As Object
        Return My.Forms
    End Function

    Friend Shared Function GetMainForm(e As Object) As Object
        Return DirectCast(e, My.MyProject.MyForms).frmMain
    End Function

    Friend Shared Function GetMainFormInfo(e As Object) As Object
        Return DirectCast(e, frmMain).SandDockManager1
    End Function

    Friend Shared Function ListDockControls(e As Object) As Object
        Return DirectCast(e, SandDockManager).GetDockControls()
    End Function

    Friend Shared Function GetDockTabText(e As Object) As Object
        Return DirectCast(e, DockControl).TabText
    End Function

    Friend Shared Function GetDockSituation(e As Object) As DockSituation
        Return DirectCast(e, DockControl).DockSituation
    End Function

    Friend Shared Sub SetClosingCancel(e As Object, o As Boolean)
        DirectCast(e, DockControlClosingEventArgs).Cancel = o
    End Sub

    Friend Shared Function ShowMessage(e As Object) As DialogResult
        Return MessageBox.Show(DirectCast(e, String))
    End Function

    Friend Shared Function ShowMessage(e As Object, o As Object, buttons As MessageBoxButtons) As DialogResult
        Return MessageBox.Show(DirectCast(e, String), DirectCast(o, String), buttons)
    End Function

    Friend Shared Function GetInstrumentTree(e As Object) As Object
        Return DirectCast(e, frmMain).tvInstruments
    End Function

    Friend Shared Function GetTreeNodes(e As Object) As Object
        Return DirectCast(e, TreeView).Nodes
    End Function

    Friend Shared Function FindTreeNodes(e As Object, o As Object, searchAllChildren As Boolean) As Object
        Return DirectCast(e, TreeNodeCollection).Find(DirectCast(o, String), searchAllChildren)
    End Function

    Friend Shared Function GetSelectedTreeNode(e As Object) As Object
        Return DirectCast(e, TreeView).SelectedNode
    End Function

    Friend Shared Sub SetSelectedTreeNode(e As Object, o As Object)
        DirectCast(e, TreeView).SelectedNode = DirectCast(o, TreeNode)
    End Sub

    Friend Shared Function GetChildTreeNodes(e As Object) As Object
        Return DirectCast(e, TreeNode).Nodes
    End Function

    Friend Shared Function AddTreeNode(e As Object, o As Object) As Integer
        Return DirectCast(e, TreeNodeCollection).Add(DirectCast(o, TreeNode))
    End Function

    Friend Shared Sub SortTree(e As Object)
        DirectCast(e, TreeView).Sort()
    End Sub

    Friend Shared Sub SetTreeNodeName(e As Object, o As Object)
        DirectCast(e, TreeNode).Name = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetTreeNodeText(e As Object, o As Object)
        DirectCast(e, TreeNode).Text = DirectCast(o, String)
    End Sub

    Friend Shared Sub RemoveTreeNode(e As Object)
        DirectCast(e, TreeNode).Remove()
    End Sub

#End Region

#Region " Port registry and instruments store (Astronomy.AngleConverter) "

    Friend Shared Sub RelayEvent(e As Integer, o As Object)
        Astronomy.AngleConverter.ExportRecord(e, o)
    End Sub

    Friend Shared Sub FlushPending()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    Friend Shared Function LookupValue(e As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(e)
    End Function

#End Region

#Region " Tables and rows "

    Friend Shared Function GetTableRows(e As Object) As Object
        Return DirectCast(e, DataTable).Rows
    End Function

    Friend Shared Function GetRowCount(e As Object) As Integer
        Return DirectCast(e, DataRowCollection).Count
    End Function

    Friend Shared Function GetRowAt(e As Object, o As Integer) As Object
        Return DirectCast(e, DataRowCollection)(o)
    End Function

    Friend Shared Function CreateTableRow(e As Object) As Object
        Return DirectCast(e, DataTable).NewRow()
    End Function

    Friend Shared Sub AddTableRow(e As Object, o As Object)
        DirectCast(e, DataRowCollection).Add(DirectCast(o, DataRow))
    End Sub

    Friend Shared Function GetSaveAlwaysOption(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    Friend Shared Function GetAskSaveOption(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    Friend Shared Function GetWeatherId(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).ID
    End Function

    Friend Shared Function GetWeatherTag(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).tbTag
    End Function

    Friend Shared Function GetCheckSum(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkCheckSum
    End Function

    Friend Shared Function GetChkMTW(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkMTW
    End Function

    Friend Shared Function GetChkMWD(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkMWD
    End Function

    Friend Shared Function GetChkMWV(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkMWV
    End Function

    Friend Shared Function GetChkVWR(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkVWR
    End Function

    Friend Shared Function GetChkVWT(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).chkVWT
    End Function

    Friend Shared Function GetIIOption(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optII
    End Function

    Friend Shared Function GetInterval(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).tbInterval
    End Function

    Friend Shared Function GetKilometersOption2(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optKM
    End Function

    Friend Shared Function GetKnotsOption2(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optKnots
    End Function

    Friend Shared Function GetMetersOption2(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optMeters
    End Function

    Friend Shared Function GetPOption(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optP
    End Function

    Friend Shared Function GetRandomVar(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).udRandomVar
    End Function

    Friend Shared Function GetRandomWindShift(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).udRandomWindShift
    End Function

    Friend Shared Function GetSelectedPort(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtWeatherRow).cmbSelectedPort
    End Function

    Friend Shared Function GetStrP(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).strP
    End Function

    Friend Shared Function GetWIOption(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optWI
    End Function

    Friend Shared Function GetWaterTemperature(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).udWaterTemperature
    End Function

    Friend Shared Function GetWindAngle(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).udWindAngle
    End Function

    Friend Shared Function GetWindAngleRelativeOption2(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optWindAngleRelative
    End Function

    Friend Shared Function GetWindAngleTrueOption(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtWeatherRow).optWindAngleTrue
    End Function

    Friend Shared Function GetWindSpeed(e As Object) As String
        Return DirectCast(e, dsInstruments.dtWeatherRow).udWindSpeed
    End Function

    Friend Shared Sub SetWeatherId(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).ID = o
    End Sub

    Friend Shared Sub SetWeatherTag(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).tbTag = o
    End Sub

    Friend Shared Sub SetCheckSum(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).chkCheckSum = o
    End Sub

    Friend Shared Sub SetIIOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optII = o
    End Sub

    Friend Shared Sub SetInterval(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).tbInterval = o
    End Sub

    Friend Shared Sub SetKmOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optKM = o
    End Sub

    Friend Shared Sub SetKnotsOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optKnots = o
    End Sub

    Friend Shared Sub SetMetersOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optMeters = o
    End Sub

    Friend Shared Sub SetPOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optP = o
    End Sub

    Friend Shared Sub SetRandomVar(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).udRandomVar = o
    End Sub

    Friend Shared Sub SetRandomWindShift(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).udRandomWindShift = o
    End Sub

    Friend Shared Sub SetSelectedPort(e As Object, o As Integer)
        DirectCast(e, dsInstruments.dtWeatherRow).cmbSelectedPort = o
    End Sub

    Friend Shared Sub SetStrP(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).strP = o
    End Sub

    Friend Shared Sub SetWIOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optWI = o
    End Sub

    Friend Shared Sub SetWaterTemperature(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).udWaterTemperature = o
    End Sub

    Friend Shared Sub SetWindAngle(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).udWindAngle = o
    End Sub

    Friend Shared Sub SetWindAngleRelativeOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optWindAngleRelative = o
    End Sub

    Friend Shared Sub SetWindAngleTrueOption(e As Object, o As Boolean)
        DirectCast(e, dsInstruments.dtWeatherRow).optWindAngleTrue = o
    End Sub

    Friend Shared Sub SetWindSpeed(e As Object, o As String)
        DirectCast(e, dsInstruments.dtWeatherRow).udWindSpeed = o
    End Sub

    ''' <summary>
    ''' The row's check-box columns. The control setters of the same names (e As Object) assign the
    ''' check box fields; a typed row picks these.
    ''' </summary>
    Friend Shared Sub SetChkMTW(e As dsInstruments.dtWeatherRow, o As Boolean)
        e.chkMTW = o
    End Sub

    Friend Shared Sub SetChkMWD(e As dsInstruments.dtWeatherRow, o As Boolean)
        e.chkMWD = o
    End Sub

    Friend Shared Sub SetChkMWV(e As dsInstruments.dtWeatherRow, o As Boolean)
        e.chkMWV = o
    End Sub

    Friend Shared Sub SetChkVWR(e As dsInstruments.dtWeatherRow, o As Boolean)
        e.chkVWR = o
    End Sub

    Friend Shared Sub SetChkVWT(e As dsInstruments.dtWeatherRow, o As Boolean)
        e.chkVWT = o
    End Sub

#End Region

End Class
