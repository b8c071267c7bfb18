' Sends each port name from a shared queue of connection contexts out through that context's
' serial port, traces a line to the main form, lowers the shared BytesSent counter and reports
' progress through the worker. LogTransferStatus turns those progress reports into status-bar
' text. Other helpers turn text into binary or hex digit strings, test text against a looked-up
' pattern, fill port pickers from settings rows and open ports, and build a framed report with a
' wrapping counter and checksum. The remaining members are thin typed wrappers over data sets,
' folders, serial-port events and message pumping.
Imports FenteNix
Imports System.Text
Imports ColumnNameResources

Namespace Global.Bridge
Partial Module InstrumentLoader

    ''' <summary>
    ''' PortList works as a queue: every pass reads item 0 and removes it at the end, so items are
    ''' handled in list order until the list is empty.
    ''' </summary>
    Private Sub TransmitAndLog(ByVal sender As Object, ByVal e As Object)
        Dim port As System.IO.Ports.SerialPort
        Dim portName As String = ""
        Dim tag As ConnectionContext
        tag = Nothing
        Dim config As New ArrayList
        SetArgsFlag(e, True)
        While GetItemCount(PortList) > 0
            tag = CType(GetListItem(PortList, 0), ConnectionContext)
            portName = tag.PortName 'remember this name
            port = tag.Port
            Try
                With tag.Port
                    ' The SerialPort raises DataReceived only once at least this many bytes are
                    ' waiting in its input buffer.
                    .ReceivedBytesThreshold = 1000
                    .Write(portName)
                    Dim response As String = tag.Payload & StringLookup.GetString(44016) & GetPortName(port) & StringLookup.GetString(42920) & portName
                    Dim mainForm As frmMain = CType(GetFormByName(GetOpenForms(GetMyApplication()), StringLookup.GetString(42928)), frmMain)
                    InvokeOnForm(mainForm, New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {response, GetTraceColor()})
                    ' The counter drops by the length of the text just written, and
                    ' LogTransferStatus shows its current value.
                    BytesSent -= GetLength(portName)
                End With
                ' The progress value passed is the number of items still in the list, not a
                ' percentage.
                ReportWorkerProgress(GetWorker(), GetItemCount(PortList))
            Catch ex As Exception
                ' Emptying the list here ends the loop after this pass, so one failure abandons
                ' every remaining port.
                ClearList(PortList) 'clear variable
                Try
                    ' The close is wrapped on its own, so a second failure here does not stop the
                    ' error from being traced.
                    ClosePort(port)
                Catch
                End Try
                ' portName is reused to carry the error text to the trace.
                portName = GetExceptionMessage(ex) & StringLookup.GetString(18580)
                Try
                    Dim errorForm As frmMain = CType(GetFormByName(GetOpenForms(GetMyApplication()), StringLookup.GetString(42928)), frmMain)
                    InvokeOnForm(errorForm, New LogMessageHandler(AddressOf errorForm.WriteToTrace), New Object() {portName, GetTraceColor()})
                Catch
                End Try
            End Try

            ' The catch may already have emptied the list, so removal is done only when an item is
            ' still there.
            If GetItemCount(PortList) > 0 Then
                RemoveListItemAt(PortList, 0)
            End If
        End While
        ' A last report of 0 follows the loop, whether it ended normally or after a failure.
        ReportWorkerProgress(GetWorker(), 0)
    End Sub

    ''' <summary>
    ''' Shows the reported progress value and the current BytesSent total in two status labels of
    ''' the main form.
    ''' </summary>
    Private Sub LogTransferStatus(ByVal sender As Object, ByVal e As Object)
        Dim percent As Integer = GetProgressPercentage(e)
        SetText(GetStatusSendBuffer(GetMainForm(GetMyForms())), IntToText(percent))
        SetText(GetStatusBytes(GetMainForm(GetMyForms())), LongToText(BytesSent))
    End Sub

    Private Sub IgnoreEvent(ByVal sender As Object, ByVal e As Object)
        'Do nothing
    End Sub

    ''' <summary>
    ''' Only asks the worker to cancel; if that throws, a message box is shown instead of passing
    ''' the exception on.
    ''' </summary>
    Public Sub CloseSerialPortSafely()
        Try
            CancelWorker(GetWorker())
        Catch ex As Exception
            ShowMessage(StringLookup.GetString(44518), StringLookup.GetString(44602))
        End Try
    End Sub

    ''' <summary>
    ''' Each encoded byte is written in base 2, left-padded with zeros to 8 characters and followed
    ''' by the separator, including after the last byte; byte 5 gives "00000101 ".
    ''' </summary>
    Public Function BytesToHexString(ByVal text As Object, Optional ByVal separator As String = " ") As String
        Dim builder As New StringBuilder
        Dim bt() As Byte = GetEncodedBytes(GetTextEncoding(), text)
        For i As Integer = 0 To bt.Length - 1
            Dim B As Byte = bt(i)
            AppendText(builder, PadLeftText(ByteToBaseString(B, 2), 8, "0"c))
            AppendText(builder, separator)
        Next
        Return BuilderToString(builder)

    End Function

    ''' <summary>
    ''' Consumes the text one character at a time from the front and appends each character code in
    ''' hex, so the output keeps the input order; "AB" gives "4142". Codes are not padded, and empty
    ''' text returns "".
    ''' </summary>
    Public Function ReverseString(ByVal text As Object) As Object
        Dim Temp As String
        Dim reply As String = ""
        While Not (GetLength(text) <= 0)
            Temp = IntToHex(GetCharCode(ToCharValue(SubstringOf(text, 0, 1))))
            reply = CStr(reply + Temp)
            text = SubstringOf(text, 1, GetLength(text) - 1)
        End While
        Return reply

    End Function

    Public Function IsValidFormat(ByVal text As Object) As Boolean
        Dim reg As Boolean
        Dim strRegex As String = StringLookup.GetString(44644)
        Dim myRegex As New System.Text.RegularExpressions.Regex(strRegex)
        ' Empty text returns False without running the pattern.
        If text <> "" Then
            reg = RegexMatches(myRegex, text, 0)
            Return reg
        Else
            reg = False
        End If
        Return reg
    End Function

    ''' <summary>
    ''' Adds to the existing items without clearing them. Rows whose column 1 is not true are
    ''' skipped, and row 0 is shown as a fixed looked-up label instead of its column 0 value. On any
    ''' error, the combo text is set to a fallback message and the same combo is returned.
    ''' </summary>
    Public Function FillPortComboBox(ByVal target As Object) As ComboBox
        Dim combo As ComboBox
        Dim UDProw As dsSettings.dtUDPsettingsRow
        combo = target
        If GetRowCount(GetRows(InfoText)) <= 0 Then GoTo exitHere
        Try
            Dim i As Integer = GetRowCount(GetRows(InfoText)) - 1
            For n As Integer = 0 To i
                UDProw = CType(GetRowAt(GetRows(InfoText), n), dsSettings.dtUDPsettingsRow)
                If Not IsConditionTrue(ToConditionValue(GetRowValue(UDProw, 1))) Then Continue For
                If n <> 0 Then
                    AddComboItem(GetComboItems(combo), GetRowValue(UDProw, 0))
                Else
                    AddComboItem(GetComboItems(combo), StringLookup.GetString(7750))
                End If
            Next n
        Catch ex As Exception
            SetComboText(combo, StringLookup.GetString(44866))
        End Try
