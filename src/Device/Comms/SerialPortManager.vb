' Keeps shared serial-communication state: a list of open port objects (CommandQueue), a hashtable
' of per-port lists keyed by port name (PortGroups), settings and instrument table references, and
' several flags. ScanPorts empties both collections and rebuilds them from the available port
' names, so it must run before OnDataReceived can find any port to read. OnDataReceived responds
' to the DataReceived event of _currentPort. It reads every line waiting on the matching port and
' sends each non-empty line, prefixed with the port name, to the main form's trace.
' ConnectionsOpen acts as a gate: while it is True, received data and read errors are not sent to
' the trace.
Option Strict Off
Option Explicit On

Imports FenteNix
Namespace Global.Device.Comms
Partial Module SerialPortManager

    Public ListenerTarget As Object = New ArrayList

    Public BytesRemaining As Long

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to whatever object is assigned here, and
    ''' reassigning the field moves the handlers to the new object.
    ''' </summary>
    Private WithEvents worker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Declared as Object and compared with True, so under Option Strict Off the comparison is
    ''' late-bound.
    ''' </summary>
    Public ConnectionsOpen As Object = False
    Friend CommandQueue As Object = New ArrayList
    Friend PortGroups As Object = New Hashtable
    Private WithEvents _currentPort As System.IO.Ports.SerialPort
    Friend ColumnNames As Object = New String() {StringLookup.Literals.GetString(76238), StringLookup.Literals.GetString(76250), StringLookup.Literals.GetString(76260), StringLookup.Literals.GetString(76272), StringLookup.Literals.GetString(76284)}
    Friend DefaultValues As Object = New String() {StringLookup.Literals.GetString(76298), StringLookup.Literals.GetString(76310), StringLookup.Literals.GetString(76320), StringLookup.Literals.GetString(76330)}
    Friend Settings As Object = New FenteNix.dsSettings
    ''' <summary>
    ''' Module fields initialize in declaration order, so Settings must be declared above every
    ''' table lookup that reads it.
    ''' </summary>
    Friend ServerAddress As Object = GetTableByName(GetSettingsTables(Settings), StringLookup.Literals.GetString(76358))
    Friend BaudRate As Object = GetTableByName(GetSettingsTables(Settings), StringLookup.Literals.GetString(76392))
    Friend Timeout As Object = GetTableByName(GetSettingsTables(Settings), StringLookup.Literals.GetString(76424))
    Friend DataBits As Object = GetTableByName(GetSettingsTables(Settings), StringLookup.Literals.GetString(76454))
    Friend Parity As Object = GetTableByName(GetSettingsTables(Settings), StringLookup.Literals.GetString(76492))
    Private _activeHandle As Object = StringLookup.Literals.GetString(76538)
    Friend ConfigDataSet As Object = New FenteNix.dsInstruments
    ''' <summary>
    ''' These lookups depend on ConfigDataSet being created on the line above, for the same ordering
    ''' reason.
    ''' </summary>
    Friend InstructionName As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76776))
    Friend InstructionValue As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76790))
    Friend InstructionUnit As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76812))
    Friend InstructionDefault As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76834))
    Friend InstructionFormat As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76852))
    Friend InstructionLabel As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76874))
    Friend InstructionHelp As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76898))
    Friend InstructionCode As Object = GetTableByName(GetInstrumentTables(ConfigDataSet), StringLookup.Literals.GetString(76918))
    Private _retryCount As Integer = 0
    Private _cleanedUp As Boolean = False
    Friend DisplayFont As Object = New Font(StringLookup.Literals.GetString(76938), 9.0F, FontStyle.Regular)
    Friend IsNegative As Boolean
    Friend ConfigSource As Object = New System.IO.DirectoryInfo(GetSpecialFolderPath(Environment.SpecialFolder.LocalApplicationData))
    Friend Messages As Object = New ArrayList
    Friend Verbose As Boolean = False
    Friend Tolerance As Decimal = 0
    Friend Offset As Decimal = 0
    Friend Scale As Decimal = 0
    Friend Threshold As Decimal = 0
    Friend Enabled As Boolean = False
    Friend StatusText As Object = StringLookup.Literals.GetString(76954)
    Friend Title As Object = StringLookup.Literals.GetString(77010)
    Private _maxRetries As Integer = 501
    Private _stateFlag As Boolean

    ''' <summary>
    ''' Rebuilds the port list from scratch, so ports found by an earlier scan are dropped rather
    ''' than merged.
    ''' </summary>
    Public Sub ScanPorts()
        ProcessPendingEvents()
        ClearList(CommandQueue)
        ClearTable2(PortGroups)
        Dim portNames As String() = GetAvailablePortNames()
        For Each portName As String In portNames
            ' A name already used as a key in PortGroups is skipped, so the same port is not
            ' queued twice.
            If PortGroups.ContainsKey(portName) Then Continue For
            ReleaseResource(New System.IO.Ports.SerialPort(portName))
            ' A read timeout of -1 is SerialPort's infinite timeout, so reads on this port wait
            ' instead of timing out.
            SetReadTimeout(GetCurrentContext(), -1)
            AddToList(CommandQueue, GetCurrentContext())
            Dim portQueue As New ArrayList
            ' Each port gets its own empty ArrayList in PortGroups, keyed by the port's name.
            AddToTable(PortGroups, GetPortName(GetCurrentContext()), portQueue)
        Next
    End Sub

    Public Sub OnSerialError(ByVal sender As Object, ByVal e As Object) Handles _currentPort.ErrorReceived
        ' Dispatches on the SerialError kind carried by the event arguments.
        Select Case GetErrorEventType(e)
            Case System.IO.Ports.SerialError.Frame
            Case System.IO.Ports.SerialError.Overrun
            Case System.IO.Ports.SerialError.RXOver
            Case System.IO.Ports.SerialError.RXParity
            Case System.IO.Ports.SerialError.TXFull
        End Select
    End Sub

    Public Sub OnDataReceived(ByVal sender As Object, ByVal e As Object) Handles _currentPort.DataReceived
        ' Checked before any read, so while connections are flagged open the event returns without
        ' reading the port.
        If ConnectionsOpen = True Then
            Exit Sub
        End If
        Try
            Dim portName As String = GetPortName(GetCurrentContext())
            ' Only ports in CommandQueue whose name matches the current context's port are read;
            ' with no matching port, nothing happens.
            For Each port As System.IO.Ports.SerialPort In CommandQueue
                If GetPortName(port) = portName Then
                    ' Loops until the receive buffer is empty, so one event drains every waiting
                    ' line instead of only the first.
                    Do While GetBytesToRead(port) > 0
                        Dim line As String = ReadPortLine(port)
                        If GetStringLength(line) > 0 Then
                            Dim message As String = portName & StringLookup.Literals.GetString(77108) & line
                            Dim mainForm As FenteNix.frmMain = GetFormByName(GetOpenForms(GetDefaultResource()), StringLookup.Literals.GetString(77116))
                            ' Checked again for each line, so if the flag is set during a drain,
                            ' the loop keeps reading but stops writing to the trace.
                            If ConnectionsOpen = False Then
                                ' DataReceived is raised on a secondary thread, so the trace write
                                ' is marshalled to the form's thread.
                                InvokeOnControl(mainForm, New TraceWriteCallback(AddressOf mainForm.WriteToTrace), New Object() {message, GetErrorColor()})
                            End If
                        End If
                    Loop
                End If
            Next
        Catch ex As System.IO.IOException
            ' IOException is caught before the general Exception handler; with the handlers in the
            ' other order, this branch would never be reached.
            If Not (ConnectionsOpen = True) Then
                Dim message As String = GetPortName(GetCurrentContext()) & StringLookup.Literals.GetString(77134) & GetExceptionMessage(ex)
                Dim mainForm As FenteNix.frmMain = GetFormByName(GetOpenForms(GetDefaultResource()), StringLookup.Literals.GetString(77172))
                InvokeOnControl(mainForm, New TraceWriteCallback(AddressOf mainForm.WriteToTrace), New Object() {message, GetBlueColor()})
            End If
        Catch ex As Exception
            ' Any other failure is reported in the same color as I/O errors but with different
            ' surrounding text.
            If Not (ConnectionsOpen = True) Then
                Dim message As String = GetPortName(GetCurrentContext()) & StringLookup.Literals.GetString(77190) & GetExceptionMessage(ex) & StringLookup.Literals.GetString(77266)
                Dim mainForm As FenteNix.frmMain = GetFormByName(GetOpenForms(GetDefaultResource()), StringLookup.Literals.GetString(77274))
                InvokeOnControl(mainForm, New TraceWriteCallback(AddressOf mainForm.WriteToTrace), New Object() {message, GetBlueColor()})
            End If
        End Try
    End Sub

End Module
End Namespace
