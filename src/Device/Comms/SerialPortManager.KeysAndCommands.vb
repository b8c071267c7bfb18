Imports FenteNix
Imports FenteNix.nrHardware, System.IO, System.Text, System.Threading, System.Net, System.Net.Sockets, System.Runtime.InteropServices, System.Reflection, System.ComponentModel, System.Drawing.Drawing2D, System.Drawing, System.Drawing.Text
Imports Microsoft.Win32
Imports System.Xml.XPath
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Windows.Forms
Imports System.IO.Ports
Imports FenteNix.MiscExtensions
Imports BitStream
Imports StringLookup

Namespace Global.Device.Comms
Partial Module SerialPortManager

#Region "Public variables"
    Private _isActivated As Boolean
#End Region

#Region "Compare functions"
    Public Function ReadNibblePairs(ByVal text As Object) As Object
        Dim highNibble As String
        Dim lowNibble As String
        Dim result As String
        result = ""
        For i As Integer = 1 To Len(text)
            highNibble = CStr((Asc(Mid(CStr(text), i, 1)) And 240) / 16)
            lowNibble = CStr(Asc(Mid(CStr(text), i, 1)) And 15)
            result = CStr(result & ToHexDigit(highNibble) & ToHexDigit(lowNibble))
        Next
        Return result
    End Function

    Public Function ToHexDigit(ByVal value As Object) As Object
        If value < 10 Then
            Return Chr(value + 48)
        End If
        Return Chr(value + 55)
    End Function

    Public Function XorStrings(ByVal first As Object, ByVal second As Object) As String
        Dim result As String
        Dim mixed As String
        Dim i As Integer
        mixed = ""
        For i = 1 To 8
            mixed = mixed & Chr((Asc(Mid(second, i, 1)) Xor Asc(Mid(first, i, 1))) + 3)
        Next
        mixed = Mid(CStr(ReadNibblePairs(mixed)), 1, 16)
        result = ""
        For i = 2 To 16 Step 2
            result = result & Mid(mixed, i, 1)
        Next
        Return result
    End Function

    Public Function MatchesKey(ByVal seed As Object, ByVal key As Object, ByVal expected As Object) As Boolean
        Dim computed As String
        If Len(key) > 7 And Mid(key, 1, 2) = Literals.GetString(78694) Then
            computed = XorStrings(Mid(key, 1, 8), Mid(seed, 1, 8))
            If CStr(expected) = computed Then
                Return True
            End If
            Return False
        End If
        Return False
    End Function

    Public Function TryInitialize() As Boolean
        Dim keyFound As Boolean
        Dim seed As String
        Dim serialKey As String
        Dim activationCode As String
        keyFound = False
        Try
            If My.Computer.Registry.CurrentUser.OpenSubKey(Literals.GetString(78702)) IsNot Nothing Then
                keyFound = True
            End If
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try
        If Not keyFound Then
            Return False
        End If
        seed = CStr(My.Computer.Registry.GetValue(Literals.GetString(78762), Literals.GetString(78858), Nothing))
        serialKey = CStr(My.Computer.Registry.GetValue(Literals.GetString(78884), Literals.GetString(78980), Nothing))
        activationCode = CStr(My.Computer.Registry.GetValue(Literals.GetString(79010), Literals.GetString(79106), Nothing))
        If Not MatchesKey(seed, serialKey, activationCode) Then
            Return False
        End If
        _isActivated = True
        Return True
    End Function

    Public Function FindKeyIndex(ByVal key As Object) As Integer
        For i As Integer = 0 To CType(ColumnNames, Array).Length - 1
            If CStr(CType(ColumnNames, Object())(i)) = CStr(key) Then
                Return i
            End If
        Next
        Return 0
    End Function

    Public Function CountKeyMatches(ByVal key As Object) As Integer
        For i As Integer = 0 To CType(DefaultValues, Array).Length - 1
            If CStr(CType(DefaultValues, Object())(i)) = CStr(key) Then
                Return i
            End If
        Next
        Return 0
    End Function
#End Region