exitHere:
        Return combo
    End Function

    Public Function FillPortDropDown(ByVal target As Object) As ToolStripDropDownButton
        Dim combo As ToolStripDropDownButton
        Dim UDProws As dsSettings.dtUDPsettingsRow
        combo = target
        ' Starts from an empty list and puts the names of all open ports ahead of the settings
        ' rows.
        ClearToolStripItems(GetDropDownItems(combo))
        For Each port As System.IO.Ports.SerialPort In OpenPorts
            AddToolStripItem(GetDropDownItems(combo), GetPortName(port))
        Next
        If GetRowCount(GetRows(InfoText)) <= 0 Then
            GoTo exitHere
        End If
        Dim n As Integer = GetRowCount(GetRows(InfoText)) - 1
        For i As Integer = 0 To n
            UDProws = CType(GetRowAt(GetRows(InfoText), i), dsSettings.dtUDPsettingsRow)
            ' The null is replaced by an empty string in the settings row itself, so the data set
            ' changes before the comparison.
            If IsNullValue(GetRowValue(UDProws, 1)) Then
                SetRowValue(UDProws, 1, "")
            End If
            If Not ToBooleanValue(EvaluateCondition(CompareObjectValues(GetRowValue(UDProws, 1), "", False))) Then
                Continue For
            End If
            If i <> 0 Then
                ' Rows other than row 0 are added by calling the items collection late-bound, with
                ' a method name taken from the lookup.
                CallByName(GetDropDownItems(combo), StringLookup.GetString(44880), CallType.Method, GetRowValue(UDProws, 0))
            Else
                AddToolStripItem(GetDropDownItems(combo), StringLookup.GetString(7750))
            End If
        Next
