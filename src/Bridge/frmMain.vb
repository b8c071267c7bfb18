Imports FenteNix
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Data.OleDb
Imports System.ComponentModel
Imports FenteNix.clsScripting
Imports System.Windows.Forms.ListBox
Namespace Global.Bridge
Partial Friend Module InstrumentLoader

#Region "Statics"
#Region "Connection"
#Region "Private"

    ''' Async Call
    <StructLayout(LayoutKind.Sequential)> _
Private Structure ConnectionContext
        ''' <summary>
        ''' Port is a reference, so copying this structure copies the reference and every copy
        ''' drives the same SerialPort object.
        ''' </summary>
        Public Port As System.IO.Ports.SerialPort
        Public PortName As String
        Public Payload As String
    End Structure

#End Region

#Region "Public"

    ''' <summary>
    ''' A plain value pair: each copy is independent, and First and Second are 0 until assigned.
    ''' </summary>
    Public Structure DecimalPair
        Public First As Decimal
        Public Second As Decimal
    End Structure

    ''' <summary>
    ''' The color is applied by whichever handler gets this delegate.
    ''' </summary>
    Public Delegate Sub LogMessageHandler(strMessage As String, color As Color)

    ''' <summary>
    ''' NoInlining keeps the JIT from folding this one-line wrapper into its caller, so each wrapper
    ''' in this module stays a distinct frame in stack traces. A port that is not an open
    ''' SerialPort, or any other object, fails the DirectCast with InvalidCastException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub OpenPort(port As Object)
        ' Open throws if the port is already open or held by another process.
        DirectCast(port, System.IO.Ports.SerialPort).Open()
    End Sub

    ''' <summary>
    ''' Call OpenPort first, because writing to a closed SerialPort throws
    ''' InvalidOperationException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub WriteLineToPort(port As Object, text As Object)
        ' WriteLine appends the port's NewLine, "\n" by default. Devices expecting "\r\n" need
        ' NewLine changed or WriteToPort with explicit terminators.
        DirectCast(port, System.IO.Ports.SerialPort).WriteLine(DirectCast(text, String))
    End Sub

    ''' <summary>
    ''' Write sends the text as is, with no terminator, so the caller must add any line ending the
    ''' device expects.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub WriteToPort(port As Object, text As Object)
        ' The text is encoded with the port's Encoding, which is ASCII by default, so characters
        ' outside ASCII go out as "?". A Nothing text throws ArgumentNullException.
        DirectCast(port, System.IO.Ports.SerialPort).Write(DirectCast(text, String))
    End Sub

#End Region
#End Region
#Region "MathScripting"
#Region "Private"

#End Region

#Region "Public"

    ''' <summary>
    ''' Decimal arithmetic is exact in base ten: 0.1D - 0.3D gives -0.2D with no binary rounding
    ''' error.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function SubtractDecimal(left As Decimal, right As Decimal) As Decimal
        Return Decimal.Subtract(left, right)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function DivideDecimal(left As Decimal, right As Decimal) As Decimal
        ' Decimal.Divide throws DivideByZeroException for a zero divisor. Add and Subtract throw
        ' OverflowException beyond Decimal's range rather than wrapping.
        Return Decimal.Divide(left, right)
    End Function

    ''' <summary>
    ''' Format accepts named styles and custom patterns. For example, FormatValue(3.14159, "0.00")
    ''' gives "3.14". The result is a String returned as Object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function FormatValue(value As Object, style As Object) As Object
        Return Format(value, DirectCast(style, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TrimRightText(text As Object) As Object
        ' RTrim and LTrim remove spaces only, not tabs or line breaks.
        Return RTrim(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' As with RTrim, a Nothing text comes back as an empty string instead of throwing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TrimLeftText(text As Object) As Object
        Return LTrim(DirectCast(text, String))
    End Function

    ''' <summary>
    ''' Right("ABCDEF", 2) gives "EF", and Right of a Nothing text gives an empty string.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function RightText(text As Object, length As Integer) As Object
        ' Right and Left return the whole string when length exceeds it. A negative length throws
        ' ArgumentException.
        Return Microsoft.VisualBasic.Right(DirectCast(text, String), length)
    End Function

    ''' <summary>
    ''' InStr(1, "a,b,c", ",", CompareMethod.Binary) gives 2, and a start of 3 gives 4.
    ''' CompareMethod.Text ignores case. A hit must have 1 subtracted before it is passed to
    ''' SubstringOf, which is zero-based.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function FindSubstring(start As Integer, text As Object, search As Object, compare As CompareMethod) As Integer
        ' InStr is 1-based and returns 0 when the search text is absent. A start below 1 throws
        ' ArgumentException.
        Return InStr(start, DirectCast(text, String), DirectCast(search, String), compare)
    End Function

    ''' <summary>
    ''' Val skips spaces and always reads "." as the decimal point, whatever the culture. "1 2"
    ''' gives 12, and "3,5" gives 3.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function ParseNumber(value As Object) As Double
        ' Val reads leading digits and stops at the first character it cannot parse. "12abc" gives
        ' 12 and "abc" gives 0, so bad input never throws and reads as zero.
        Return Val(value)
    End Function

    ''' <summary>
    ''' Left("ABCDEF", 3) gives "ABC". A length of 0 gives an empty string.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function LeftText(text As Object, length As Integer) As Object
        Return Microsoft.VisualBasic.Left(DirectCast(text, String), length)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function AddDecimal(left As Decimal, right As Decimal) As Decimal
        Return Decimal.Add(left, right)
    End Function

    ''' <summary>
    ''' The returned collection is live, so adding or removing items changes the control at once. It
    ''' can be passed straight to GetListItemCount.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetCheckedListItems(listBox As Object) As Object
        Return DirectCast(listBox, CheckedListBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetListItemCount(items As Object) As Integer
        Return DirectCast(items, System.Windows.Forms.ListBox.ObjectCollection).Count
    End Function

    ''' <summary>
    ''' The result can be Checked, Unchecked or Indeterminate. An index outside 0 to Count - 1
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetCheckState(listBox As Object, index As Integer) As CheckState
        Return DirectCast(listBox, CheckedListBox).GetItemCheckState(index)
    End Function

    ''' <summary>
    ''' Append returns the same builder, so calls can be chained. BuilderToString takes a snapshot
    ''' that later appends do not change.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function AppendText(builder As Object, text As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).Append(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function BuilderToString(builder As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).ToString()
    End Function

    ''' <summary>
    ''' True sets the item to Checked and False to Unchecked, and either raises the list's ItemCheck
    ''' event.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SetCheckedItem(listBox As Object, index As Integer, value As Boolean)
        DirectCast(listBox, CheckedListBox).SetItemChecked(index, value)
    End Sub

    ''' <summary>
    ''' Randomize with no argument seeds Rnd from the system timer.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SeedRandom()
        Randomize()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function NextRandom() As Single
        ' Rnd returns a value in [0, 1). Without SeedRandom first, each run repeats the same
        ' sequence.
        Return Rnd()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TruncateSingle(value As Single) As Single
        ' Int floors toward negative infinity, so -2.5 gives -3, not -2 as Fix would. The same
        ' rule holds in TruncateDecimal and TruncateDouble.
        Return Int(value)
    End Function

    ''' <summary>
    ''' Single holds about seven significant digits, so a Decimal with more digits is rounded to the
    ''' nearest Single. DecimalToDouble keeps about fifteen.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function DecimalToSingle(value As Decimal) As Single
        Return Convert.ToSingle(value)
    End Function

    ''' <summary>
    ''' For example, 7.9D gives 7D and -7.9D gives -8D, and the result stays Decimal.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TruncateDecimal(value As Decimal) As Decimal
        Return Int(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function DecimalToDouble(value As Decimal) As Double
        Return Convert.ToDouble(value)
    End Function

    ''' <summary>
    ''' CosineOf, SineOf and TangentOf take radians, so degrees must be multiplied by Math.PI / 180
    ''' first. Cos(Math.PI) gives -1.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function CosineOf(value As Double) As Double
        Return Math.Cos(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TruncateDouble(value As Double) As Double
        Return Int(value)
    End Function

    ''' <summary>
    ''' Math.PI / 2 is not exact in Double, so the tangent there is a very large finite number, not
    ''' Infinity.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function TangentOf(value As Double) As Double
        Return Math.Tan(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function NaturalLogOf(value As Double) As Double
        ' Math.Log returns -Infinity for 0 and NaN for negatives instead of throwing.
        Return Math.Log(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function SineOf(value As Double) As Double
        Return Math.Sin(value)
    End Function

    ''' <summary>
    ''' The value reaches ApplyValue unchanged.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub ForwardValue(value As Integer)
        ApplyValue(value)
    End Sub

    ''' <summary>
    ''' InitializeArray fills the array from the static data behind the field handle. The array's
    ''' element type and size must fit that data, or it throws ArgumentException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub InitializeArrayFromHandle(target As Object, handle As RuntimeFieldHandle)
        RuntimeHelpers.InitializeArray(DirectCast(target, Array), handle)
    End Sub

    ''' <summary>
    ''' Each call replaces whatever Worker held before.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub ForwardObject(value As Object)
        Worker = value
    End Sub

    ''' <summary>
    ''' This must be True before ReportWorkerProgress is called, or ReportProgress throws
    ''' InvalidOperationException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SetReportsProgress(backgroundWorker As Object, value As Boolean)
        DirectCast(backgroundWorker, BackgroundWorker).WorkerReportsProgress = value
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so its handler must not touch controls directly. Adding
    ''' the same handler twice makes it run twice per RunWorkerAsync.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub AddDoWorkHandler(backgroundWorker As Object, handler As Object)
        AddHandler DirectCast(backgroundWorker, BackgroundWorker).DoWork, DirectCast(handler, DoWorkEventHandler)
    End Sub

    ''' <summary>
    ''' ProgressChanged and RunWorkerCompleted are raised through the synchronization context
    ''' captured by RunWorkerAsync, so they arrive on the UI thread when the worker is started from
    ''' it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub AddProgressChangedHandler(backgroundWorker As Object, handler As Object)
        AddHandler DirectCast(backgroundWorker, BackgroundWorker).ProgressChanged, DirectCast(handler, ProgressChangedEventHandler)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub AddRunWorkerCompletedHandler(backgroundWorker As Object, handler As Object)
        AddHandler DirectCast(backgroundWorker, BackgroundWorker).RunWorkerCompleted, DirectCast(handler, RunWorkerCompletedEventHandler)
    End Sub

    ''' <summary>
    ''' Setting Cancel on the DoWork arguments makes RunWorkerCompleted report Cancelled as True.
    ''' This is how a DoWork handler answers CancelWorker.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SetCancel(args As Object, value As Boolean)
        DirectCast(args, CancelEventArgs).Cancel = value
    End Sub

    ''' <summary>
    ''' The percent arrives in the ProgressChanged handler, where GetProgressPercentage reads it
    ''' back.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub ReportWorkerProgress(backgroundWorker As Object, percent As Integer)
        DirectCast(backgroundWorker, BackgroundWorker).ReportProgress(percent)
    End Sub

    ''' <summary>
    ''' RemoveAt shifts every later item down by one. Loops that remove items must therefore run
    ''' from the last index back, or they skip the item after each one removed.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub RemoveListItemAt(list As Object, index As Integer)
        DirectCast(list, ArrayList).RemoveAt(index)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetProgressPercentage(args As Object) As Integer
        Return DirectCast(args, ProgressChangedEventArgs).ProgressPercentage
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetStatusSendBuffer(form As Object) As Object
        Return DirectCast(form, FenteNix.frmMain).statusSendBuffer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetStatusBytes(form As Object) As Object
        Return DirectCast(form, FenteNix.frmMain).statusBytes
    End Function

    ''' <summary>
    ''' For example, -1234 gives "-1234", with no group separators.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function LongToText(value As Long) As Object
        Return CStr(value)
    End Function

    ''' <summary>
    ''' CancelAsync only sets CancellationPending, so the DoWork handler must check it and stop by
    ''' itself. It throws InvalidOperationException unless WorkerSupportsCancellation is True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub CancelWorker(backgroundWorker As Object)
        DirectCast(backgroundWorker, BackgroundWorker).CancelAsync()
    End Sub

    ''' <summary>
    ''' The base must be 2, 8, 10 or 16, or Convert throws ArgumentException. Leading zeros are
    ''' dropped, so 5 in base 2 gives "101". PadLeftText(result, 8, "0"c) then gives "00000101".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function ByteToBaseString(value As Byte, toBase As Integer) As Object
        Return Convert.ToString(value, toBase)
    End Function

    ''' <summary>
    ''' If totalWidth is not larger than the text's length, the text comes back unchanged. A
    ''' negative width throws ArgumentOutOfRangeException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function PadLeftText(text As Object, totalWidth As Integer, paddingChar As Char) As Object
        Return DirectCast(text, String).PadLeft(totalWidth, paddingChar)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function SubstringOf(text As Object, startIndex As Integer, length As Integer) As Object
        ' Substring throws ArgumentOutOfRangeException when startIndex + length runs past the end,
        ' unlike LeftText and RightText.
        Return DirectCast(text, String).Substring(startIndex, length)
    End Function

    ''' <summary>
    ''' Hex gives uppercase digits with no leading zeros, and negatives in two's complement.
    ''' Hex(255) gives "FF" and Hex(-1) gives "FFFFFFFF".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function IntToHex(value As Integer) As Object
        Return Hex(value)
    End Function

    ''' <summary>
    ''' A startAt below 0 or beyond the text's length throws ArgumentOutOfRangeException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function RegexMatches(pattern As Object, text As Object, startAt As Integer) As Boolean
        ' With startAt, a "^" anchor still refers to the string start, not startAt. Use \G to
        ' anchor at startAt.
        Return DirectCast(pattern, Regex).IsMatch(DirectCast(text, String), startAt)
    End Function

    ''' <summary>
    ''' The column index is zero-based. An empty cell comes back as DBNull.Value, which IsNullValue
    ''' detects.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetRowValue(row As Object, columnIndex As Integer) As Object
        Return DirectCast(row, DataRow)(columnIndex)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetComboItems(comboBox As Object) As Object
        Return DirectCast(comboBox, ComboBox).Items
    End Function

    ''' <summary>
    ''' Add throws ArgumentNullException for a Nothing item.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function AddComboItem(items As Object, item As Object) As Integer
        ' Add returns the index of the new item, which differs from Count - 1 when the combo is
        ' sorted.
        Return DirectCast(items, ComboBox.ObjectCollection).Add(item)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SetComboText(comboBox As Object, text As Object)
        DirectCast(comboBox, ComboBox).Text = DirectCast(text, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetDropDownItems(menuItem As Object) As Object
        Return DirectCast(menuItem, ToolStripDropDownItem).DropDownItems
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub ClearToolStripItems(items As Object)
        DirectCast(items, ToolStripItemCollection).Clear()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function AddToolStripItem(items As Object, text As Object) As Object
        ' This adds a plain ToolStripMenuItem built from the text and returns it, so callers can
        ' attach a Click handler.
        Return DirectCast(items, ToolStripItemCollection).Add(DirectCast(text, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function IsNullValue(value As Object) As Boolean
        ' IsDBNull is True only for DBNull.Value, not for Nothing, which matches how DataRow
        ' stores empty cells.
        Return IsDBNull(value)
    End Function

    ''' <summary>
    ''' The value must convert to the column's type, or the row throws ArgumentException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Sub SetRowValue(row As Object, columnIndex As Integer, value As Object)
        DirectCast(row, DataRow)(columnIndex) = value
    End Sub

    ''' <summary>
    ''' Like GetCheckCValue and GetCheckNValue, this typed accessor throws StrongTypingException
    ''' when the stored value is DBNull. Callers that may meet empty cells should test them with
    ''' GetRowValue and IsNullValue first.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetCheckSValue(row As Object) As Object
        Return DirectCast(row, FenteNix.dsSettings.dtGeneralSettingsRow).chk_s
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetCheckCValue(row As Object) As Object
        Return DirectCast(row, FenteNix.dsSettings.dtGeneralSettingsRow).chk_c
    End Function

    ''' <summary>
    ''' UTC keeps the value free of local time-zone and daylight-saving shifts before
    ''' ConvertDateToLong passes it to ToUnixSeconds.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetUtcNow() As DateTime
        Return DateTime.UtcNow
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function ConvertDateToLong(value As DateTime) As Long
        Return ToUnixSeconds(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function GetCheckNValue(row As Object) As Object
        Return DirectCast(row, FenteNix.dsSettings.dtGeneralSettingsRow).chk_n
    End Function

    ''' <summary>
    ''' A Nothing suffix throws ArgumentNullException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)> _
    Friend Function EndsWithText(text As Object, suffix As Object) As Boolean
        ' EndsWith without a StringComparison compares with the current culture.
        Return DirectCast(text, String).EndsWith(DirectCast(suffix, String))
    End Function

#End Region
#End Region
#End Region

End Module
End Namespace
