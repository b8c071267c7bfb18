' Keeps the velocity numeric input, its trackbar and the open document's own value field in step,
' and zeroes the rudder inputs on request. When the numeric value changes, its handler copies the
' value to the velocity trackbar and to the shared Astronomy.AngleConverter.WriteRate. It then
' checks the active tabbed document's Tag against several string-table entries and writes the
' value into a text control reached by name inside that document. Scrolling the trackbar pushes
' its position back to the velocity control. Properties of the sender are read late-bound through
' CallByName, with property names taken from the string table.
Partial Public Class frmMain
    Inherits Form

    Private Sub VelocityValueChanged(sender As Object, e As EventArgs) Handles nudVelocity.ValueChanged
        Dim valueBox As Control

        ' CInt rounds a fractional Decimal to the nearest integer, with halves going to the even
        ' number, so 2.5 gives 2. A result outside the trackbar's Minimum..Maximum range throws
        ' here, before WriteRate is set.
        GetVelocityTrackBar(Me).Value = CInt(CallByName(sender, StringTable.Strings2.GetString(13274), CallType.Get))

        ' This Decimal is stored before the document checks, so WriteRate changes even when no
        ' document is open.
        Astronomy.AngleConverter.WriteRate = CDec(CallByName(sender, StringTable.Strings2.GetString(53258), CallType.Get))

        ' Without an active document the Tag comparisons below would dereference Nothing, so the
        ' handler stops here. The trackbar and WriteRate updates above still stand.
        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)) Is Nothing Then Exit Sub

        ' Each Tag test is a separate If, not ElseIf, so every test runs and each re-fetches the
        ' active document. Every block swallows any exception, so a missing child along a name
        ' path is skipped silently. A missing child makes Controls(name) return Nothing, and the
        ' next lookup then fails.
        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(8330) Then
            Try
                Dim container As Control = GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(8340))
                If container IsNot Nothing Then
                    valueBox = container.Controls(StringTable.Strings2.GetString(8382))
                    If valueBox IsNot Nothing Then
                        ' CStr formats the Decimal with the current culture.
                        valueBox.Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(20886) Then
            Try
                ' Unlike the CStr branches, this text passes through Replace, which swaps one
                ' string-table entry for another in the value's ToString output.
                GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(8382)).Text = Replace(DirectCast(sender, NumericUpDown).Value.ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(36856) Then
            Try
                ' The control path here is three named levels deep, and a missing level at any
                ' depth ends in the empty Catch.
                GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(13306)).Controls(StringTable.Strings2.GetString(38182)).Text = Replace(DirectCast(sender, NumericUpDown).Value.ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018))
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(6632) Then
            Try
                ' Only the panel and value box are null-checked. If the outer container is
                ' missing, its dereference throws and the Catch absorbs it.
                Dim panel As Control = GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(202))
                If panel IsNot Nothing Then
                    valueBox = panel.Controls(StringTable.Strings2.GetString(1848))
                    If valueBox IsNot Nothing Then
                        valueBox.Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(9696) Then
            Try
                ' This tag and the next one use the same container, panel and box names, so those
                ' two document kinds share one layout.
                Dim panel As Control = GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446))
                If panel IsNot Nothing Then
                    valueBox = panel.Controls(StringTable.Strings2.GetString(1848))
                    If valueBox IsNot Nothing Then
                        valueBox.Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(48226) Then
            Try
                Dim panel As Control = GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(56914)).Controls(StringTable.Strings2.GetString(8446))
                If panel IsNot Nothing Then
                    valueBox = panel.Controls(StringTable.Strings2.GetString(1848))
                    If valueBox IsNot Nothing Then
                        valueBox.Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Tag = StringTable.Strings2.GetString(20578) Then
            Try
                Dim panel As Control = GetActiveTabbedDocument(InvokeFrmMainOperation(Me)).Controls(StringTable.Strings2.GetString(8340)).Controls(StringTable.Strings2.GetString(24898))
                If panel IsNot Nothing Then
                    valueBox = panel.Controls(StringTable.Strings2.GetString(41832))
                    If valueBox IsNot Nothing Then
                        valueBox.Text = CStr(DirectCast(sender, NumericUpDown).Value)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SendValueMessage(sender As Object, e As EventArgs) Handles trbVelocity.Scroll
        ' The trackbar position is converted to Decimal and carried to the numeric control.
        ' Setting Value raises that control's ValueChanged only when the value actually differs,
        ' and it throws if the value is outside the control's range.
        GetVelocityControl(Me).Value = CDec(CallByName(sender, StringTable.Strings2.GetString(13274), CallType.Get))
    End Sub

    Private Sub ResetValues(sender As Object, e As EventArgs) Handles chkRudderZero.CheckedChanged
        ' Only a true value acts, so clearing the check box leaves the rudder untouched. The
        ' trackbar and the numeric control are both zeroed so that they agree.
        If CBool(CallByName(sender, StringTable.Strings2.GetString(57344), CallType.Get)) Then
            GetRudderTrackBar(Me).Value = 0
            GetRudderControl(Me).Value = Decimal.Zero
        End If
    End Sub

End Class
