''' <summary>
''' Binary AIS messages of ITU-R M.1371: the fields of a message are packed into a bit string, most
''' significant bit first, and the bits are armoured six to a character for the payload of an
''' AIVDM / AIVDO sentence.
''' </summary>
Public Class clsBinaryAISMessage

    ''' <summary>
    ''' Message 9, the standard SAR aircraft position report (168 bits). Positions are in 1/10000
    ''' minute (east and north positive), course over ground in 1/10 degree, speed in knots and
    ''' altitude in metres.
    ''' </summary>
    Public Class SarPositionReport
        Public msgid As Byte
        Public repeat As Byte
        Public userid As UInteger
        Public altitude As UShort
        Public sog As UShort
        Public pos_acc As Byte
        Public longitude As Integer
        Public latitude As Integer
        Public cog As Short
        Public utc_sec As Byte
        Public altitudesensor As Byte
        Public spare1 As Byte
        Public dte As Byte
        Public spare2 As Byte
        Public assignedmode As Byte
        Public raim As Byte
        Public commstateflag As Byte
        Public commstate As Integer
    End Class

    ''' <summary>The six-bit armoured payload of a message 9 (28 characters, no fill bits).</summary>
    Public Function Encode_Binary_Message(ByVal report As SarPositionReport) As String
        Dim bits As New System.Text.StringBuilder()

        AppendBits(bits, report.msgid, 6)
        AppendBits(bits, report.repeat, 2)
        AppendBits(bits, report.userid, 30)
        AppendBits(bits, report.altitude, 12)
        AppendBits(bits, report.sog, 10)
        AppendBits(bits, report.pos_acc, 1)
        AppendBits(bits, report.longitude, 28)
        AppendBits(bits, report.latitude, 27)
        AppendBits(bits, report.cog, 12)
        AppendBits(bits, report.utc_sec, 6)
        AppendBits(bits, report.altitudesensor, 1)
        AppendBits(bits, report.spare1, 7)
        AppendBits(bits, report.dte, 1)
        AppendBits(bits, report.spare2, 3)
        AppendBits(bits, report.assignedmode, 1)
        AppendBits(bits, report.raim, 1)
        AppendBits(bits, report.commstateflag, 1)
        AppendBits(bits, report.commstate, 19)

        Return Armour(bits.ToString())
    End Function

    ''' <summary>
    ''' Appends the lowest width bits of the value, most significant first; a negative value gives
    ''' its two's complement in that width.
    ''' </summary>
    Private Shared Sub AppendBits(ByVal bits As System.Text.StringBuilder, ByVal value As Long, ByVal width As Integer)
        For i As Integer = width - 1 To 0 Step -1
            If ((value >> i) And 1L) = 1L Then
                bits.Append("1"c)
            Else
                bits.Append("0"c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Six bits to a character: 0-39 become "0" to "W" (48-87), 40-63 become "`" to "w" (96-119).
    ''' A last group shorter than six bits is filled with zeros.
    ''' </summary>
    Private Shared Function Armour(ByVal bits As String) As String
        Dim payload As New System.Text.StringBuilder()
        Dim value As Integer

        For start As Integer = 0 To bits.Length - 1 Step 6
            value = 0
            For i As Integer = start To start + 5
                value = value * 2
                If i < bits.Length AndAlso bits.Chars(i) = "1"c Then
                    value = value + 1
                End If
            Next
            value = value + 48
            If value > 87 Then
                value = value + 8
            End If
            payload.Append(ChrW(value))
        Next

        Return payload.ToString()
    End Function

End Class
