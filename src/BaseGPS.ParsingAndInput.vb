' Fills the UDP log box when a port is picked, splits a comma-separated sentence with an optional
' starred checksum into a fixed record, and checks the two masked degree boxes when they lose
' focus. _sentenceCount links the combo handler to AngleConverter.PendingPorts. The two Validated
' handlers follow the same path. Each normalises separators, parses the text to a Decimal, and
' then either writes it back reformatted or warns with a tooltip and keeps focus in the box,
' depending on AngleConverter.IsCompleted and _suppressUpdates.
Imports System.Text
Imports Astronomy

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set from a property of the combo handler's sender, read by name, and used as the index into
    ''' AngleConverter.PendingPorts.
    ''' </summary>
    Private _sentenceCount As Integer
    ''' <summary>
    ''' When True, both Validated handlers reformat the box even if AngleConverter.IsCompleted is
    ''' set.
    ''' </summary>
    Private _suppressUpdates As Boolean

    ''' <summary>
    ''' Slots filled by ParseRecord. Slots a sentence type does not map stay Nothing, the default
    ''' for a structure's String fields. Text28 holds the text after the first '*'.
    ''' </summary>
    Private Structure ParsedRecord
        Public Text01 As String
        Public Text02 As String
        Public Text03 As String
        Public Text04 As String
        Public Text05 As String
        Public Text06 As String
        Public Text07 As String
        Public Text08 As String
        Public Text09 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
        Public Text17 As String
        Public Text18 As String
        Public Text19 As String
        Public Text20 As String
        Public Text21 As String
        Public Text22 As String
        Public Text23 As String
        Public Text24 As String
        Public Text25 As String
        Public Text26 As String
        Public Text27 As String
        Public Text28 As String
    End Structure

    ''' <summary>
    ''' Parameter e is the sender. A selection starting with string 7024 reads a row of the settings
    ''' table. Any other selection reads four properties of a PendingPorts entry. Either way the
    ''' values are joined with separator 7012.
    ''' </summary>
    Private Sub AppendUdpSettingsLog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim portIndex As Integer
        Dim drSettings As dsSettings.dtUDPsettingsRow
        Dim sReadyData As StringBuilder
        Dim dtUDPdata As StringBuilder
        If Not GetCmbSelectedPort(Me).Text.StartsWith(StringTable.Strings2.GetString(7024)) Then
            ' CallByName resolves the property at run time, so a sender without it fails here, not
            ' at compile time.
            _sentenceCount = CInt(CallByName(e, StringTable.Strings2.GetString(7034), CallType.Get))
            dtUDPdata = New StringBuilder
            dtUDPdata.Append(CallByName(AngleConverter.PendingPorts(_sentenceCount), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            dtUDPdata.Append(StringTable.Strings2.GetString(7012))
            dtUDPdata.Append(CallByName(AngleConverter.PendingPorts(_sentenceCount), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            dtUDPdata.Append(StringTable.Strings2.GetString(7012))
            dtUDPdata.Append(CallByName(AngleConverter.PendingPorts(_sentenceCount), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            dtUDPdata.Append(StringTable.Strings2.GetString(7012))
            dtUDPdata.Append(CallByName(AngleConverter.PendingPorts(_sentenceCount), StringTable.Strings2.GetString(7120), CallType.Get).ToString())
            GetTxtUdpLog(Me).Text = dtUDPdata.ToString()
        Else
            ' The row index is the text after the third character. For example, "abc12" gives Mid
            ' = "12", so row 12. Text of three characters or fewer gives row 0. A non-numeric
            ' remainder makes CInt throw.
            If Len(GetCmbSelectedPort(Me).Text) > 3 Then
                portIndex = CInt(Mid(GetCmbSelectedPort(Me).Text, 4))
            Else
                portIndex = 0
            End If
            drSettings = CType(GetDataRowAt(GetTableRows(AngleConverter.UdpSettingsTable), portIndex), dsSettings.dtUDPsettingsRow)
            sReadyData = New StringBuilder
            sReadyData.Append(drSettings.Description)
            sReadyData.Append(StringTable.Strings2.GetString(7012))
            sReadyData.Append(drSettings.IPaddress)
            sReadyData.Append(StringTable.Strings2.GetString(7012))
            sReadyData.Append(drSettings.Port)
            GetTxtUdpLog(Me).Text = sReadyData.ToString()
        End If
    End Sub

    ' parse NMEA message
    Private Function ParseRecord(ByVal e As String) As ParsedRecord
        ' Splitting on commas always yields at least one element, so index 0 and the last index
        ' exist even for an empty string.
        Dim record As New ParsedRecord
        ' parse data
        Dim arrSegment() As String = e.Split(","c)
        ' checksum
        Dim s() As String = arrSegment(arrSegment.Length - 1).Split("*"c)  ' check if checksum is present
        ' For example, "X,1,2*4F" gives a last field of "2*4F", so Text28 = "4F" and the field
        ' becomes "2". The checksum is only stored, not compared with the data. Text after a
        ' second '*' is dropped.
        If s.Length > 1 Then
            record.Text28 = s(1)
            arrSegment(arrSegment.Length - 1) = s(0)
        Else
            record.Text28 = ""
        End If
        ' The first case reads indices up to 11, so it needs at least 12 fields. The second needs
        ' at least 6. Fewer fields raise IndexOutOfRangeException.
        Select Case arrSegment(0)
            Case StringTable.Strings2.GetString(33588)
                record.Text03 = arrSegment(1)
                record.Text04 = arrSegment(2)
                record.Text05 = arrSegment(3)
                record.Text06 = arrSegment(4)
                record.Text07 = arrSegment(5)
                record.Text08 = arrSegment(6)
                record.Text24 = arrSegment(7)
                record.Text25 = arrSegment(8)
                ' Fields are not stored in slot order: field 9 goes to Text02, while fields 7 and
                ' 8 go to Text24 and Text25.
                record.Text02 = arrSegment(9)
                record.Text26 = arrSegment(10)
                record.Text27 = arrSegment(11)
            Case StringTable.Strings2.GetString(33604)
                record.Text16 = arrSegment(1)
                record.Text17 = arrSegment(2)
                record.Text18 = arrSegment(3)
                record.Text19 = arrSegment(4)
                record.Text15 = arrSegment(5)
            ' Unrecognised sentences blank 26 slots. Text19 stays Nothing and Text28 keeps any
            ' checksum found above.
            Case Else
                record.Text25 = ""
                record.Text15 = ""
                record.Text23 = ""
                record.Text21 = ""
                record.Text16 = ""
                record.Text18 = ""
                record.Text17 = ""
                record.Text20 = ""
                record.Text22 = ""
                record.Text02 = ""
                record.Text09 = ""
                record.Text03 = ""
                record.Text04 = ""
                record.Text11 = ""
                record.Text05 = ""
                record.Text07 = ""
                record.Text26 = ""
                record.Text27 = ""
                record.Text06 = ""
                record.Text10 = ""
                record.Text14 = ""
                record.Text01 = ""
                record.Text24 = ""
                record.Text13 = ""
                record.Text08 = ""
                record.Text12 = ""
        End Select
        Return record
    End Function

    ''' <summary>
    ''' Every occurrence of string 6750 is replaced by 7006 (start 1, all matches, case-sensitive).
    ''' Then characters 4 and 14 are forced back to 6750. The Mid statement needs the text to be at
    ''' least 14 characters long.
    ''' </summary>
    Private Sub RefreshGpsStatus(ByVal e As System.Object, ByVal o As System.EventArgs) Handles DegreesInputBox1.Validated
        Dim lon As Decimal
        Dim sLon As String
        sLon = Replace(GetMaskedTextBoxText(GetDegreesInputBox1(Me)), StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006), 1, -1, CompareMethod.Binary)
        Mid(sLon, 4, 1) = StringTable.Strings2.GetString(6750)
        Mid(sLon, 14, 1) = StringTable.Strings2.GetString(6750)
        lon = ParseExternalDecimal(sLon)
        ' And does not short-circuit, so both operands are evaluated. The warning stays for 5000
        ' ms and focus is sent back, which keeps the user in the box. Otherwise the parsed value
        ' is written back, normalising what was typed.
        If AngleConverter.IsCompleted And Not _suppressUpdates Then
            GetToolTip(Me).ToolTipTitle = StringTable.Strings2.GetString(7140)
            GetToolTip(Me).Show(StringTable.Strings2.GetString(7188), GetDegreesInputBox1(Me), 5000)
            GetDegreesInputBox1(Me).Focus()
            GetToolTip(Me).ToolTipTitle = ""
        Else
            SetMaskedTextBoxText(GetDegreesInputBox1(Me), FormatExternalDecimal(lon))
        End If
    End Sub

    ''' <summary>
    ''' Puts the caret at the start of the mask when the box gains focus.
    ''' </summary>
    Private Sub ResetGpsTimer(ByVal e As System.Object, ByVal o As System.EventArgs) Handles DegreesInputBox1.Enter
        GetDegreesInputBox1(Me).SelectionStart = 0
    End Sub

    Private Sub ResetPeerTimer(ByVal e As System.Object, ByVal o As System.EventArgs) Handles DegreesInputBox2.Enter
        GetDegreesInputBox2(Me).SelectionStart = 0
    End Sub

    ''' <summary>
    ''' Mirrors the first box's handler, but fixes characters 5 and 15 and uses ReadExternalDecimal
    ''' and WrapExternalDecimal with message 7292. The text must be at least 15 characters long.
    ''' </summary>
    Private Sub RefreshPeerStatus(ByVal e As System.Object, ByVal o As System.EventArgs) Handles DegreesInputBox2.Validated
        Dim lat As Decimal
        Dim sLat As String
        sLat = Replace(GetMaskedTextBoxText(GetDegreesInputBox2(Me)), StringTable.Strings2.GetString(6750), StringTable.Strings2.GetString(7006), 1, -1, CompareMethod.Binary)
        Mid(sLat, 5, 1) = StringTable.Strings2.GetString(6750)
        Mid(sLat, 15, 1) = StringTable.Strings2.GetString(6750)
        lat = ReadExternalDecimal(sLat)
        If AngleConverter.IsCompleted And Not _suppressUpdates Then
            GetToolTip(Me).ToolTipTitle = StringTable.Strings2.GetString(7140)
            GetToolTip(Me).Show(StringTable.Strings2.GetString(7292), GetDegreesInputBox2(Me), 5000)
            GetDegreesInputBox2(Me).Focus()
            GetToolTip(Me).ToolTipTitle = ""
        Else
            SetMaskedTextBoxText(GetDegreesInputBox2(Me), WrapExternalDecimal(lat))
        End If
    End Sub

    ''' <summary>
    ''' Shared by both degree boxes. Suppressing Space stops it from being entered into the masks.
    ''' </summary>
    Private Sub HandleSpaceKeyDown(ByVal e As System.Object, ByVal o As System.Windows.Forms.KeyEventArgs) Handles DegreesInputBox1.KeyDown, DegreesInputBox2.KeyDown
        If o.KeyCode = Keys.Space Then
            o.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles the label. Any text other than string 26258, including a third value, becomes 26258.
    ''' Only 26258 switches to 26252.
    ''' </summary>
    Private Sub UpdateConnectionLabel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles lblEW.Click
        If GetLabelText(GetLblEw(Me)) <> StringTable.Strings2.GetString(26258) Then
            GetLblEw(Me).Text = StringTable.Strings2.GetString(26258)
        Else
            GetLblEw(Me).Text = StringTable.Strings2.GetString(26252)
        End If
    End Sub

End Class
