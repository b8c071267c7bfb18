' Shared definitions: a delegate that hands a message and a color to a logging routine, and plain
' data structures for a parsed message, a decimal minimum/maximum range, and a labeled serial
' port.
Imports FenteNix
Imports System.Runtime.InteropServices

Namespace Global.Astronomy
Partial Friend Module AngleConverter

#Region "Definitions"

    Public Delegate Sub LogMessageHandler(ByVal strMessage As String, ByVal color As Color)

    <StructLayout(LayoutKind.Sequential)> _
    Private Structure MessageRecord
        Public Address As String
        Public Host As String
        Public Port As Integer
        Public Payload As String
        Public IsValid As Boolean
    End Structure

	<StructLayout(LayoutKind.Sequential)> _
	Public Structure ConversionResult
		''' <summary>
		''' Dim inside a Structure declares a Public field, so both bounds are readable and writable
		''' outside the module.
		''' </summary>
		Dim Minimum As Decimal
		Dim Maximum As Decimal
	End Structure

    Private Structure PortState
        Public Connection As System.IO.Ports.SerialPort
        Public Label As String
        Public Description As String
    End Structure

#End Region

End Module
End Namespace
