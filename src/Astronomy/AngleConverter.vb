' Holds application-wide state shared across the program: status flags, settings and instrument
' datasets with their tables, byte and rate counters, and serial port bookkeeping. ScanPorts
' rebuilds the port lists by creating one SerialPort per distinct name the system reports, storing
' it in PendingPorts, giving it an empty listener list in InvokeTarget under its name, and
' attaching OnDataReceived to its DataReceived event. OnSerialError is bound through the
' WithEvents field _CurrentPort, so it only receives errors from whichever port that field holds,
' which after a scan is the last port created.
Imports FenteNix
Imports System.Reflection
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports System.IO
Imports System.IO.Ports
Imports System.Data.Odbc
Imports Microsoft.Win32

Namespace Global.Astronomy
Partial Module AngleConverter

    ' ****************************************************************************
#Region "DATA記憶體"

    Public Enabled As Boolean
    Public ConfigTarget As Object = New ArrayList()
    Public BytesReceived As Long
#End Region
#Region "GLOBAL VARIABLES"
    Private WithEvents SerialWorker As System.ComponentModel.BackgroundWorker
    Private WithEvents UdpWorker As System.ComponentModel.BackgroundWorker
    Public IsScanning As Boolean = False
    Public ErrorState As Object = False
    Public ReadingActive As Boolean = False
    Public ConnectionLost As Boolean = False
    Public Reconnecting As Boolean = False
    ''' <summary>
    ''' Filled only by ScanPorts with one SerialPort per distinct port name; it is typed Object, so
    ''' Clear and Add resolve late-bound at run time.
    ''' </summary>
    Friend PendingPorts As Object = New ArrayList()
    ''' <summary>
    ''' Maps each scanned port name to its own ArrayList of listeners, and ScanPorts also uses its
    ''' keys to detect duplicate names.
    ''' </summary>
    Friend InvokeTarget As Object = New Hashtable()
    ''' <summary>
    ''' Because this field is WithEvents, assigning a new port moves the OnSerialError handler to
    ''' that port and detaches it from the previous one.
    ''' </summary>
    Private WithEvents _CurrentPort As SerialPort = New SerialPort()

    Friend LanguageNames As Object = New String() {StringTable.Strings2.GetString(16700), StringTable.Strings2.GetString(16712), StringTable.Strings2.GetString(16722), StringTable.Strings2.GetString(16734), StringTable.Strings2.GetString(16746)}
    Friend Candidates As Object = New String() {StringTable.Strings2.GetString(16700), StringTable.Strings2.GetString(16780), StringTable.Strings2.GetString(16818), StringTable.Strings2.GetString(16790)}

    ''' <summary>
    ''' Module fields initialize in declaration order, so this dataset must stay above the table
    ''' fields that read from it.
    ''' </summary>
    Friend Settings As Object = New dsSettings() '用於儲存金鑰及設定-設定
    Friend StateSettingsTable As Object = Settings.Tables("dtStateSettings")
    Friend CommSettingsTable As Object = Settings.Tables("dtCommSettings")
    Friend UdpSettingsTable As Object = Settings.Tables(StringTable.Strings2.GetString(17746))
    Friend GeneralSettingsTable As Object = Settings.Tables("dtGeneralSettings")
    Friend GenericCommSettingsTable As Object = Settings.Tables("dtGenericCommSettings")
    Private _defaultLabel As Object = "Not Get Error Code..."

    ''' <summary>
    ''' As with Settings, this dataset must be declared before the table lookups that follow it.
    ''' </summary>
    Friend Instruments As Object = New dsInstruments()
    Friend GpsTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45070))
    Friend WeatherTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45084))
    Friend HeadingTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45106))
    Friend RadarTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45128))
    Friend SounderTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45146))
    Friend VelocityTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45168))
    Friend CustomTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45192))
    Friend TransducerTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45212))
    Friend AttitudeTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45240))
    Friend BamTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45264))
    Friend TargetTable As Object = Instruments.Tables(StringTable.Strings2.GetString(45278))
    Private _retryAttempts As Integer = 0
    Private _initialized As Boolean = False
    Friend MonitorFont As Object = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular)
    Friend IsCompleted As Boolean

    ''' <summary>
    ''' Points at the per-user local application data folder of the current account.
    ''' </summary>
    Friend AppDataDirectory As Object = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
    Friend EventLog As Object = New ArrayList()
#Region "GLOBAL MOTOR VARIABLES"
    Friend MotorFlag As Boolean = False

    Friend TotalBytes As Decimal = 0
    Friend ReadRate As Decimal = 0
    Friend WriteRate As Decimal = 0
    Friend Threshold As Decimal = 0

    Friend IsLogging As Boolean = False
#End Region

    Friend ComPrefix As Object = StringTable.Strings2.GetString(45314)
    Friend LineTerminator As Object = "機台選擇頁面"
    Friend PendingQueue As Object = New Queue() '啟動工作佇列 

    Friend PortIndex As Integer = 0
    Private TimeoutMs As Integer = 501
    Private _isInitialized As Boolean
    Private _context As Object
#End Region

    ' ****************************************************************************
#Region "SUBROUTINES"

    ''' <summary>
    ''' Clears both collections first, so calling it again replaces the previous scan's ports and
    ''' listener lists rather than appending to them.
    ''' </summary>
    Public Sub ScanPorts()
        PendingPorts.Clear()
        InvokeTarget.Clear()

        ' If GetPortNames returns COM1, COM3, COM1, the third name still creates a SerialPort and
        ' becomes _CurrentPort, but ContainsKey skips it, leaving two ports listed.
        For Each pname As String In SerialPort.GetPortNames()

            _CurrentPort = New SerialPort(pname)
            ' A timeout of -1 means reads on this port wait indefinitely for data.
            _CurrentPort.ReadTimeout = -1

            If Not InvokeTarget.ContainsKey(pname) Then
                PendingPorts.Add(_CurrentPort)
                ' Any exception here is swallowed, and the port was already added to PendingPorts
                ' just above, so it stays listed even if the key or handler step fails.
                Try
                    Dim listeners As ArrayList = New ArrayList
                    InvokeTarget.Add(_CurrentPort.PortName, listeners)
                    ' Ports are only created here, never opened, so this handler cannot fire until
                    ' some other code opens the port.
                    AddHandler _CurrentPort.DataReceived, New SerialDataReceivedEventHandler(AddressOf OnDataReceived)
                Catch ex As Exception
                End Try
            End If
        Next

    End Sub
#End Region

    ' ****************************************************************************
#Region "EVENT HANDLERS"

    ''' <summary>
    ''' The event args are cast directly to SerialErrorReceivedEventArgs; the four listed error
    ''' kinds form one case and every other kind falls through to Case Else.
    ''' </summary>
    Public Sub OnSerialError(ByVal sender As Object, ByVal e As Object) Handles _CurrentPort.ErrorReceived
        Select Case DirectCast(e, SerialErrorReceivedEventArgs).EventType
            Case SerialError.RXOver, SerialError.Overrun, SerialError.RXParity, SerialError.Frame
            Case Else

        End Select
    End Sub
#End Region

End Module
End Namespace
