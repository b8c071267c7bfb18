Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test shares: the program keeps its state in the module AngleConverter and in the
''' main window, once per process, so the tests run one at a time against one data folder.
''' </summary>
Friend Module TestSupport

    Private _dataFolder As String
    Private _closer As Timer

    ''' <summary>
    ''' The program's data folder (LocalApplicationData, under Mono $XDG_DATA_HOME). .ci/run points
    ''' XDG_DATA_HOME at a new temporary folder; when it is not set, a temporary folder is set here,
    ''' which only works while the module AngleConverter has not started yet.
    ''' </summary>
    Friend Function DataFolder() As String
        If _dataFolder Is Nothing Then
            If Environment.GetEnvironmentVariable("XDG_DATA_HOME") Is Nothing Then
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "fentenix-tests-" & Process.GetCurrentProcess().Id))
            End If
            _dataFolder = ProgramDataFolder()
            Directory.CreateDirectory(_dataFolder)
        End If
        Return _dataFolder
    End Function

    ''' <summary>Kept apart from DataFolder, so that the module starts only after the variable is set.</summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Function ProgramDataFolder() As String
        Return Astronomy.AngleConverter.AppDataDirectory.FullName
    End Function

    ''' <summary>The main window as the program starts it: FenteNix.My.MyProject.Forms.frmMain, shown, so its Load ran.</summary>
    Friend Function MainWindow() As frmMain
        DataFolder()
        CloseDialogs()
        If TypeOf Astronomy.AngleConverter.UdpQueue IsNot UdpSendGate Then Astronomy.AngleConverter.UdpQueue = New UdpSendGate(CType(Astronomy.AngleConverter.UdpQueue, ICollection))
        If Not FenteNix.My.MyProject.Forms.frmMain.Visible Then
            FenteNix.My.MyProject.Forms.frmMain.Show()
            Application.DoEvents()
        End If
        Return FenteNix.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Closes any message box that the UI thread opens while a test runs, the way a user would
    ''' dismiss it, so that a modal box waits for no one, and counts them. (The UDP send worker's
    ''' boxes are shut by UdpSendGate.)
    ''' </summary>
    Friend Sub CloseDialogs()
        If _closer IsNot Nothing Then Return
        _closer = New Timer With {.Interval = 200}
        AddHandler _closer.Tick, Sub()
                                     For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                         If form.GetType().Name.Contains("MessageBox") AndAlso Not form.InvokeRequired Then
                                             ClosedBoxes += 1
                                             form.BeginInvoke(New MethodInvoker(AddressOf form.Close))
                                         End If
                                     Next
                                 End Sub
        _closer.Start()
    End Sub

    ''' <summary>How many message boxes of the UI thread the closer has shut.</summary>
    Friend ClosedBoxes As Integer

    ''' <summary>Lets the window's events and timers run for the given time, and the UDP sends go (UdpSendGate).</summary>
    Friend Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            TryCast(Astronomy.AngleConverter.UdpQueue, UdpSendGate)?.Serve()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>
    ''' Clicks a button as a user would; it must take the click. No message box holds the window
    ''' meanwhile: the boxes of the UDP sends come and go inside Pump (UdpSendGate).
    ''' </summary>
    Friend Sub Click(button As Button)
        Assert.True(button.CanSelect, button.Name & " takes no click")
        button.PerformClick()
    End Sub

    ''' <summary>One tick of a window's timer, as the timer gives it.</summary>
    Friend Sub FireTick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Pumps until every queued UDP send has gone, as a test does before it takes away the row they go to.</summary>
    Friend Sub DrainUdpSends()
        Dim until As Date = Date.Now.AddSeconds(60)
        Do While CType(Astronomy.AngleConverter.UdpQueue, ICollection).Count > 0
            If Date.Now > until Then Throw New TimeoutException("the UDP sends did not drain")
            Pump(20)
        Loop
    End Sub

    ''' <summary>Takes a UDP settings row away once the sends queued for it have gone.</summary>
    Friend Sub RemoveUdpRow(row As Integer)
        DrainUdpSends()
        CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.RemoveAt(row)
    End Sub

    ''' <summary>Adds a UDP settings row for 127.0.0.1 and returns its row number.</summary>
    Friend Function AddUdpRow(remotePort As Integer) As Integer
        Dim table As dsSettings.dtUDPsettingsDataTable = CType(Astronomy.AngleConverter.UdpSettingsTable, dsSettings.dtUDPsettingsDataTable)
        Dim row As dsSettings.dtUDPsettingsRow = CType(table.NewRow(), dsSettings.dtUDPsettingsRow)
        row.Name = StringTable.Strings2.GetString(7024) & table.Rows.Count
        row.IP = "127.0.0.1"
        row.LocalPort = "0"
        row.RemotePort = CStr(remotePort)
        row.TTL = "0"
        table.Rows.Add(row)
        Return table.Rows.Count - 1
    End Function
End Module

''' <summary>
''' AngleConverter's UDP send queue as the tests hand it to the program. Each UDP send fails on the
''' hidden address (README, known limits) and shows a message box on the send worker's thread, and
''' Mono's Windows Forms does not take two threads at the display at once: a scroll on the UI thread
''' waits in XIfEvent for an X event that the worker's message loop has taken, and the run hangs. So
''' the worker takes its next item only while the UI thread waits for it in Serve, which shuts the
''' box; the trace line that follows goes through the UI thread's next DoEvents.
''' </summary>
Friend Class UdpSendGate
    Inherits ArrayList

    Private ReadOnly _ui As Threading.Thread = Threading.Thread.CurrentThread
    Private ReadOnly _lock As New Object()
    Private _worker As Threading.Thread
    Private _waiting As Boolean
    Private _open As Boolean
    Private _taken As Boolean

    Public Sub New(items As ICollection)
        MyBase.New(items)
    End Sub

    Default Public Overrides Property Item(index As Integer) As Object
        Get
            SyncLock _lock
                If Threading.Thread.CurrentThread IsNot _ui AndAlso Not _taken Then
                    _worker = Threading.Thread.CurrentThread
                    _waiting = True
                    Do Until _open
                        Threading.Monitor.Wait(_lock)
                    Loop
                    _open = False
                    _waiting = False
                    _taken = True
                    Threading.Monitor.PulseAll(_lock)
                End If
                Return MyBase.Item(index)
            End SyncLock
        End Get
        Set(value As Object)
            SyncLock _lock
                MyBase.Item(index) = value
            End SyncLock
        End Set
    End Property

    Public Overrides ReadOnly Property Count As Integer
        Get
            SyncLock _lock
                If _holdEmptyLook AndAlso MyBase.Count = 0 AndAlso Threading.Thread.CurrentThread IsNot _ui Then
                    _holdEmptyLook = False
                    _heldAtEmptyLook = True
                    Do While _heldAtEmptyLook
                        Threading.Monitor.Wait(_lock)
                    Loop
                    Return 0
                End If
                Return MyBase.Count
            End SyncLock
        End Get
    End Property

    Private _holdEmptyLook As Boolean
    Private _heldAtEmptyLook As Boolean

    ''' <summary>
    ''' Runs the send on the UI thread at the moment the worker has found the queue empty and is
    ''' about to end its run, and then lets the worker end it.
    ''' </summary>
    Friend Sub SendAsTheRunEnds(send As Action)
        SyncLock _lock
            _holdEmptyLook = True
        End SyncLock
        Dim until As Date = Date.Now.AddSeconds(30)
        Do Until Held()
            If Date.Now > until Then Throw New TimeoutException("the UDP send worker did not find its queue empty")
            Pump(20)
        Loop
        send()
        SyncLock _lock
            _heldAtEmptyLook = False
            Threading.Monitor.PulseAll(_lock)
        End SyncLock
    End Sub

    Private Function Held() As Boolean
        SyncLock _lock
            Return _heldAtEmptyLook
        End SyncLock
    End Function

    Public Overrides Function Add(value As Object) As Integer
        SyncLock _lock
            Return MyBase.Add(value)
        End SyncLock
    End Function

    Public Overrides Sub RemoveAt(index As Integer)
        SyncLock _lock
            MyBase.RemoveAt(index)
            If Threading.Thread.CurrentThread IsNot _ui Then _taken = False
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs on the UI thread between its DoEvents: when the worker waits with an item, lets it take
    ''' the item and, touching no window meanwhile, shuts the message box the send shows; returns once
    ''' the worker waits for the UI thread (to write its trace line) or has finished the item.
    ''' </summary>
    Friend Sub Serve()
        SyncLock _lock
            If Not _waiting Then Return
            _open = True
            Threading.Monitor.PulseAll(_lock)
            Do While _open
                Threading.Monitor.Wait(_lock)
            Loop
        End SyncLock
        Dim until As Date = Date.Now.AddSeconds(30)
        Dim box As Form = Nothing
        Do Until box IsNot Nothing AndAlso box.IsHandleCreated AndAlso box.Visible
            If Not Busy() Then Return
            If Date.Now > until Then Throw New TimeoutException("the UDP send worker showed no message box")
            Threading.Thread.Sleep(5)
            box = WorkerBox()
        Loop
        box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
        Do Until Not box.IsHandleCreated AndAlso (Not Busy() OrElse (_worker.ThreadState And Threading.ThreadState.WaitSleepJoin) <> 0)
            If Date.Now > until Then Throw New TimeoutException("the UDP send worker's message box did not close")
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Private Function Busy() As Boolean
        SyncLock _lock
            Return _taken
        End SyncLock
    End Function

    Private Function WorkerBox() As Form
        Try
            For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                If Application.OpenForms(i).GetType().Name.Contains("MessageBox") AndAlso Application.OpenForms(i).InvokeRequired Then Return Application.OpenForms(i)
            Next
        Catch ex As Exception
            ' The worker adds its box to the list meanwhile: the next look finds it.
        End Try
        Return Nothing
    End Function
End Class
