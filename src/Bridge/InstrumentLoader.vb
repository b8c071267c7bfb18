' Holds shared state for the serial ports and the settings and instrument tables, and relays text
' from serial ports to the main form's trace. InitializePorts builds one SerialPort per system
' port name, records it in OpenPorts, uses CachedLists keyed by port name to skip repeated names,
' and attaches OnDataReceived to each port. OnDataReceived runs on a SerialPort worker thread,
' drains the port that raised it and passes the text to the UI thread with Invoke. BusyState is
' shared by these paths: while it is True, no data is read and no trace is written.
Imports FenteNix
Imports System.IO
Imports System.IO.Ports

Namespace Global.Bridge
Partial Module InstrumentLoader
    Public IsEnabled As Boolean
    Public PortList As Object = New ArrayList
    Public BytesSent As Long
    Private WithEvents Worker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Held as Object and compared with True, so any value other than True lets OnDataReceived read
    ''' and log.
    ''' </summary>
    Public BusyState As Object = False
    Public IsTracing As Boolean = False
    Public ComNoNotifyClosing As Boolean = False
    Public IsOpen As Boolean = False
    ''' <summary>
    ''' OnDataReceived drains only ports found in this list by reference.
    ''' </summary>
    Friend OpenPorts As Object = New ArrayList
    Friend CachedLists As Object = New Hashtable
    ''' <summary>
    ''' Because this is WithEvents, each new assignment in InitializePorts moves the ErrorReceived
    ''' handler to the new port, so OnSerialError ends up attached only to the last port created.
    ''' </summary>
    Private WithEvents CurrentPort As SerialPort = New SerialPort()
    Friend CommandNames As Object = New String() {"", "", "", "", ""}
    Friend CandidateTable As Object = New String() {"", "", "", ""}
    Friend AppSettings As Object = New dsSettings
    Friend ReadyText As Object = AppSettings.Tables("")
    Friend CommSettingsRows As Object = AppSettings.Tables("")
    Friend InfoText As Object = AppSettings.Tables("")
    Friend GeneralSettings As Object = AppSettings.Tables("")
    Friend DebugText As Object = AppSettings.Tables("")
    Private PromptText As Object = ""
    Friend DataSetTarget As Object = New dsInstruments
    Friend GpsRows As Object = DataSetTarget.Tables("")
    Friend StopCommand As Object = DataSetTarget.Tables("")
    Friend HeadingRows As Object = DataSetTarget.Tables("")
    Friend ClearCommand As Object = DataSetTarget.Tables("")
    Friend ConnectCommand As Object = DataSetTarget.Tables("")
    Friend DisconnectCommand As Object = DataSetTarget.Tables("")
    Friend CustomRows As Object = DataSetTarget.Tables("")
    Friend QueryCommand As Object = DataSetTarget.Tables("")
    Friend AttitudeRows As Object = DataSetTarget.Tables("")
    Friend SuffixText As Object = DataSetTarget.Tables("")
    Private RetryCount As Integer = 0
    Private IsInitialized As Boolean = False
    Friend MonoFont As Object = New Font("", 9, FontStyle.Regular)
    Friend IsAutoScroll As Boolean
    Friend AppDataFolder As Object = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
    Friend Output As Object = New ArrayList
    Friend IsDirty As Boolean = False

    Friend MinThreshold As Decimal = 0
    Friend MaxThreshold As Decimal = 0
    Friend StepSize As Decimal = 0
    Friend Tolerance As Decimal = 0

    Friend IsVerbose As Boolean = False
    Friend TitleText As Object = ""
    Friend FooterText As Object = ""

    Private MaxRetries As Integer = 501

    Private reopening As Boolean

    Private StatusCode As Integer


    ''' <summary>
    ''' Both collections are cleared first, so calling this again rebuilds the port set rather than
    ''' adding to it. For names COM1 and COM3 it leaves two ports in OpenPorts and the keys COM1 and
    ''' COM3 in CachedLists.
    ''' </summary>
    Public Sub InitializePorts()
        Dim AllPorts() As String

        Application.DoEvents()
        OpenPorts.Clear()
        CachedLists.Clear()

        AllPorts = System.IO.Ports.SerialPort.GetPortNames()
        For i As Integer = 0 To AllPorts.Length - 1
            CurrentPort = New System.IO.Ports.SerialPort(AllPorts(i))
            ' A value of -1 is SerialPort.InfiniteTimeout, so blocking reads wait without a limit.
            CurrentPort.ReadTimeout = -1
            ' If a port name is repeated, the later port is skipped and receives no DataReceived
            ' handler.
            If Not CachedLists.ContainsKey(AllPorts(i)) Then
                OpenPorts.Add(CurrentPort)
                Try
                    Dim buffer As New ArrayList
                    CachedLists.Add(CurrentPort.PortName, buffer)
                    AddHandler CurrentPort.DataReceived, AddressOf OnDataReceived
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every error type leaves the method at once, so serial errors are neither logged nor acted
    ''' on.
    ''' </summary>
    Public Sub OnSerialError(sender As Object, e As Object) Handles CurrentPort.ErrorReceived
        Dim myError As SerialError = e.EventType

        Select Case myError
            Case SerialError.Frame, SerialError.RXOver, SerialError.Overrun, SerialError.RXParity
                Exit Sub
            Case Else
                Exit Sub
        End Select
    End Sub


    ''' <summary>
    ''' SerialPort raises this on a secondary thread, and an event drains only the port that raised
    ''' it. InitializePorts adds it to each port once.
    ''' </summary>
    Public Sub OnDataReceived(ByVal sender As Object,
                              ByVal e As Object)

        Dim sport As SerialPort

        ' Returns before touching the port, which leaves its bytes buffered for a later event.
        If BusyState = True Then Exit Sub

        sport = DirectCast(sender, SerialPort)

        Try

            For Each myPort As SerialPort In OpenPorts

                If myPort Is sport AndAlso myPort.IsOpen Then
                    ' The loop keeps reading until the input buffer is empty, so it also picks up
                    ' bytes that arrive during the read.
                    Do While myPort.BytesToRead > 0
                        Dim received As String = myPort.ReadExisting()
                        If Len(received) > 0 Then
                            Dim myTrace As String = myPort.PortName & "" & received
                            ' The form is looked up by name because this handler cannot touch
                            ' controls from its own thread. Invoke runs WriteToTrace on the UI
                            ' thread and waits for it to finish.
                            Dim mainForm As frmMain = CType(My.Application.OpenForms(""), frmMain)
                            ' BusyState is checked again because another thread can set it while
                            ' the read is in progress.
                            If BusyState = False Then
                                mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {myTrace, Color.Black})
                            End If
                        End If
                    Loop
                End If

            Next

        Catch ex As IOException
            If Not BusyState = True Then
                ' BusyState is raised around the red trace write, so DataReceived events from
                ' other ports return early until it is cleared.
                BusyState = True
                Dim myTrace As String = sport.PortName & "" & ex.Message
                Dim mainForm As frmMain = CType(My.Application.OpenForms(""), frmMain)
                mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {myTrace, Color.Red})
                BusyState = False
            End If
        Catch ex As Exception
            ' Other exceptions are logged in red, but BusyState is left unchanged.
            If Not BusyState = True Then
                Dim myTrace As String = sport.PortName & "" & ex.Message & ""
                Dim mainForm As frmMain = CType(My.Application.OpenForms(""), frmMain)
                mainForm.Invoke(New LogMessageHandler(AddressOf mainForm.WriteToTrace), New Object() {myTrace, Color.Red})
            End If
        End Try
    End Sub

End Module
End Namespace
