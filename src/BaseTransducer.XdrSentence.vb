Partial Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Despite its name, this handler runs on every timer tick, not on a button click.
    ''' </summary>
    Private Sub OnStartButtonClick(sender As Object, e As EventArgs) Handles timerTransducer.Tick
        Dim s As String
        Dim ae As System.Text.StringBuilder
        s = String.Empty
        ' When ChkXdr is unchecked, nothing is built and ApplyHelperOperation is not called for
        ' this tick.
        If IsCheckBoxChecked(GetChkXdr(Me)) Then
            ae = New System.Text.StringBuilder()
            ' The prefix comes from one of three sources: the user's StrP text when optP is
            ' selected, string 43512 when optNative is selected, or string 34798 otherwise.
            If IsRadioChecked(GetOptP(Me)) Then
                AppendText(ae, GetTextBoxText(GetStrP(Me)))
            ElseIf IsRadioChecked(GetOptNative(Me)) Then
                AppendText(ae, StringTable.Strings2.GetString(43512))
            Else
                AppendText(ae, StringTable.Strings2.GetString(34798))
            End If
            ' String 52058 always follows the prefix, whether or not any sensor group is active.
            AppendText(ae, StringTable.Strings2.GetString(52058))

            ' Each active group adds five fields, each preceded by string 7012: the first
            ' character of the type combo, the formatted value, the unit character, and the ID.
            ' With no group active, the record is only the prefix plus string 52058.
            If IsCheckBoxChecked(GetS1Active(Me)) Then
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, GetTextSubstring(GetComboBoxText(GetS1TypeCombo(Me)), 1, 1))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                ' The value is formatted with pattern 53828, and then every occurrence of string
                ' 7012 in it is replaced by string 7018. The replace starts at position 1 with no
                ' count limit (-1) and uses binary comparison, so the number does not carry the
                ' field separator unchanged.
                AppendText(ae, ReplaceText(FormatText(GetNumericValue(GetUdS1Value(Me)), StringTable.Strings2.GetString(53828)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                ' The unit character is appended only when the first four characters of the unit
                ' combo differ from string 16700. On a match, the unit field stays empty between
                ' two separators.
                If CompareTextValues(GetTextSubstring(GetComboBoxText(GetS1UnitCombo(Me)), 1, 4), StringTable.Strings2.GetString(16700), False) <> 0 Then
                    AppendText(ae, GetTextSubstring(GetComboBoxText(GetS1UnitCombo(Me)), 1, 1))
                End If
                AppendText(ae, StringTable.Strings2.GetString(7012))
                ' An empty ID box falls back to a default string for that group. The defaults are
                ' 11214, 11220, 29158 and 29164 for groups 1 to 4.
                If CompareTextValues(GetTextBoxText(GetS1IdBox(Me)), "", False) = 0 Then
                    AppendText(ae, StringTable.Strings2.GetString(11214))
                Else
                    AppendText(ae, GetTextBoxText(GetS1IdBox(Me)))
                End If
            End If

            ' Groups 2 to 4 repeat group 1's steps with their own controls and default ID, always
            ' in this fixed order.
            If IsCheckBoxChecked(GetS2Active(Me)) Then
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, GetTextSubstring(GetComboBoxText(GetS2TypeCombo(Me)), 1, 1))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, ReplaceText(FormatText(GetNumericValue(GetUdS2Value(Me)), StringTable.Strings2.GetString(53828)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextSubstring(GetComboBoxText(GetS2UnitCombo(Me)), 1, 4), StringTable.Strings2.GetString(16700), False) <> 0 Then
                    AppendText(ae, GetTextSubstring(GetComboBoxText(GetS2UnitCombo(Me)), 1, 1))
                End If
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextBoxText(GetS2IdBox(Me)), "", False) = 0 Then
                    AppendText(ae, StringTable.Strings2.GetString(11220))
                Else
                    AppendText(ae, GetTextBoxText(GetS2IdBox(Me)))
                End If
            End If

            If IsCheckBoxChecked(GetS3Active(Me)) Then
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, GetTextSubstring(GetComboBoxText(GetS3TypeCombo(Me)), 1, 1))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, ReplaceText(FormatText(GetNumericValue(GetUdS3Value(Me)), StringTable.Strings2.GetString(53828)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextSubstring(GetComboBoxText(GetS3UnitCombo(Me)), 1, 4), StringTable.Strings2.GetString(16700), False) <> 0 Then
                    AppendText(ae, GetTextSubstring(GetComboBoxText(GetS3UnitCombo(Me)), 1, 1))
                End If
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextBoxText(GetTbS3Id(Me)), "", False) = 0 Then
                    AppendText(ae, StringTable.Strings2.GetString(29158))
                Else
                    AppendText(ae, GetTextBoxText(GetTbS3Id(Me)))
                End If
            End If

            If IsCheckBoxChecked(GetChkS4Active(Me)) Then
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, GetTextSubstring(GetComboBoxText(GetCmbS4Type(Me)), 1, 1))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                AppendText(ae, ReplaceText(FormatText(GetNumericValue(GetUdS4Value(Me)), StringTable.Strings2.GetString(53828)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextSubstring(GetComboBoxText(GetCmbS4Unit(Me)), 1, 4), StringTable.Strings2.GetString(16700), False) <> 0 Then
                    AppendText(ae, GetTextSubstring(GetComboBoxText(GetCmbS4Unit(Me)), 1, 1))
                End If
                AppendText(ae, StringTable.Strings2.GetString(7012))
                If CompareTextValues(GetTextBoxText(GetTbS4Id(Me)), "", False) = 0 Then
                    AppendText(ae, StringTable.Strings2.GetString(29164))
                Else
                    AppendText(ae, GetTextBoxText(GetTbS4Id(Me)))
                End If
            End If

            s = CStr(BuildText(ae))
            ' The record is passed along with the tab text, the description, _channelIndex and the
            ' ChkChecksum state. This code does not add a checksum itself.
            ApplyHelperOperation(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _channelIndex, s, IsCheckBoxChecked(GetChkChecksum(Me)))
        End If
    End Sub

    ''' <summary>
    ''' StrP's enabled state follows optP's checked state, so the custom prefix can only be edited
    ''' while it is the selected source.
    ''' </summary>
    Private Sub UpdateButtonStates(sender As Object, e As EventArgs) Handles optP.CheckedChanged
        If IsRadioChecked(GetOptP(Me)) Then
            SetControlEnabled(GetStrP(Me), True)
        Else
            SetControlEnabled(GetStrP(Me), False)
        End If
    End Sub
End Class