#Region "SERIAL functions"
    Public Sub HandleDeviceCommand(ByVal source As Object, ByVal portIndex As Integer, ByVal command As Object, ByVal appendChecksum As Boolean)
        Dim mainForm As FenteNix.frmMain
        Dim portName As String
        Dim message As String
        Dim row As FenteNix.dsSettings.dtUDPsettingsRow
        Dim address As IPAddress
        Dim target As IPEndPoint
        Dim udpSocket As Socket
        Dim data As Byte()
        Dim port As SerialPort
        Dim state As ConnectionState

        If appendChecksum Then
            command = command & Literals.GetString(79130)
            command = command & BuildChecksumString(command)
        End If
        command = command & Literals.GetString(79136)

        If Not _isActivated Then
            _retryCount += 1
            If _retryCount > _maxRetries Then
                Application.Exit()
                Return
            End If
        End If

        If portIndex <> 9999 Then
            If Not CallByName(CommandQueue(portIndex), Literals.GetString(79152), CallType.Get) Then
                If OpenPort(portIndex, source) = False Then
                    Return
                End If
            End If
            port = CType(CommandQueue(portIndex), SerialPort)
            ReleaseResource(port)
            state = New ConnectionState()
            state.Port = port
            state.Command = CStr(command)
            ListenerTarget.Add(state)
            BytesRemaining += Len(command)
            If Not bgwSend.IsBusy Then
                Try
                    bgwSend.WorkerReportsProgress = True
                    My.Forms.frmMain.lblStatus.Text = Literals.GetString(79168)
                    My.Forms.frmMain.lblActivity.Text = Literals.GetString(79244)
                    bgwSend.RunWorkerAsync()
                Catch ex As Exception
                End Try
            End If
        Else
            Try
                If Timeout.Rows.Count > 0 Then
                    row = CType(Timeout.Rows(0), FenteNix.dsSettings.dtUDPsettingsRow)
                    udpSocket = New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp)
                    address = IPAddress.Parse(row.IP)
                    data = Encoding.ASCII.GetBytes(CStr(command))
                    target = New IPEndPoint(address, CInt(row.Port))
                    udpSocket.SendTo(data, target)
                    udpSocket.Close()
                End If
            Catch ex As SocketException
                command = ex.Message & Literals.GetString(79144)
            Finally
                If udpSocket IsNot Nothing Then udpSocket.Close()
            End Try
        End If

        If portIndex <> 9999 Then
            portName = CStr(CallByName(CommandQueue(portIndex), Literals.GetString(79272), CallType.Get))
        Else
            portName = Literals.GetString(79262)
        End If
        message = CStr(source) & Literals.GetString(79292) & portName & Literals.GetString(79304) & CStr(command)
        mainForm = CType(My.Application.OpenForms(Literals.GetString(79312)), FenteNix.frmMain)
        mainForm.Invoke(New TraceWriteCallback(AddressOf mainForm.WriteToTrace), New Object() {message, Color.Blue})
    End Sub

    Public Function BuildChecksumString(ByVal text As Object) As String
        Dim c As Char
        Dim checksum As Integer
        Dim sentence As String
        sentence = CStr(text)
        For i As Integer = 0 To Len(sentence) - 1
            c = sentence.Chars(i)
            Select Case c
                Case "$"c, "!"c
                Case "*"c
                    Exit For
                Case Else
                    If checksum <> 0 Then
                        checksum = checksum Xor Asc(c)
                    Else
                        checksum = Asc(c)
                    End If
            End Select
        Next
        Return checksum.ToString(Literals.GetString(79330))
    End Function

    Private Function ComputeXorHash(ByVal text As Object) As String
        Dim checksum As Integer
        Dim i As Integer
        Dim hash As String
        text = text & Literals.GetString(79338)
        i = 2
        checksum = 0
        Do While Mid(text, i, 1) <> Literals.GetString(79344)
            checksum = checksum Xor Asc(Mid(text, i, 1))
            i += 1
        Loop
        hash = checksum.ToString(Literals.GetString(79350))
        Return text & hash
    End Function
#End Region

End Module
End Namespace
