' Sweeps one queued serial port across a fixed table of baud rates, sends a queue of commands from
' a BackgroundWorker, and supplies thin Object-typed wrappers over SerialPort, collections, forms
' and VB runtime helpers. InitializePort writes one chosen command at each rate from 4800 to
' 230400, then writes back a value it captured before the sweep. RunPortWorker wires ReadPortData,
' OnWorkerProgressChanged and OnWorkerCompleted to a new worker stored through SetWorker.
' ReadPortData drains ListenerTarget from its head, lowers the shared BytesRemaining counter and
' reports the remaining count, which the progress handler shows together with BytesRemaining.
Imports FenteNix
Imports System.ComponentModel
Imports System.IO.Ports

Namespace Global.Device.Comms
Partial Module SerialPortManager

    ''' <summary>
    ''' Takes the queue item at index as a SerialPort and picks a command by matching a value read
    ''' from that item against the rate table. It writes that command once at every rate from 4800
    ''' to 230400. A failure at one rate is caught, and the sweep goes on to the next rate. The
    ''' value captured at the start is written back at the end, whether or not any write succeeded.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub InitializePort(ByVal index As System.Int32)
        Dim port As System.IO.Ports.SerialPort
        Dim originalBaud As Integer
        Dim selected As Integer
        Dim candidate As Integer
        Dim label1 As String = StringLookup.Literals.GetString(79764)
        Dim label2 As String = StringLookup.Literals.GetString(79820)
        Dim label3 As String = StringLookup.Literals.GetString(79876)
        Dim label4 As String = StringLookup.Literals.GetString(79932)
        Dim label5 As String = StringLookup.Literals.GetString(79988)
        Dim label6 As String = StringLookup.Literals.GetString(80044)
        Dim label7 As String = StringLookup.Literals.GetString(80100)
        Dim label8 As String = StringLookup.Literals.GetString(80156)
        Dim label9 As String = StringLookup.Literals.GetString(80212)
        Dim label10 As String = StringLookup.Literals.GetString(80268)
        Dim label11 As String = StringLookup.Literals.GetString(80324)
        Dim label12 As String = StringLookup.Literals.GetString(80380)
        Dim label13 As String = StringLookup.Literals.GetString(80436)
        Dim label14 As String = StringLookup.Literals.GetString(80492)
        ' Indexes 0 and 1 hold zero. Both loops below start at 2, so only the seven rates from
        ' 4800 to 230400 are matched and tried.
        Dim bauds(9) As System.Int32
        bauds = New System.Int32() {0 _
                                    , 0 _
                                    , 4800 _
                                    , 9600 _
                                    , 19200 _
                                    , 38400 _
                                    , 57600 _
                                    , 115200 _
                                    , 230400}
        ' Slots 2 to 8 line up with bauds 2 to 8, so the command chosen for a rate sits at the
        ' same index as that rate.
        Dim commands(9) As String
        commands(0) = DirectCast(IntegerToString(0), String)
        commands(1) = DirectCast(IntegerToString(0), String)
        commands(2) = label2
        commands(3) = label4
        commands(4) = label6
        commands(5) = label8
        commands(6) = label10
        commands(7) = label12
        commands(8) = label14
        ' The same queue item is used here as a typed SerialPort and below as an Object through
        ' late-bound member access. If GetListItem returns anything other than a SerialPort, this
        ' DirectCast throws.
        port = DirectCast(GetListItem(CommandQueue, index), System.IO.Ports.SerialPort)
        ' This value is captured before the sweep changes the port's rate, so it can be written
        ' back once every rate has been tried.
        originalBaud = ObjectToInteger(LateGetMember(GetListItem(CommandQueue, index), Nothing, StringLookup.Literals.GetString(80548), New Object() {}, Nothing, Nothing, Nothing))
        ' When no rate matches, commands(2) is sent. For example, if the member read in the loop
        ' equals 19200, the search stops at candidate 4, and commands(4) is written at every rate.
        selected = 2
        For candidate = 2 To 8
            ' The comparison uses VB late-bound equality with textCompare False, so the Integer
            ' rate is compared with whatever the member returns under VB conversion rules. The
            ' first match wins.
            If IsEqualObject(bauds(candidate), LateGetMember(GetListItem(CommandQueue, index), Nothing, StringLookup.Literals.GetString(80568), New Object() {}, Nothing, Nothing, Nothing), False) Then
                selected = candidate
                Exit For
            End If
        Next
        ' Both timeouts are set to 1000 ms, so a write that cannot complete at a given rate fails
        ' within a second and the loop moves to the next rate.
        SetPortWriteTimeout(port, 1000)
        SetReadTimeout(port, 1000)
        ' The same command, commands(selected), is written at each rate. The port is opened and
        ' closed around each write, so it ends the sweep closed when the last write succeeds.
        For baudIndex As Integer = 2 To 8
            Try
                SetPortBaudRate(port, bauds(baudIndex))
                OpenPort(port)
                WriteToPort(port, commands(selected))
                ClosePort(port)
            Catch ex As Exception
                ' Only an open port is flushed and closed. When the open itself failed, nothing is
                ' done and the next rate is tried.
                If IsPortOpen(port) Then
                    DiscardPortOutput(port)
                    ClosePort(port)
                End If
            End Try
        Next
        ' After the sweep, originalBaud is written back to the same queue item through a
        ' late-bound set.
        LateSetMember(GetListItem(CommandQueue, index), Nothing, StringLookup.Literals.GetString(80588), New Object() {originalBaud}, Nothing, Nothing, False, True)
    End Sub

    ''' <summary>
    ''' Builds a new worker and stores it before the wiring calls, because each of those calls reads
    ''' the worker back through GetWorker. This only configures the worker; no call here starts it.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Sub RunPortWorker()
        SetWorker(New System.ComponentModel.BackgroundWorker())
        SetWorkerReportsProgress(GetWorker(), True)
        AddDoWorkHandler(GetWorker(), New System.ComponentModel.DoWorkEventHandler(AddressOf ReadPortData))
        AddProgressChangedHandler(GetWorker(), New System.ComponentModel.ProgressChangedEventHandler(AddressOf OnWorkerProgressChanged))
        AddWorkerCompletedHandler(GetWorker(), New System.ComponentModel.RunWorkerCompletedEventHandler(AddressOf OnWorkerCompleted))
        SetWorkerSupportsCancellation(GetWorker(), True)
        Dim state As SerialPortManager.ConnectionState = Nothing
    End Sub

    ''' <summary>
    ''' DoWork handler that sends each queued ConnectionState's Command on its Port, head first,
    ''' until ListenerTarget is empty. The head is removed only after its send, so each progress
    ''' report counts the current item too. With three queued items, the reports are 3, 2, 1 and
    ''' finally 0.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub ReadPortData(ByVal sender As System.Object, ByVal e As System.Object)
        Dim port As System.IO.Ports.SerialPort
        Dim command As System.String = ""
        Dim current As SerialPortManager.ConnectionState = Nothing
        Dim pending As New System.Collections.ArrayList()
        SetWorkCancel(e, True)
        While GetListCount(ListenerTarget) > 0
            current = CType(GetListItem(ListenerTarget, 0), SerialPortManager.ConnectionState)
            command = current.Command
            port = current.Port
            Try
                SetPortWriteTimeout(port, 1000)
                SendToPort(port, command)
                ' BytesRemaining drops by the command's character count; for example, a
                ' 6-character command lowers it by 6. The progress handler reads this shared value
                ' directly.
                BytesRemaining = BytesRemaining - GetStringLength(command)
                ' Reports the queue count, head item included, rather than a percentage. The
                ' progress handler displays it as the queue count.
                ReportWorkerProgress(GetWorker(), GetListCount(ListenerTarget))
            Catch ex As Exception
                ' Clearing the queue on any send failure ends the loop after this item and drops
                ' every command not yet sent; the error is shown in the trace.
                ClearList(ListenerTarget)
                ' Any error from flushing the output is swallowed, so it cannot stop the trace
                ' message below.
                Try
                    DiscardPortOutput(port)
                Catch ex1 As Exception
                End Try
                ' The trace text is the exception message followed by a fixed lookup string.
                command = DirectCast(ConcatTwoStrings(GetExceptionMessage(ex), StringLookup.Literals.GetString(80608)), String)
                ' The worker runs off the UI thread, so the trace is written through
                ' Control.Invoke. Invoke blocks until WriteToTrace has run on the form's own
                ' thread.
                Dim mainForm As FenteNix.frmMain = GetFormByName(GetOpenForms(GetDefaultResource()), StringLookup.Literals.GetString(77172))
                InvokeOnControl(mainForm, New TraceWriteCallback(AddressOf mainForm.WriteToTrace), New Object() {command, GetBlueColor()})
            End Try
            ' The catch may already have emptied the list, so the head is removed only when an
            ' item remains.
            If GetListCount(ListenerTarget) > 0 Then
                RemoveListItemAt(ListenerTarget, 0)
            End If
        End While
        ' A final report of 0 tells the progress handler that the queue is drained.
        ReportWorkerProgress(GetWorker(), 0)
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this through the synchronization context captured at start, so a
    ''' worker started from the UI thread can set label text here directly. BytesRemaining is read
    ''' at display time and may have moved on since the report was made.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub OnWorkerProgressChanged(ByVal sender As Object, ByVal e As Object)
        Dim progress As Int32
        progress = GetProgressPercentage(e)
        SetControlText(GetQueueCountLabel(GetMainForm(GetForms())), IntegerToString(progress))
        SetControlText(GetBytesLabel(GetMainForm(GetForms())), LongToString(BytesRemaining))
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub OnWorkerCompleted(ByVal sender As System.Object, ByVal e As System.Object)
    End Sub

    ''' <summary>
    ''' Any exception from stopping the worker is shown in a titled message box and is not rethrown,
    ''' so callers never see it.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Sub CloseSafely()
        Try
            StopWorker(GetWorker())
        Catch ex As Exception
            ShowMessageWithTitle(StringLookup.Literals.GetString(80616), StringLookup.Literals.GetString(80700))
        End Try
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub RunStartup()
        b.AppStartup.Start()
    End Sub

    ''' <summary>
    ''' The wrappers from here on take Object and cast with DirectCast, so a value of another type
    ''' throws InvalidCastException. This one returns the Tables of a dsSettings data set.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetSettingsTables(ByVal dataSet As Object) As Object
        Return DirectCast(dataSet, FenteNix.dsSettings).Tables
    End Function

    ''' <summary>
    ''' DataTableCollection's string indexer returns Nothing, not an error, when no table has that
    ''' name.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetTableByName(ByVal tables As Object, ByVal name As Object) As Object
        Return DirectCast(tables, System.Data.DataTableCollection)(DirectCast(name, System.String))
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetInstrumentTables(ByVal dataSet As Object) As Object
        Return DirectCast(dataSet, FenteNix.dsInstruments).Tables
    End Function

    ''' <summary>
    ''' The path comes back as Object, so callers must convert it to String.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetSpecialFolderPath(ByVal folder As System.Environment.SpecialFolder) As Object
        Return System.Environment.GetFolderPath(folder)
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function AlwaysTrue() As Boolean
        Return True
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function AlwaysFalse() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Removing a handler that was never added does nothing. Adding the same handler twice (below)
    ''' subscribes it twice, so it runs twice per event and needs two removals.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub RemoveErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        RemoveHandler DirectCast(port, System.IO.Ports.SerialPort).ErrorReceived, DirectCast(handler, System.IO.Ports.SerialErrorReceivedEventHandler)
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub RemoveDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        RemoveHandler DirectCast(port, System.IO.Ports.SerialPort).DataReceived, DirectCast(handler, System.IO.Ports.SerialDataReceivedEventHandler)
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub AddErrorReceivedHandler(ByVal port As Object, ByVal handler As Object)
        AddHandler DirectCast(port, System.IO.Ports.SerialPort).ErrorReceived, DirectCast(handler, System.IO.Ports.SerialErrorReceivedEventHandler)
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub AddDataReceivedHandler(ByVal port As Object, ByVal handler As Object)
        AddHandler DirectCast(port, System.IO.Ports.SerialPort).DataReceived, DirectCast(handler, System.IO.Ports.SerialDataReceivedEventHandler)
    End Sub

    ''' <summary>
    ''' Runs pending window messages on the calling thread, so event handlers may run, and shared
    ''' state may change, inside this call.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub ProcessPendingEvents()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub ClearList(ByVal list As Object)
        DirectCast(list, System.Collections.ArrayList).Clear()
    End Sub

    ''' <summary>
    ''' Unlike ClearList, this expects a Hashtable.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub ClearTable2(ByVal table As Object)
        DirectCast(table, System.Collections.Hashtable).Clear()
    End Sub

    ''' <summary>
    ''' Returns a String array boxed as Object; it is empty when the system reports no ports.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetAvailablePortNames() As Object
        Return System.IO.Ports.SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' Stores the port through SetCurrentPort; GetCurrentContext reads it back through
    ''' GetCurrentPort.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub ReleaseResource(ByVal port As Object)
        SetCurrentPort(port)
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetCurrentContext() As Object
        Return GetCurrentPort()
    End Function

    ''' <summary>
    ''' The timeout is in milliseconds. A read that waits longer throws TimeoutException; for
    ''' example, ReadPortLine with 1000 set gives up after one second.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub SetReadTimeout(ByVal port As Object, ByVal timeout As Int32)
        DirectCast(port, System.IO.Ports.SerialPort).ReadTimeout = timeout
    End Sub

    ''' <summary>
    ''' Returns the zero-based index of the new item, which equals the count before the add.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function AddToList(ByVal list As Object, ByVal item As Object) As Int32
        Return DirectCast(list, System.Collections.ArrayList).Add(item)
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetPortName(ByVal port As Object) As Object
        Return DirectCast(port, System.IO.Ports.SerialPort).PortName
    End Function

    ''' <summary>
    ''' Hashtable.Add throws ArgumentException for a key that is already present and
    ''' ArgumentNullException for a Nothing key.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub AddToTable(ByVal table As Object, ByVal key As Object, ByVal value As Object)
        DirectCast(table, System.Collections.Hashtable).Add(key, value)
    End Sub

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetErrorEventType(ByVal args As Object) As System.IO.Ports.SerialError
        Return DirectCast(args, System.IO.Ports.SerialErrorReceivedEventArgs).EventType
    End Function

    ''' <summary>
    ''' Uses VB late-bound equality: numbers compare by value across types, and textCompare True
    ''' makes string comparison case-insensitive.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function IsEqualObject(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetListEnumerator(ByVal list As Object) As Object
        Return DirectCast(list, System.Collections.ArrayList).GetEnumerator()
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetCurrentItem(ByVal enumerator As Object) As Object
        Return DirectCast(enumerator, System.Collections.IEnumerator).Current
    End Function

    ''' <summary>
    ''' Returns a negative, zero or positive Int32 in VB string-comparison order; textCompare True
    ''' ignores case.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function CompareStrings(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Int32
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(left, System.String), DirectCast(right, System.String), textCompare)
    End Function

    ''' <summary>
    ''' Blocks until the port's NewLine sequence arrives and returns the text without it, or throws
    ''' TimeoutException once ReadTimeout passes.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function ReadPortLine(ByVal port As Object) As Object
        Return DirectCast(port, System.IO.Ports.SerialPort).ReadLine()
    End Function

    ''' <summary>
    ''' Counts UTF-16 characters, not bytes; this is the unit ReadPortData subtracts from
    ''' BytesRemaining.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetStringLength(ByVal text As Object) As Int32
        Return DirectCast(text, System.String).Length
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function ConcatStrings(ByVal first As Object, ByVal second As Object, ByVal third As Object) As Object
        Return [String].Concat(DirectCast(first, System.String), DirectCast(second, System.String), DirectCast(third, System.String))
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetDefaultResource() As Object
        Return AppResources.ResourceData.DefaultResource
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetOpenForms(ByVal application As Object) As Object
        Return DirectCast(application, Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).OpenForms
    End Function

    ''' <summary>
    ''' Looks up an open form by its Name; FormCollection returns Nothing when no form matches.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetFormByName(ByVal forms As Object, ByVal name As Object) As Object
        Return DirectCast(forms, System.Windows.Forms.FormCollection).Item(DirectCast(name, System.String))
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetErrorColor() As System.Drawing.Color
        Return System.Drawing.Color.Red
    End Function

    ''' <summary>
    ''' Control.Invoke runs the delegate on the control's thread, waits for it to finish and returns
    ''' its result. The args array must match the delegate's parameters.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function InvokeOnControl(ByVal control As Object, ByVal method As Object, ByVal args As Object) As Object
        Return DirectCast(control, System.Windows.Forms.Control).Invoke(DirectCast(method, System.Delegate), DirectCast(args, System.Object()))
    End Function

    ''' <summary>
    ''' Gives the count of bytes already in the receive buffer; reading it does not block.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function GetBytesToRead(ByVal port As Object) As Int32
        Return DirectCast(port, System.IO.Ports.SerialPort).BytesToRead
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function MoveNextItem(ByVal enumerator As Object) As Boolean
        Return DirectCast(enumerator, System.Collections.IEnumerator).MoveNext()
    End Function

    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub DisposeObject(ByVal item As Object)
        DirectCast(item, System.IDisposable).Dispose()
    End Sub

    ''' <summary>
    ''' Sets the VB Err object from the exception, as a VB Catch block does.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Sub RecordException(ByVal ex As Object)
        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(DirectCast(ex, System.Exception))
    End Sub

    ''' <summary>
    ''' Returns the result as Object rather than Boolean, so callers convert it through
    ''' ConvertToBoolean or NegateObject.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function IsObjectEqual(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
    End Function

    ''' <summary>
    ''' Applies Not with late binding: a Boolean is negated logically and an integer bitwise, so Not
    ''' 5 gives -6.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function NegateObject(ByVal value As Object) As Object
        Return Not value
    End Function

    ''' <summary>
    ''' CBool maps any nonzero number to True and parses strings such as "True"; text it cannot
    ''' convert throws InvalidCastException.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Function ConvertToBoolean(ByVal value As Object) As Boolean
        Return CBool(value)
    End Function
End Module
End Namespace
