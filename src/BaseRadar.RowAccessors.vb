' Shared helpers that take loosely typed Object arguments, cast each one with DirectCast to the
' concrete type it expects, and then read or write a single member. The targets are columns of a
' dsInstruments.dtRadarRow, settings rows, WinForms controls, timers, dock controls, StringBuilder
' and Decimal arithmetic. None of the shared members touch instance state such as Course, so each
' call stands alone and they can be invoked in any order. DirectCast does no conversion, so a
' wrong runtime type raises InvalidCastException. A Nothing target passes the cast but fails with
' NullReferenceException on the member access.
Imports System.Net.Sockets
Imports System.Text

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Instance field; none of the shared helpers below read or write it.
    ''' </summary>
    Public Course As Single

    ''' <summary>
    ''' The value arrives boxed as Object and must already be a String, because DirectCast will not
    ''' convert. A boxed Integer 5 throws InvalidCastException rather than becoming "5", while
    ''' Nothing casts fine and is handed to the column setter as Nothing.
    ''' </summary>
    Friend Shared Sub SetRowStrP(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).strP = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Unlike the Object-based setters, the Boolean parameter means any conversion happens at the
    ''' call site, so only the cast of the row itself can fail here.
    ''' </summary>
    Friend Shared Sub SetRowChkTLL(e As Object, Value As Boolean)
        DirectCast(e, dsInstruments.dtRadarRow).chkTLL = Value
    End Sub

    Friend Shared Sub SetRowChkTTM(e As Object, Value As Boolean)
        DirectCast(e, dsInstruments.dtRadarRow).chkTTM = Value
    End Sub

    ''' <summary>
    ''' CStr on a Boolean yields the words "True" or "False", not "1" or "0", and the result is
    ''' returned as Object, so callers receive a boxed String.
    ''' </summary>
    Friend Shared Function BoolToText(e As Boolean) As Object
        Return CStr(e)
    End Function

    ''' <summary>
    ''' Takes a String value, unlike SetRowChkTLL and SetRowChkTTM which take Boolean; passing a
    ''' boxed Boolean here throws InvalidCastException instead of being converted.
    ''' </summary>
    Friend Shared Sub SetRowChkTLB(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).chkTLB = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowChkCheckSum(e As Object, Value As Boolean)
        DirectCast(e, dsInstruments.dtRadarRow).chkCheckSum = Value
    End Sub

    ''' <summary>
    ''' The port value is taken as a typed Integer, matching GetRowCmbSelectedPort, which also
    ''' returns Integer.
    ''' </summary>
    Friend Shared Sub SetRowCmbSelectedPort(e As Object, Value As Integer)
        DirectCast(e, dsInstruments.dtRadarRow).cmbSelectedPort = Value
    End Sub

    Friend Shared Sub SetRowTbInterval(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).tbInterval = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowChkLinkGps(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).chkLinkGPS = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Reads ComboBox.Text, the displayed text, not SelectedItem or SelectedIndex. The cast
    ''' requires a ComboBox, so any other control type fails.
    ''' </summary>
    Friend Shared Function GetComboText(e As Object) As Object
        Return DirectCast(e, ComboBox).Text
    End Function

    Friend Shared Sub SetRowCmbGps(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).cmbGPS = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowChkOwnVesselLinkGps(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).chkOwnVesselLinkGPS = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowCmbOwnVesselGps(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselGPS = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowUdOwnCourse(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).udOwnCourse = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowUdOwnSpeed(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).udOwnSpeed = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowOwnVesselDegreesInputBox1(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).OwnVesselDegreesInputBox1 = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowOwnVesselDegreesInputBox2(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).OwnVesselDegreesInputBox2 = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowCmbOwnVesselCourseRef(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselCourseRef = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowCmbOwnVesselSpeedRef(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselSpeedRef = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowUdOwnSet(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).udOwnSet = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowUdOwnDrift(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).udOwnDrift = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetRowChkOsd(e As Object, o As Object)
        DirectCast(e, dsInstruments.dtRadarRow).chkOSD = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Takes no arguments and forwards straight to Astronomy.AngleConverter.SaveSchema; nothing is
    ''' returned, so a failure reaches the caller only as an exception.
    ''' </summary>
    Friend Shared Sub ResetEngine()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    ''' <summary>
    ''' Getters declared As Object hand back the column value boxed, so callers must cast or convert
    ''' it themselves. The getters declared Boolean or Integer return the typed column value
    ''' directly.
    ''' </summary>
    Friend Shared Function GetRowDegreesInputBox1(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).DegreesInputBox1
    End Function

    Friend Shared Function GetRowDegreesInputBox2(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).DegreesInputBox2
    End Function

    Friend Shared Function GetRowTbName(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).tbName
    End Function

    ''' <summary>
    ''' The text must already be a String; a boxed number throws InvalidCastException instead of
    ''' being formatted.
    ''' </summary>
    Friend Shared Sub SetTextBoxText(e As Object, o As Object)
        DirectCast(e, TextBox).Text = DirectCast(o, String)
    End Sub

    Friend Shared Function GetRowChkReferenceTarget(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).chkReferenceTarget
    End Function

    Friend Shared Function GetRowDtpUtc(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).dtpUTC
    End Function

    ''' <summary>
    ''' CDate parses with the current culture's date conventions, so the same text can give
    ''' different dates under different regional settings. Text that is not a date throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Shared Function ParseUtcDate(e As Object) As DateTime
        Return CDate(DirectCast(e, String))
    End Function

    Friend Shared Function GetRowUdUtcOffset(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udUTCOffset
    End Function

    Friend Shared Function GetRowUdTargetNumber(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udTargetNumber
    End Function

    Friend Shared Function GetRowTbLabel(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).tbLabel
    End Function

    Friend Shared Function GetRowCmbStatus(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbStatus
    End Function

    Friend Shared Function GetRowCmbType(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbType
    End Function

    Friend Shared Function GetRowUdCpaDistance(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udCPADistance
    End Function

    Friend Shared Function GetRowUdCpaTime(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udCPATime
    End Function

    Friend Shared Function GetRowUdBearing(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udBearing
    End Function

    Friend Shared Function GetRowCmbBearing(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbBearing
    End Function

    Friend Shared Function GetRowUdCourse(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udCourse
    End Function

    Friend Shared Function GetRowCmbCourse(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbCourse
    End Function

    Friend Shared Function GetRowUdDistance(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udDistance
    End Function

    Friend Shared Function GetRowUdSpeed(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udSpeed
    End Function

    Friend Shared Function GetRowOptII(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).optII
    End Function

    Friend Shared Function GetRowOptRa(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).optRA
    End Function

    Friend Shared Function GetRowOptP(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).optP
    End Function

    ''' <summary>
    ''' Reads back the same strP column that SetRowStrP assigns.
    ''' </summary>
    Friend Shared Function GetRowStrP(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).strP
    End Function

    Friend Shared Function GetRowChkTLL(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).chkTLL
    End Function

    Friend Shared Function GetRowChkTTM(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).chkTTM
    End Function

    Friend Shared Function GetRowChkTLB(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).chkTLB
    End Function

    Friend Shared Function GetRowCmbSelectedPort(e As Object) As Integer
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbSelectedPort
    End Function

    Friend Shared Function GetRowTbInterval(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).tbInterval
    End Function

    Friend Shared Function GetRowChkCheckSum(e As Object) As Boolean
        Return DirectCast(e, dsInstruments.dtRadarRow).chkCheckSum
    End Function

    Friend Shared Function GetRowChkLinkGps(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).chkLinkGPS
    End Function

    Friend Shared Function GetRowCmbGps(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbGPS
    End Function

    Friend Shared Function GetRowChkOwnVesselLinkGps(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).chkOwnVesselLinkGPS
    End Function

    Friend Shared Function GetRowCmbOwnVesselGps(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselGPS
    End Function

    Friend Shared Function GetRowUdOwnCourse(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udOwnCourse
    End Function

    Friend Shared Function GetRowUdOwnSpeed(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udOwnSpeed
    End Function

    Friend Shared Function GetRowOwnVesselDegreesInputBox1(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).OwnVesselDegreesInputBox1
    End Function

    Friend Shared Function GetRowOwnVesselDegreesInputBox2(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).OwnVesselDegreesInputBox2
    End Function

    Friend Shared Function GetRowCmbOwnVesselCourseRef(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselCourseRef
    End Function

    Friend Shared Function GetRowCmbOwnVesselSpeedRef(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).cmbOwnVesselSpeedRef
    End Function

    Friend Shared Function GetRowUdOwnSet(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udOwnSet
    End Function

    Friend Shared Function GetRowUdOwnDrift(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).udOwnDrift
    End Function

    Friend Shared Function GetRowChkOsd(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).chkOSD
    End Function

    ''' <summary>
    ''' Returns a non-generic IEnumerator boxed as Object; the caller drives MoveNext and Current
    ''' itself.
    ''' </summary>
    Friend Shared Function GetTreeNodesEnumerator(e As Object) As Object
        Return DirectCast(e, TreeNodeCollection).GetEnumerator()
    End Function

    Friend Shared Function GetTreeNodeText(e As Object) As Object
        Return DirectCast(e, TreeNode).Text
    End Function

    ''' <summary>
    ''' String.Split with a Char array breaks at any of the given characters and keeps empty
    ''' entries. For example, "a,,b" split on {","c} gives "a", "", "b".
    ''' </summary>
    Friend Shared Function SplitByChars(e As Object, o As Object) As Object
        Return DirectCast(e, String).Split(DirectCast(o, Char()))
    End Function

    ''' <summary>
    ''' TreeNode.Remove detaches the node from its parent or TreeView, and its child nodes go with
    ''' it.
    ''' </summary>
    Friend Shared Sub RemoveTreeNode(e As Object)
        DirectCast(e, TreeNode).Remove()
    End Sub

    ''' <summary>
    ''' String.StartsWith(String) compares using the current culture rather than ordinally, and an
    ''' empty prefix always returns True.
    ''' </summary>
    Friend Shared Function TextStartsWith(e As Object, o As Object) As Boolean
        Return DirectCast(e, String).StartsWith(DirectCast(o, String))
    End Function

    ''' <summary>
    ''' A Nothing string passes the cast and then throws NullReferenceException when Length is read.
    ''' </summary>
    Friend Shared Function GetTextLength(e As Object) As Integer
        Return DirectCast(e, String).Length
    End Function

    ''' <summary>
    ''' CInt on text parses it as a number and rounds halves to even, so "2.5" gives 2 and "3.5"
    ''' gives 4. Non-numeric text throws InvalidCastException, and values beyond the Integer range
    ''' throw OverflowException.
    ''' </summary>
    Friend Shared Function ParseIntegerText(e As Object) As Integer
        Return CInt(DirectCast(e, String))
    End Function

    ''' <summary>
    ''' The three UDP getters return tbIPaddress, tbLocalPort and tbRemotePort boxed as Object.
    ''' Ports are not converted to numbers here; callers must do that, for example with
    ''' ParseIntegerText or ToIntegerValue.
    ''' </summary>
    Friend Shared Function GetUdpIpAddress(e As Object) As Object
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).tbIPaddress
    End Function

    ''' <summary>
    ''' StringBuilder.Append returns the same builder instance. Its result can therefore be passed
    ''' straight back into AppendText for chaining, and finally to BuildText to get the string.
    ''' </summary>
    Friend Shared Function AppendText(e As Object, o As Object) As Object
        Return DirectCast(e, StringBuilder).Append(DirectCast(o, String))
    End Function

    Friend Shared Function GetUdpLocalPort(e As Object) As Object
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).tbLocalPort
    End Function

    Friend Shared Function GetUdpRemotePort(e As Object) As Object
        Return DirectCast(e, dsSettings.dtUDPsettingsRow).tbRemotePort
    End Function

    Friend Shared Function BuildText(e As Object) As Object
        Return DirectCast(e, StringBuilder).ToString()
    End Function

    ''' <summary>
    ''' NewLateBinding.LateGet finds the member named s on e at run time. ae holds the arguments, af
    ''' the argument names and ag the type arguments. ah holds the CopyBack flags marking which
    ''' ByRef arguments are written back into ae, and o is the Type searched for shared members when
    ''' e is Nothing.
    ''' </summary>
    Friend Shared Function LateGetMember(e As Object, o As Type, s As Object, ae As Object, af As Object, ag As Object, ah As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(e, o, DirectCast(s, String), DirectCast(ae, Object()), DirectCast(af, String()), DirectCast(ag, Type()), DirectCast(ah, Boolean()))
    End Function

    ''' <summary>
    ''' CInt on an Object follows VB rules: a boxed Double 7.5 becomes 8 (halves go to even),
    ''' Nothing becomes 0, and text is parsed as in ParseIntegerText.
    ''' </summary>
    Friend Shared Function ToIntegerValue(e As Object) As Integer
        Return CInt(e)
    End Function

    ''' <summary>
    ''' The index is zero-based; anything outside 0 to Count - 1 raises ArgumentOutOfRangeException.
    ''' </summary>
    Friend Shared Function GetArrayListItem(e As Object, o As Integer) As Object
        Return DirectCast(e, ArrayList)(o)
    End Function

    Friend Shared Sub SetToolTipTitle(e As Object, o As Object)
        DirectCast(e, ToolTip).ToolTipTitle = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' ToolTip.Show displays the text beside the given window for ae milliseconds, headed by any
    ''' title set earlier through SetToolTipTitle.
    ''' </summary>
    Friend Shared Sub ShowToolTip(e As Object, o As Object, s As Object, ae As Integer)
        DirectCast(e, ToolTip).Show(DirectCast(o, String), DirectCast(s, IWin32Window), ae)
    End Sub

    ''' <summary>
    ''' Control.Focus returns False when the control cannot take focus, for example when it is
    ''' hidden or disabled. The caller receives that result unchanged.
    ''' </summary>
    Friend Shared Function FocusControl(e As Object) As Boolean
        Return DirectCast(e, Control).Focus()
    End Function

    ''' <summary>
    ''' The cast is to frmMain, so only that form type works here, not an arbitrary Form.
    ''' </summary>
    Friend Shared Function GetStatusStrip(e As Object) As Object
        Return DirectCast(e, frmMain).ssStatus
    End Function

    ''' <summary>
    ''' DoEvents processes queued window messages on the current thread, so event handlers can run
    ''' re-entrantly before this call returns.
    ''' </summary>
    Friend Shared Sub ProcessPendingEvents()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Passes e and o through unchanged and returns whatever
    ''' Astronomy.AngleConverter.TryInvokePortMethod returns.
    ''' </summary>
    Friend Shared Function ForwardEngineCall(e As Integer, o As Object) As Object
        Return Astronomy.AngleConverter.TryInvokePortMethod(e, o)
    End Function

    ''' <summary>
    ''' Conversion to Double keeps only about 15 to 17 significant digits, so long Decimal values
    ''' lose precision.
    ''' </summary>
    Friend Shared Function DecimalToDouble(e As Decimal) As Double
        Return Convert.ToDouble(e)
    End Function

    ''' <summary>
    ''' Decimal multiplication throws OverflowException rather than wrapping when the product
    ''' exceeds the Decimal range.
    ''' </summary>
    Friend Shared Function MultiplyDecimal(e As Decimal, o As Decimal) As Decimal
        Return e * o
    End Function

    ''' <summary>
    ''' Convert.ToInt32 rounds a Decimal half to even, so 2.5 gives 2 and 3.5 gives 4. Values
    ''' outside the Integer range throw OverflowException.
    ''' </summary>
    Friend Shared Function DecimalToInt(e As Decimal) As Integer
        Return Convert.ToInt32(e)
    End Function

    ''' <summary>
    ''' Interval is in milliseconds; GetTimerInterval reads back the same property.
    ''' </summary>
    Friend Shared Sub SetTimerInterval(e As Object, o As Integer)
        DirectCast(e, Timer).Interval = o
    End Sub

    Friend Shared Sub StartTimer(e As Object)
        DirectCast(e, Timer).Start()
    End Sub

    Friend Shared Function GetTimerInterval(e As Object) As Integer
        Return DirectCast(e, Timer).Interval
    End Function

    ''' <summary>
    ''' Expects the Items collection of a ComboBox, not the ComboBox itself.
    ''' </summary>
    Friend Shared Function GetComboItemCount(e As Object) As Integer
        Return DirectCast(e, ComboBox.ObjectCollection).Count
    End Function

    ''' <summary>
    ''' VB's &amp; operator treats a Nothing String as empty, so ConcatText(Nothing, "x") returns
    ''' "x".
    ''' </summary>
    Friend Shared Function ConcatText(e As Object, o As Object) As Object
        Return DirectCast(e, String) & DirectCast(o, String)
    End Function

    ''' <summary>
    ''' MessageBox.Show blocks until the user dismisses the box, then returns the button that was
    ''' pressed.
    ''' </summary>
    Friend Shared Function ShowMessage(e As Object) As DialogResult
        Return MessageBox.Show(DirectCast(e, String))
    End Function

    Friend Shared Function GetWhiteColor() As Color
        Return Color.White
    End Function

    ''' <summary>
    ''' UpDownBase is the common base of NumericUpDown and DomainUpDown, so either control type is
    ''' accepted.
    ''' </summary>
    Friend Shared Sub SetUpDownBackColor(e As Object, o As Color)
        DirectCast(e, UpDownBase).BackColor = o
    End Sub

    Friend Shared Function GetRedColor() As Color
        Return Color.Red
    End Function

    Friend Shared Sub OpenDockFloating(e As Object)
        DirectCast(e, TD.SandDock.DockControl).OpenFloating()
    End Sub

    ''' <summary>
    ''' The window open method is passed through unchanged; this helper, OpenDockFloating and
    ''' CloseDockControl all require a TD.SandDock.DockControl.
    ''' </summary>
    Friend Shared Sub OpenDockDocument(e As Object, o As TD.SandDock.WindowOpenMethod)
        DirectCast(e, TD.SandDock.DockControl).OpenDocument(o)
    End Sub

    Friend Shared Function CloseDockControl(e As Object) As Boolean
        Return DirectCast(e, TD.SandDock.DockControl).Close()
    End Function

    ''' <summary>
    ''' Single keeps only about 7 significant digits, so 123.456789 comes back as roughly 123.4568.
    ''' </summary>
    Friend Shared Function DecimalToSingle(e As Decimal) As Single
        Return Convert.ToSingle(e)
    End Function

    ''' <summary>
    ''' rbNauticalMiles comes back boxed as Object, so callers must convert it before using it as a
    ''' flag.
    ''' </summary>
    Friend Shared Function GetNauticalMilesSetting(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).rbNauticalMiles
    End Function

    ''' <summary>
    ''' Course and Distance are read from a CourseAndDistance instance and returned as Decimal.
    ''' </summary>
    Friend Shared Function GetCourseValue(e As Object) As Decimal
        Return DirectCast(e, CourseAndDistance).Course
    End Function

    Friend Shared Function GetDistanceValue(e As Object) As Decimal
        Return DirectCast(e, CourseAndDistance).Distance
    End Function

    ''' <summary>
    ''' Dividing by a zero Decimal throws DivideByZeroException, rather than returning infinity as
    ''' Double division would.
    ''' </summary>
    Friend Shared Function DivideDecimal(e As Decimal, o As Decimal) As Decimal
        Return e / o
    End Function

    ''' <summary>
    ''' The six doubles go to clsCPA.CalcCPA in the order received: own-ship speed and course, then
    ''' target speed, course, range and bearing. Swapping any pair silently changes the result.
    ''' </summary>
    Friend Shared Function CalculateCpa(e As Object, SpeedOwnShip As Double, CourseOwnShip As Double, SpeedTarget As Double, CourseTarget As Double, RangeTarget As Double, BearingTarget As Double) As Object
        Return DirectCast(e, clsCPA).CalcCPA(SpeedOwnShip, CourseOwnShip, SpeedTarget, CourseTarget, RangeTarget, BearingTarget)
    End Function

    ''' <summary>
    ''' Convert.ToDecimal(Double) throws OverflowException for NaN, infinity or magnitudes beyond
    ''' the Decimal range, and keeps at most 15 significant digits.
    ''' </summary>
    Friend Shared Function DoubleToDecimal(e As Double) As Decimal
        Return Convert.ToDecimal(e)
    End Function
End Class
