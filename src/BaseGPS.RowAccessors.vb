' Shared helpers that each take loosely typed Object arguments, cast them with DirectCast to a
' Windows Forms control, a data collection, a typed settings or GPS row, or the main form, and
' perform a single read, write or conversion. The signatures let control values pass through the
' CStr-based ...ToText converters into the string, Boolean and Integer setters on
' dsInstruments.dtGPSRow, and let dsSettings.dtGeneralSettingsRow values pass through the parsers
' and Astronomy.AngleConverter back into controls. A new GPS row is made with CreateDataRow,
' filled through the setters and then added with AddDataRow. None of the shared helpers keeps
' state, and each is marked NoInlining, so each keeps its own stack frame.
#Region " Imports "

Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.CompilerServices

#End Region

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Declared WithEvents, so any handler written with "Handles tbCourse" is attached to whatever
    ''' box this field holds and moves to a new box if the field is reassigned.
    ''' </summary>
    Public WithEvents tbCourse As System.Windows.Forms.TextBox

    ''' <summary>
    ''' NoInlining applies to every helper below: the JIT never folds these bodies into their
    ''' callers. A wrong argument type throws InvalidCastException from DirectCast. A Nothing
    ''' control, collection or row argument throws NullReferenceException when its member is used.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeName(node As Object, value As Object)
        DirectCast(node, TreeNode).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(textBox As Object) As Object
        Return DirectCast(textBox, TextBox).Text
    End Function

    ''' <summary>
    ''' String.Concat treats a Nothing argument as empty, so ("N", "12", Nothing, "E") gives "N12E".
    ''' Only a non-String argument fails, in the DirectCast.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatFourStrings(first As Object, second As Object, third As Object, fourth As Object) As Object
        Return String.Concat(DirectCast(first, String), DirectCast(second, String), DirectCast(third, String), DirectCast(fourth, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTreeNodeText(node As Object, value As Object)
        DirectCast(node, TreeNode).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedTreeNode(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).SelectedNode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodeChildren(node As Object) As Object
        Return DirectCast(node, TreeNode).Nodes
    End Function

    ''' <summary>
    ''' Returns the zero-based position of the node in the collection it was added to.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddTreeNode(nodes As Object, node As Object) As Integer
        Return DirectCast(nodes, TreeNodeCollection).Add(DirectCast(node, TreeNode))
    End Function

    ''' <summary>
    ''' With no custom sorter assigned, TreeView.Sort orders every level of the tree alphabetically
    ''' by node Text, so it is meant to run after nodes are added or renamed.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SortTreeView(treeView As Object)
        DirectCast(treeView, TreeView).Sort()
    End Sub

    ''' <summary>
    ''' Returns False once the enumerator has passed the last item. Used with
    ''' GetArrayListEnumerator, the list must not change while it is walked, or the next MoveNext
    ''' throws InvalidOperationException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AdvanceEnumerator(enumerator As Object) As Boolean
        Return DirectCast(enumerator, IEnumerator).MoveNext()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsRadioButtonChecked(radioButton As Object) As Boolean
        Return DirectCast(radioButton, RadioButton).Checked
    End Function

    ''' <summary>
    ''' These four getters only accept frmMain and return its group boxes as Object, which
    ''' SetControlHeight can take directly.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityGroup(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpVelocityControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderGroup(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpRudderControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeGroup(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpAltitudeControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseGroup(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).grpCourseControl
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataRowCount(rows As Object) As Integer
        Return DirectCast(rows, DataRowCollection).Count
    End Function

    ''' <summary>
    ''' Index is zero-based and must lie in 0 to GetDataRowCount minus 1.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataRowAt(rows As Object, index As Integer) As Object
        Return DirectCast(rows, DataRowCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeSimFlag(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).chkAltitudeSim
    End Function

    ''' <summary>
    ''' CStr turns a Boolean into "True" or "False". That text is the form SetAltitudeSimFlag
    ''' stores, because it writes chkAltitudeSim as a String.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BoolToText(value As Boolean) As Object
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAltitudeSimFlag(settingsRow As Object, value As Object)
        DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).chkAltitudeSim = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlHeight(control As Object, height As Integer)
        DirectCast(control, Control).Height = height
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetArrayListEnumerator(list As Object) As Object
        Return DirectCast(list, ArrayList).GetEnumerator()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSerialPortName(port As Object) As Object
        Return DirectCast(port, System.IO.Ports.SerialPort).PortName
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddComboBoxItem(items As Object, item As Object) As Integer
        Return DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Function

    ''' <summary>
    ''' Passes the value to Astronomy.AngleConverter.ConvertValue unchanged and returns its result
    ''' as is.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeExternalGetter(value As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(value)
    End Function

    ''' <summary>
    ''' The mask in force when Text is assigned decides which characters SetMaskedTextBoxText can
    ''' keep, so a new mask should be set before the text it is meant to format.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextBoxMask(maskedTextBox As Object, value As Object)
        DirectCast(maskedTextBox, MaskedTextBox).Mask = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaskedTextBoxText(maskedTextBox As Object, value As Object)
        DirectCast(maskedTextBox, MaskedTextBox).Text = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Returns the stored setting as Object. Because ParseExternalDecimal takes Object, this result
    ''' can be passed to it directly. The same holds for GetInitLonPosition with
    ''' ReadExternalDecimal.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLatPosition(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).tbInitLatPos
    End Function

    ''' <summary>
    ''' Forwards to ParseLatitude. ReadExternalDecimal below is the longitude counterpart.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseExternalDecimal(value As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLatitude(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLonPosition(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).tbInitLonPos
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadExternalDecimal(value As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLongitude(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitRange(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).udInitRange
    End Function

    ''' <summary>
    ''' Val reads leading numeric characters, always uses a period as the decimal mark and stops at
    ''' the first character it cannot use: "12.5 kn" gives 12.5 and "" gives 0, with no exception.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDoubleValue(text As Object) As Double
        Return Val(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' The result is negative, zero or positive: Compare(1.5, 2) is below zero and Compare(2, 2) is
    ''' zero.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareDecimals(first As Decimal, second As Decimal) As Integer
        Return Decimal.Compare(first, second)
    End Function

    ''' <summary>
    ''' Hands the three decimals to ComputeAngularDifference in the order received and returns its
    ''' ConversionResult unchanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateExternalResult(first As Decimal, second As Decimal, third As Decimal) As Astronomy.AngleConverter.ConversionResult
        Return Astronomy.AngleConverter.ComputeAngularDifference(first, second, third)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatExternalDecimal(value As Decimal) As Object
        Return Astronomy.AngleConverter.FormatLatitude(value)
    End Function

    ''' <summary>
    ''' Forwards to FormatLongitude. FormatExternalDecimal above is the latitude counterpart.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function WrapExternalDecimal(value As Decimal) As Object
        Return Astronomy.AngleConverter.FormatLongitude(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVar(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).tbMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericUpDownText(upDown As Object, value As Object)
        DirectCast(upDown, NumericUpDown).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagVarEastFlag(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).rbMagVarEast
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUtcOffset(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).tbUTCoffset
    End Function

    ''' <summary>
    ''' Unlike ParseDoubleValue, CDec parses with the current culture and throws
    ''' InvalidCastException for text such as "" or "abc". "-5" gives -5.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseDecimalText(text As Object) As Decimal
        Return CDec(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' The returned Date has Kind Utc.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUtcNow() As Date
        Return DateTime.UtcNow
    End Function

    ''' <summary>
    ''' DateTimePicker throws ArgumentOutOfRangeException for a value outside its MinDate to MaxDate
    ''' range.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDateTimePickerValue(picker As Object, value As Date)
        DirectCast(picker, DateTimePicker).Value = value
    End Sub

    ''' <summary>
    ''' Mid is one-based: ("ABCDEF", 2, 3) gives "BCD". A length that runs past the end returns the
    ''' rest of the string, and a start below 1 throws ArgumentException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstring(text As Object, start As Integer, length As Integer) As Object
        Return Mid(DirectCast(text, String), start, length)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderTrackBar(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).trbRudder
    End Function

    ''' <summary>
    ''' TrackBar throws ArgumentOutOfRangeException for a value outside its Minimum to Maximum
    ''' range.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackBarValue(trackBar As Object, value As Integer)
        DirectCast(trackBar, TrackBar).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderUpDown(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).udRudderControl
    End Function

    ''' <summary>
    ''' NewRow returns a detached row with the table's columns. It joins the table only through
    ''' AddDataRow. The GPS setters cast it to dsInstruments.dtGPSRow, so the table must produce
    ''' that row type for them to work.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CreateDataRow(table As Object) As Object
        Return DirectCast(table, DataTable).NewRow()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGpsId(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).ID = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Adding a row that already belongs to a table throws ArgumentException, so each row from
    ''' CreateDataRow is added once, after its fields are set.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddDataRow(rows As Object, row As Object)
        DirectCast(rows, DataRowCollection).Add(DirectCast(row, DataRow))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptNative(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).optNative = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptP(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).optP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStrP(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).strP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDescription(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).Description = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaskedTextBoxText(maskedTextBox As Object) As Object
        Return DirectCast(maskedTextBox, MaskedTextBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDegreesInputBox1(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).DegreesInputBox1 = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDegreesInputBox2(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).DegreesInputBox2 = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCourseText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbCourse = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVelocityText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbVelocity = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAltitudeText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbAltitude = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDateTimePickerValue(picker As Object) As Date
        Return DirectCast(picker, DateTimePicker).Value
    End Function

    ''' <summary>
    ''' CStr on a Date uses the current culture. A value at midnight is written as the date alone,
    ''' e.g. only the date for 00:00:00.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DateTimeToText(value As Date) As Object
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDateTimePicker2Text(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).DateTimePicker2 = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDateTimePicker1Text(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).DateTimePicker1 = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Value is the validated number held within Minimum and Maximum. GetNumericUpDownText instead
    ''' returns the text as currently shown.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericUpDownValue(upDown As Object) As Decimal
        Return DirectCast(upDown, NumericUpDown).Value
    End Function

    ''' <summary>
    ''' CStr uses the current culture's decimal mark, so 5.5 may become "5,5". ParseDecimalText
    ''' reads it back under that same culture.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DecimalToText(value As Decimal) As Object
        Return CStr(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUtcOffsetText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).udUTCOffset = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericUpDownText(upDown As Object) As Object
        Return DirectCast(upDown, NumericUpDown).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMagVarText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbMagVar = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabelText(label As Object) As Object
        Return DirectCast(label, Label).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEastWestLabel(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).lblEW = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPdopText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbPDOP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHdopText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbHDOP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVdopText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbVDOP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHeightText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbHeight = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSatsText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbSats = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' SetFix0Option and SetFix1Option store Booleans, while SetFix2Option below stores a String,
    ''' so the three fix flags are written with different value types.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFix0Option(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix0 = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFix1Option(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix1 = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFix2Option(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix2 = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNormalRadio(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).rbNormal = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAutoRadio(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).rbAuto = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNavigateRadio(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).rbNavigate = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSyncRadio(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).rbSync = Value
    End Sub

    ''' <summary>
    ''' Builds one digit per list item from its CheckState: 0 unchecked, 1 checked, 2 indeterminate.
    ''' Three items checked, unchecked and indeterminate give "102". An empty list gives "".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadExternalEntry(value As Object) As Object
        Return String.Concat(Enumerable.Range(0, DirectCast(value, CheckedListBox).Items.Count).Select(Function(index) CInt(DirectCast(value, CheckedListBox).GetItemCheckState(index)).ToString()))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGpsCheck(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGPS = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWaasCheck(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkWAAS = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBearingText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbBearing = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDistText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbDist = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetXteText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbXTE = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSteerText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbSteer = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, and SetSelectedPortIndex stores whatever index
    ''' it is given, including -1.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBoxSelectedIndex(comboBox As Object) As Integer
        Return DirectCast(comboBox, ComboBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPortIndex(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbselectedPort = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIntervalText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).tbInterval = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPosUpdateText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).udPosUpdate = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Returns only Checked, so a three-state box in the indeterminate state also reports True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsCheckBoxChecked(checkBox As Object) As Boolean
        Return DirectCast(checkBox, CheckBox).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGllCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGLL = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRmcCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkRMC = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVtgCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkVTG = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetZdaCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkZDA = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGgaCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGGA = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGsaCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGSA = Value
    End Sub

    ''' <summary>
    ''' Unlike the Boolean setters around it, chkGSV is assigned a String.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGsvCheck(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGSV = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetXteCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkXTE = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRmbCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkRMB = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDtmCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkDTM = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChecksumCheck(gpsRow As Object, Value As Boolean)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).chkCheckSum = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGllMode(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbGLLmode = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRmcMode(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbRMCmode = Value
    End Sub

    ''' <summary>
    ''' CStr on an Integer gives plain digits with a leading minus when negative: 42 gives "42" and
    ''' -3 gives "-3".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IntToText(value As Integer) As Object
        Return CStr(value)
    End Function

End Class
