' On each tick of timerAttitude, builds one or two text sentences from the form's heading, roll,
' pitch, heave, accuracy, quality and status controls. Each sentence goes to SendSentence with the
' tab title, host text, _listenPort and checksum choice. An optional link step runs first and
' copies the heading from another docked document into udHeading, so every sentence built in that
' tick uses the linked value. The layout is chosen by matching cboSentence.Text against table
' strings, and a type that matches no case sends nothing on that tick.
Imports TD.SandDock
Imports System.Text

Partial Public Class BaseAttitude
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Every tick rebuilds the text from the controls' current values, so edits take effect on the
    ''' next tick. The only state carried between ticks is chkLink's checked state.
    ''' </summary>
    Private Sub BuildDockReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerAttitude.Tick
        Dim Found As Boolean
        Dim Heading As Double
        Dim strData As String
        Dim strType As String
        Dim sb As StringBuilder
        Dim dtNow As Date
        Dim strTime As String
        Dim sb2 As StringBuilder, sb3 As StringBuilder, sb4 As StringBuilder

        ' Found stays False unless the link search below finds its source, and that result decides
        ' whether the link stays on.
        Found = False

        If chkLink.Checked Then
            ' Mid with a length of 7 returns the whole text when it is shorter, so a short source
            ' name fails the comparison instead of throwing.
            If Mid(cboSource.Text, 1, 7) = StringTable.Strings2.GetString(13288) Then
                ' Only tabbed documents are searched, and the first one whose title equals the
                ' chosen source wins.
                For Each dc As DockControl In MainForm.DockingManager.GetDockControls()
                    If dc.DockSituation = TD.SandDock.DockSituation.Document Then
                        Found = False
                        If dc.Text = cboSource.Text Then
                            With dc
                                ' The heading is reached through three nested lookups by control
                                ' name inside the source document, and the last control is cast to
                                ' NumericUpDown.
                                Heading = CDbl(CType(.Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(10952)), NumericUpDown).Value)
                            End With
                            Found = True
                            ' Writing the linked heading into udHeading makes all later steps read
                            ' one value, whether it was typed or linked.
                            udHeading.Value = CDec(Heading)
                            Exit For
                        End If
                    End If
                Next
            End If
        End If

        ' Writing Found back clears the link when the source prefix does not match or no document
        ' has that title. A closed or renamed source therefore ends the linking instead of being
        ' searched for on every tick.
        chkLink.Checked = Found

        strData = ""
        strType = cboSentence.Text

        Select Case strType
            Case StringTable.Strings2.GetString(10796)
                sb = New StringBuilder
                ' The sentence prefix is user text when optP is checked, and a fixed table string
                ' otherwise.
                If optP.Checked Then
                    sb.Append(strP.Text)
                Else
                    sb.Append(StringTable.Strings2.GetString(13388))
                End If
                sb.Append(StringTable.Strings2.GetString(7012))
                ' The time field uses UTC, so it does not depend on the machine's time zone.
                dtNow = Date.UtcNow
                strTime = dtNow.ToString(StringTable.Strings2.GetString(13404))
                sb.Append(strTime)
                sb.Append(StringTable.Strings2.GetString(7012))
                ' The table string that separates fields is replaced inside the formatted number,
                ' so a number's text cannot add an extra field.
                sb.Append(Replace(udHeading.Value.ToString(StringTable.Strings2.GetString(13430)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(13446))
                ' An extra marker goes in front of positive values only. Zero gets none, and
                ' negative values keep the minus sign that ToString writes.
                If udRoll.Value > 0D Then sb.Append(StringTable.Strings2.GetString(13456))
                sb.Append(Replace(udRoll.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                If udPitch.Value > 0D Then sb.Append(StringTable.Strings2.GetString(13456))
                sb.Append(Replace(udPitch.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                If udHeave.Value > 0D Then sb.Append(StringTable.Strings2.GetString(13456))
                sb.Append(Replace(udHeave.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                ' The accuracy fields use their own format string and never get the positive-value
                ' marker.
                sb.Append(Replace(udRollAccuracy.Value.ToString(StringTable.Strings2.GetString(13478)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                sb.Append(Replace(udPitchAccuracy.Value.ToString(StringTable.Strings2.GetString(13478)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                sb.Append(Replace(udHeaveAccuracy.Value.ToString(StringTable.Strings2.GetString(13478)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb.Append(StringTable.Strings2.GetString(7012))
                ' Quality and status are sent exactly as the combo boxes show them, with no check
                ' or escaping.
                sb.Append(cboQuality.Text)
                sb.Append(StringTable.Strings2.GetString(7012))
                sb.Append(cboStatus.Text)
                strData = sb.ToString()
                SendSentence(Me.Text, txtHost.Text, _listenPort, strData, chkChecksum.Checked)

            ' This sentence type is accepted but builds and sends nothing.
            Case StringTable.Strings2.GetString(13366)

            ' This type sends two separate sentences in order, first heading, pitch and roll, then
            ' heave. Pitch comes before roll here, which is the reverse of the first layout.
            Case StringTable.Strings2.GetString(10814)
                sb2 = New StringBuilder
                If optP.Checked Then
                    sb2.Append(strP.Text)
                Else
                    sb2.Append(StringTable.Strings2.GetString(13492))
                End If
                sb2.Append(StringTable.Strings2.GetString(13506))
                sb2.Append(Replace(udHeading.Value.ToString(StringTable.Strings2.GetString(13430)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb2.Append(StringTable.Strings2.GetString(7012))
                If udPitch.Value > 0D Then sb2.Append(StringTable.Strings2.GetString(13456))
                sb2.Append(Replace(udPitch.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb2.Append(StringTable.Strings2.GetString(7012))
                If udRoll.Value > 0D Then sb2.Append(StringTable.Strings2.GetString(13456))
                sb2.Append(Replace(udRoll.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                strData = sb2.ToString()
                SendSentence(Me.Text, txtHost.Text, _listenPort, strData, chkChecksum.Checked)

                ' The second sentence repeats the prefix choice and ends with a fixed table string
                ' after a separator.
                sb3 = New StringBuilder
                If optP.Checked Then
                    sb3.Append(strP.Text)
                Else
                    sb3.Append(StringTable.Strings2.GetString(13492))
                End If
                sb3.Append(StringTable.Strings2.GetString(13524))
                sb3.Append(Replace(udHeave.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb3.Append(StringTable.Strings2.GetString(7012))
                sb3.Append(StringTable.Strings2.GetString(124))
                strData = sb3.ToString()
                SendSentence(Me.Text, txtHost.Text, _listenPort, strData, chkChecksum.Checked)

            ' This layout writes a fixed table string before each value instead of a plain
            ' separator, and it has no sign markers.
            Case StringTable.Strings2.GetString(10830)
                sb4 = New StringBuilder
                If optP.Checked Then
                    sb4.Append(strP.Text)
                Else
                    sb4.Append(StringTable.Strings2.GetString(13542))
                End If
                sb4.Append(StringTable.Strings2.GetString(13558))
                sb4.Append(Replace(udHeading.Value.ToString(StringTable.Strings2.GetString(13430)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb4.Append(StringTable.Strings2.GetString(13568))
                sb4.Append(Replace(udRoll.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb4.Append(StringTable.Strings2.GetString(13590))
                sb4.Append(Replace(udPitch.Value.ToString(StringTable.Strings2.GetString(13462)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
                sb4.Append(StringTable.Strings2.GetString(13614))
                sb4.Append(cboStatus.Text)
                ' A closing table string follows the status text before the sentence is sent.
                sb4.Append(StringTable.Strings2.GetString(13640))
                strData = sb4.ToString()
                SendSentence(Me.Text, txtHost.Text, _listenPort, strData, chkChecksum.Checked)
        End Select

    End Sub
End Class
