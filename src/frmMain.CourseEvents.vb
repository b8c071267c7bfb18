' Keeps a course heading in step across a numeric box, a course slider, a shared rate setting and
' a field inside the active tabbed document. The numeric box's change handler wraps the value into
' the 0–359 range and then fans it out to those targets. Slider scrolling feeds values back into
' the numeric box, so either control can drive the other. Which document field is touched depends
' on the active document's tag. Each field either takes the course value or, if it does not accept
' values, hands its own text back to the course control.
#Region "frmMain"

Partial Public Class frmMain
    Inherits Form

#Region " ControlEvents "

    ''' <summary>
    ''' Runs on every change of the course box. All the late-bound reads and writes below go through
    ''' the same string-table property name on the sender, so they act on one property of the
    ''' sending control.
    ''' </summary>
    Private Sub HandleValueChanged(sender As Object, e As EventArgs) Handles nudCourse.ValueChanged
        Dim numericValue As Decimal

        ' Wraps the heading rather than clamping it: anything above 359 becomes 0 and anything
        ' below 0 becomes 359. For example, stepping up from 359 to 360 gives 0, and stepping down
        ' from 0 to -1 gives 359. The wrap must come before the fan-out below so every target sees
        ' an in-range value.
        If ConditionalGreater(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing), 359, False) Then
            LateSetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {0}, Nothing, Nothing)
        End If
        If ConditionalLess(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing), 0, False) Then
            LateSetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {359}, Nothing, Nothing)
        End If

        ' The property is re-read after the wrap, so the slider gets the corrected value, such as
        ' 0 rather than 360. It is converted to an integer because a slider position is
        ' whole-numbered.
        SetTrackBarValue(GetCourseTrackBar(Me), ObjectToInteger(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing)))
        ' The same corrected value, kept as a decimal, is stored in a shared static on the angle
        ' converter. Any code reading that value elsewhere sees the latest course.
        Astronomy.AngleConverter.ReadRate = ObjectToDecimal(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing))

        ' The document sync runs only when a tabbed document is active. The tag tests below are
        ' separate Ifs, not an ElseIf chain, so each one is evaluated against the same tag in
        ' turn.
        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)) IsNot Nothing Then

            ' For this tag, the field sits one container level down inside the document. If either
            ' lookup finds nothing, the branch quietly does nothing.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8330), False) Then
                Try
                    Dim panel As Control = CType(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8340)), Control)
                    If panel IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(panel), StringTable.Strings2.GetString(8362)), Control)
                        If field IsNot Nothing Then
                            ' AcceptsValue picks the direction of sync. If true, the course value
                            ' is written into the field as text. Otherwise the field's text is
                            ' parsed as an integer and pushed into the course control, so the
                            ' document value wins over the box.
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ' For this tag, the field is two container levels down. The outer lookup is not
            ' null-checked, so a missing first container ends up in the Catch rather than the null
            ' test.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(13288), False) Then
                Try
                    Dim group As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(13306)), Control)
                    If group IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(10952)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ' Same shape as the previous branch, with a different inner group name but the same
            ' field name.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(12898), False) Then
                Try
                    Dim group As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(10910)), Control)
                    If group IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(10952)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ' For this tag, the course value is not routed through AcceptsValue. It is always
            ' written as text into a control found directly on the document.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(20886), False) Then
                Try
                    Dim display As Object = GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8362))
                    numericValue = GetNumericUpDownValue(CType(sender, NumericUpDown))
                    ' ToString uses the current culture's decimal format. That text then passes
                    ' through a string-table substitution before it is shown, so the displayed
                    ' text can differ from the raw decimal formatting.
                    SetControlText(display, ReplaceText(numericValue.ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                Catch ex As Exception
                End Try
            End If

            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(36856), False) Then
                Try
                    ' The target control here is three container levels down, and only the final
                    ' lookup result is used. A missing intermediate container surfaces as an
                    ' exception caught below.
                    Dim display As Object = GetControlByName(GetControls(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(13306))), StringTable.Strings2.GetString(38286))
                    numericValue = GetNumericUpDownValue(CType(sender, NumericUpDown))
                    SetControlText(display, ReplaceText(numericValue.ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                Catch ex As Exception
                End Try
            End If

            ' For this tag, one group holds two fields, and each is synced independently by the
            ' same AcceptsValue rule.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(6632), False) Then
                Try
                    Dim group As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(56914))), StringTable.Strings2.GetString(202)), Control)
                    If group IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(1900)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                        ' The second field is looked up in the same group after the first is
                        ' handled. If both fields decline values, the course control is set twice,
                        ' and the second field's parsed text is the value that remains.
                        field = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(1736)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ' This branch uses the same two-field pattern as the one above, but with a different
            ' inner group.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(9696), False) Then
                Try
                    Dim group As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(56914))), StringTable.Strings2.GetString(8446)), Control)
                    If group IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(1900)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                        field = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(1736)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ' This branch uses the same group as the previous branch but syncs only the first
            ' field. The second field is left untouched for this tag.
            If ConditionalEqual(GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(48226), False) Then
                Try
                    Dim group As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(56914))), StringTable.Strings2.GetString(8446)), Control)
                    If group IsNot Nothing Then
                        Dim field As Control = CType(GetControlByName(GetControls(group), StringTable.Strings2.GetString(1900)), Control)
                        If field IsNot Nothing Then
                            If AcceptsValue(field) Then
                                SetControlText(field, DecimalToText(GetNumericUpDownValue(CType(sender, NumericUpDown))))
                            Else
                                SetNumericValue(GetCourseControl(Me), ParseInteger(GetControlText(field)))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' This is the slider-to-box half of the two-way link. Scrolling the course slider copies its
    ''' position into the course box, whose change handler then wraps it and fans it out as above.
    ''' </summary>
    Private Sub ShowCourseValue(sender As Object, e As EventArgs) Handles trbCourse.Scroll
        SetNumericValue(GetCourseControl(Me), ObjectToDecimal(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing)))
    End Sub

    ''' <summary>
    ''' The rudder slider is linked to its own numeric control in the same way. It does not touch
    ''' the course values.
    ''' </summary>
    Private Sub ShowAlternateValue(sender As Object, e As EventArgs) Handles trbRudder.Scroll
        SetNumericValue(GetRudderControl(Me), ObjectToDecimal(LateGetProperty(sender, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing)))
    End Sub

#End Region ' ControlEvents

End Class

#End Region