exitHere:
        ' The closing item is added on both paths, even when there are no settings rows.
        AddToolStripItem(GetDropDownItems(combo), StringLookup.GetString(44890))
        Return combo
    End Function

    Private Function BuildSettingsReport(ByVal text As Object) As Object
        Dim od As String
        ' The counter advances on every call, even when its field is not included, and wraps from
        ' 999 back to 0, giving 998, 999, 0.
        StatusCode = StatusCode + 1
        If StatusCode > 999 Then
            StatusCode = 0
        End If
        od = ""
        Dim settingsRow As dsSettings.dtGeneralSettingsRow = CType(GetRowAt(GetRows(GeneralSettings), 0), dsSettings.dtGeneralSettingsRow)
        If IsChecked(GetCheckSValue(settingsRow)) Then
            od = od & StringLookup.GetString(44914) & text & StringLookup.GetString(7012)
        End If
        If IsChecked(GetCheckCValue(settingsRow)) Then
            od = od & StringLookup.GetString(44922) & LongToText(ConvertDateToLong(GetUtcNow())) & StringLookup.GetString(7012)
        End If
        If IsChecked(GetCheckNValue(settingsRow)) Then
            od = od & StringLookup.GetString(44930) & IntToText(StatusCode) & StringLookup.GetString(7012)
        End If
        ' Only one character is removed, so this trims a trailing separator fully only if it is
        ' one character long.
        If EndsWithText(od, StringLookup.GetString(7012)) Then
            od = MidText(od, 1, GetLength(od) - 1)
        End If
        ' The body is framed by the same delimiter at both ends, with its checksum placed before
        ' the closing delimiter; with no boxes checked, the checksum is taken over an empty body.
        Return StringLookup.GetString(44938) & od & StringLookup.GetString(43826) & GetChecksum(od) & StringLookup.GetString(44938)
    End Function

    Friend Sub ReleaseResource(ByVal value As Object)
        ' Only stores the value in CurrentPort; nothing is closed or disposed.
        CurrentPort = value
    End Sub

    ''' <summary>
    ''' These wrappers cast from Object with CType, so an argument of the wrong type throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Function GetSettingsTables(ByVal dataSet As Object) As Object
        Return CType(dataSet, dsSettings).Tables()
    End Function

    Friend Function GetTableByName(ByVal tables As Object, ByVal name As Object) As Object
        Return CType(tables, DataTableCollection).Item(CStr(name))
    End Function

    Friend Function GetInstrumentTables(ByVal dataSet As Object) As Object
        Return CType(dataSet, dsInstruments).Tables
    End Function

    Friend Function GetSpecialFolderPath(ByVal folder As Environment.SpecialFolder) As Object
        Return Environment.GetFolderPath(folder)
    End Function

    ''' <summary>
    ''' A handler is removed only if it matches a delegate that was added, so pass the same target
    ''' and method used with the matching Add wrapper.
    ''' </summary>
    Friend Sub RemoveErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        RemoveHandler CType(port, System.IO.Ports.SerialPort).ErrorReceived, CType(handler, System.IO.Ports.SerialErrorReceivedEventHandler)
    End Sub

    Friend Sub RemoveDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        RemoveHandler CType(port, System.IO.Ports.SerialPort).DataReceived, CType(handler, System.IO.Ports.SerialDataReceivedEventHandler)
    End Sub

    Friend Sub AddErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        AddHandler CType(port, System.IO.Ports.SerialPort).ErrorReceived, CType(handler, System.IO.Ports.SerialErrorReceivedEventHandler)
    End Sub

    Friend Sub AddDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        AddHandler CType(port, System.IO.Ports.SerialPort).DataReceived, CType(handler, System.IO.Ports.SerialDataReceivedEventHandler)
    End Sub

    Friend Sub ProcessPendingEvents()
        ' Pumps pending window messages so the UI can update during long work, which can also run
        ' other event handlers re-entrantly.
        Application.DoEvents()
    End Sub
End Module
End Namespace
