' Binds a tabbed document to one custom instrument, whose settings are stored in a
' custom-instruments table row keyed by the tab text. On load it reads the general settings, lists
' the pending serial ports, and then restores the instrument's saved values into the controls.
' Saving writes the controls back into that row, creating the row if needed, and writes the custom
' sentences to a file whose name is built from the tab text. Changing the selected port refreshes
' a label with that port's parameters.
Imports TD.SandDock
Imports System.IO
Imports System.IO.Ports
Imports System.Text

Partial Public Class BaseCustom
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Set in UpdateUdpSettings from the port combo and used there as an index into PendingPorts.
    ''' </summary>
    Private _instrumentIndex As Integer
    Private _instrumentName As String

    ''' <summary>
    ''' Order matters here: the port combo must be filled before LoadCustomInstruments runs, because
    ''' that method checks a saved index against the combo's item count.
    ''' </summary>
    Private Sub ConnectSerialPort(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the first general-settings row is kept; with zero rows _generalSettings is left
        ' untouched.
        If GetRowCount(GetDataRows(Astronomy.AngleConverter.GeneralSettingsTable)) > 0 Then
            _generalSettings = GetRowAt(GetDataRows(Astronomy.AngleConverter.GeneralSettingsTable), 0)
        End If

        ' Port names are added in PendingPorts order.
        For Each port As SerialPort In Astronomy.AngleConverter.PendingPorts
            AddComboItem(GetComboItems(GetCmbSelectedPort(Me)), GetPortName(port))
        Next
        SetCmbSelectedPort(Me, ResolveExternalValue(GetCmbSelectedPort(Me)))

        LoadCustomInstruments()
    End Sub

    ''' <summary>
    ''' Works in two passes. The first makes sure a row keyed by the tab text exists, and the second
    ''' copies every control into it. RunExternalSequence runs whether or not the copy succeeds.
    ''' </summary>
    Private Sub SaveCustomInstruments()
        Dim found As Boolean
        Dim row As dsInstruments.dtCustomRow

        found = False
        For Each row In GetDataRows(Astronomy.AngleConverter.CustomTable)
            If GetInstrumentId(row) = GetDockTabText(Me) Then
                found = True
                Exit For
            End If
        Next

        If Not found Then
            ' A new row carries only its id until it is added; the second loop then finds it by
            ' that id and fills it.
            row = CreateDataRow(Astronomy.AngleConverter.CustomTable)
            SetInstrumentId(row, GetDockTabText(Me))
            AddDataRow(GetDataRows(Astronomy.AngleConverter.CustomTable), row)
        End If

        Try
            ' Only the first row whose id matches is written, because Exit For stops the loop.
            For Each row In GetDataRows(Astronomy.AngleConverter.CustomTable)
                If GetInstrumentId(row) = GetDockTabText(Me) Then
                    SetInstrumentId(row, GetDockTabText(Me))
                    SetTagText(row, GetTextBoxText(GetTbDesc(Me)))
                    SetBurstModeFlag(row, GetCheckedState(GetChkBurstMode(Me)))
                    SetCheckSumFlag(row, GetCheckedState(GetChkChecksum(Me)))
                    SetSelectedPortIndex(row, GetSelectedIndex(GetCmbSelectedPort(Me)))
                    ' The interval is stored as text; LoadCustomInstruments turns it back into a
                    ' number with CDec.
                    SetIntervalText(row, CStr(GetNumericValue(GetTbInterval(Me))))
                    SetAltText(row, GetTextBoxText(GetTbAlt(Me)))
                    SetCourseText(row, GetTextBoxText(GetTbCourse(Me)))
                    SetVelocityText(row, GetTextBoxText(GetTbVelocity(Me)))
                    SetRudderText(row, GetTextBoxText(GetTbRudder(Me)))
                    SetLatText(row, GetTextBoxText(GetTbLat(Me)))
                    SetLonText(row, GetTextBoxText(GetTbLon(Me)))
                    ' Check states are stored as text and read back with CBool.
                    SetControlCenterText(row, CStr(GetCheckedState(GetChkControlCenter(Me))))
                    SetGpsText(row, CStr(GetCheckedState(GetChkGps(Me))))
                    SetAvailableGpsText(row, GetComboText(GetCmbAvailableGps(Me)))

                    ' Custom sentences go to a separate file named after the tab text. Passing
                    ' False overwrites the file instead of appending. Any exception here is
                    ' shown to the user, and RunExternalSequence still runs.
                    Dim writer As New StreamWriter(GetFullPath(Astronomy.AngleConverter.AppDataDirectory) & StringTable.Strings2.GetString(20918) & GetDockTabText(Me) & StringTable.Strings2.GetString(20946), False)
                    WriteText(writer, GetTextBoxText(GetTbCustomSentences(Me)))
                    CloseWriter(writer)
                    Exit For
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        RunExternalSequence()
    End Sub

    ''' <summary>
    ''' All errors are swallowed by the outer Catch. A failure part way through, such as CDec on bad
    ''' interval text or a missing sentences file, leaves the later controls and the tree as they
    ''' were.
    ''' </summary>
    Private Sub LoadCustomInstruments()
        Try
            For Each row As dsInstruments.dtCustomRow In GetDataRows(Astronomy.AngleConverter.CustomTable)
                If GetInstrumentId(row) = GetDockTabText(Me) Then
                    SetTextBoxText(GetTbDesc(Me), GetTagText(row))
                    SetCheckBoxChecked(GetChkBurstMode(Me), GetBurstModeFlag(row))
                    ' A saved index past the end of the current port list is skipped; for example,
                    ' index 3 with two ports keeps the current selection.
                    If GetSelectedPortIndex(row) < GetCmbSelectedPort(Me).Items.Count Then
                        SetComboSelectedIndex(GetCmbSelectedPort(Me), GetSelectedPortIndex(row))
                    End If
                    SetNumericValue(GetTbInterval(Me), CDec(GetIntervalText(row)))
                    SetCheckBoxChecked(GetChkChecksum(Me), GetCheckSumFlag(row))
                    SetTextBoxText(GetTbAlt(Me), GetAltText(row))
                    SetTextBoxText(GetTbCourse(Me), GetCourseText(row))
                    SetTextBoxText(GetTbVelocity(Me), GetVelocityText(row))
                    SetTextBoxText(GetTbRudder(Me), GetRudderText(row))
                    ' If any of these five steps throws, for example CBool on text that is not
                    ' True or False, all five are reset together: both positions are emptied,
                    ' control center is checked and GPS is unchecked.
                    Try
                        SetTextBoxText(GetTbLat(Me), GetLatitude(row))
                        SetTextBoxText(GetTbLon(Me), GetLongitude(row))
                        SetCheckBoxChecked(GetChkControlCenter(Me), CBool(GetControlCenterText(row)))
                        SetCheckBoxChecked(GetChkGps(Me), CBool(GetGpsText(row)))
                        SetComboText(GetCmbAvailableGps(Me), GetGpsAvailability(row))
                    Catch ex As Exception
                        SetTextBoxText(GetTbLat(Me), "")
                        SetTextBoxText(GetTbLon(Me), "")
                        SetCheckBoxChecked(GetChkControlCenter(Me), True)
                        SetCheckBoxChecked(GetChkGps(Me), False)
                        SetComboText(GetCmbAvailableGps(Me), "")
                    End Try

                    ' Reads the same file path that SaveCustomInstruments writes. Passing True
                    ' lets the reader detect the encoding from a byte order mark.
                    Dim reader As New StreamReader(GetFullPath(Astronomy.AngleConverter.AppDataDirectory) & StringTable.Strings2.GetString(20918) & GetDockTabText(Me) & StringTable.Strings2.GetString(20946), True)
                    SetTextBoxText(GetTbCustomSentences(Me), ReadStreamToEnd(reader))
                    CloseReader(reader)
                    ' Places the caret after the last character without selecting any text.
                    SelectTextRange(GetTbCustomSentences(Me), GetStringLength(GetTextBoxText(GetTbCustomSentences(Me))), 0)

                    ' Only the children of each top-level node are checked; the top-level nodes
                    ' themselves are never removed.
                    For Each node As TreeNode In GetTreeNodes(GetInstrumentsTree(GetMainForm(GetSharedInstance())))
                        RemoveTreeNodes(node)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Walks the children backwards so a removal does not shift the indices still to be visited. It
    ''' then recurses into each child, including a child that was just removed.
    ''' </summary>
    Private Sub RemoveTreeNodes(ByVal parentNode As TreeNode)
        For i As Integer = GetChildTreeNodes(parentNode).Count - 1 To 0 Step -1
            Dim node As TreeNode = GetChildTreeNodes(parentNode)(i)
            ' Only the text before the first space is compared with the tab text, so a node
            ' reading "X extra" matches a tab named "X".
            If SplitByChars(GetNodeText(node), New Char() {" "c})(0) = GetDockTabText(Me) Then
                RemoveTreeNode(node)
            End If
            RemoveTreeNodes(node)
        Next
    End Sub

    Private Sub UpdateUdpSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim udpIndex As Integer
        Dim udpRow As dsSettings.dtUDPsettingsRow
        Dim udpText As StringBuilder
        Dim portText As StringBuilder

        ' Combo text that starts with the string-table prefix selects a UDP settings row rather
        ' than a serial port.
        If StartsWithText(GetComboText(GetCmbSelectedPort(Me)), StringTable.Strings2.GetString(7024)) Then
            If GetStringLength(GetComboText(GetCmbSelectedPort(Me))) > 3 Then
                ' For text longer than three characters, the part from position 4 is parsed with
                ' CInt as the row index; shorter text uses row 0. Text that does not parse throws.
                udpIndex = CInt(GetSubstringFrom(GetComboText(GetCmbSelectedPort(Me)), 4))
            Else
                udpIndex = 0
            End If
            udpRow = GetRowAt(GetDataRows(Astronomy.AngleConverter.UdpSettingsTable), udpIndex)

            ' The label shows the remote address, local port and remote port, joined by one
            ' separator string.
            udpText = New StringBuilder
            AppendText(udpText, GetRemoteAddress(udpRow))
            AppendText(udpText, StringTable.Strings2.GetString(7012))
            AppendText(udpText, GetLocalPort(udpRow))
            AppendText(udpText, StringTable.Strings2.GetString(7012))
            AppendText(udpText, GetRemotePort(udpRow))
            SetLabelText(GetLblPortParameters(Me), BuildString(udpText))
        Else
            ' Reads a property of sender, named by a string-table entry, through late binding and
            ' uses it as the PendingPorts index. Four properties of that port are then read the
            ' same way and joined with the same separator.
            _instrumentIndex = CInt(CallByName(sender, StringTable.Strings2.GetString(7034), CallType.Get))

            portText = New StringBuilder
            AppendText(portText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _instrumentIndex), StringTable.Strings2.GetString(7064), CallType.Get).ToString())
            AppendText(portText, StringTable.Strings2.GetString(7012))
            AppendText(portText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _instrumentIndex), StringTable.Strings2.GetString(7084), CallType.Get).ToString())
            AppendText(portText, StringTable.Strings2.GetString(7012))
            AppendText(portText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _instrumentIndex), StringTable.Strings2.GetString(7104), CallType.Get).ToString())
            AppendText(portText, StringTable.Strings2.GetString(7012))
            AppendText(portText, CallByName(GetListItem(Astronomy.AngleConverter.PendingPorts, _instrumentIndex), StringTable.Strings2.GetString(7120), CallType.Get).ToString())
            SetLabelText(GetLblPortParameters(Me), BuildString(portText))
        End If
    End Sub

End Class
