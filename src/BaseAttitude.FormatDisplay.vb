' Switches the attitude tab's input controls between layouts and enables the P text box only while
' its option is checked. A layout is chosen by matching the format combo box text against four
' localized strings. Each branch then sets the visibility of every accuracy, extra and alternate
' control. Captions of hidden controls are left as an earlier branch set them.
Imports TD
Imports FenteNix.Fader
Imports NemaScripter
Imports FenteNix.Nema
Imports BitStream
Imports System.Drawing.Drawing2D
Imports TD.SandDock
Imports System.Xml.Serialization

Imports System.Resources
Partial Public Class BaseAttitude
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Keeps StrP editable only while optP is checked; unchecking disables it without clearing its
    ''' text.
    ''' </summary>
    Private Sub OptP_CheckedChanged(ByVal e As Object, ByVal o As EventArgs) Handles optP.CheckedChanged
        If OptP.Checked Then
            StrP.Enabled = True
        Else
            StrP.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the cmbManufacturer selection changes but branches on CboFormat's current text;
    ''' text matching none of the four strings leaves every control as it was.
    ''' </summary>
    Private Sub ApplyDisplayState(ByVal e As Object, ByVal o As EventArgs) Handles cmbManufacturer.SelectedIndexChanged
        Dim s As String = CboFormat.Text
        Select Case s
            Case StringTable.Strings2.GetString(13366)
                LblRollAccuracy.Visible = True
                UdRollAccuracy.Visible = True
                LblRollAccuracy.Text = StringTable.Strings2.GetString(13656)
                LblPitchAccuracy.Visible = True
                UdPitchAccuracy.Visible = True
                LblPitchAccuracy.Text = StringTable.Strings2.GetString(13656)
                ' Heave is copied from the heading and locked, so it can't be set separately in
                ' this layout; the copy is taken only when the layout switches, not when the
                ' heading changes later.
                UdHeave.Value = UdHeading.Value
                LblHeave.Text = StringTable.Strings2.GetString(13288)
                UdHeave.Enabled = False
                LblHeaveAccuracy.Visible = True
                UdHeaveAccuracy.Visible = True
                LblHeaveAccuracy.Text = StringTable.Strings2.GetString(13656)
                FieldA.Visible = False
                FieldB.Visible = False
                LblExtra.Text = StringTable.Strings2.GetString(11330)
                LblExtra.Visible = False
                ExtraField.Visible = False
                ' FieldA and FieldB are hidden here, so the alternate fields are moved to their
                ' positions to fill the same spot on the form.
                AltFieldA.Location = FieldA.Location
                AltFieldB.Location = FieldB.Location
                AltFieldA.Visible = True
                AltFieldB.Visible = True
            ' Hides all accuracy and extra controls and makes heave editable again with its normal
            ' caption.
            Case StringTable.Strings2.GetString(10814)
                LblRollAccuracy.Visible = False
                UdRollAccuracy.Visible = False
                LblPitchAccuracy.Visible = False
                UdPitchAccuracy.Visible = False
                LblHeaveAccuracy.Visible = False
                UdHeaveAccuracy.Visible = False
                LblHeave.Text = StringTable.Strings2.GetString(12562)
                UdHeave.Enabled = True
                FieldA.Visible = False
                FieldB.Visible = False
                LblExtra.Visible = False
                ExtraField.Visible = False
                AltFieldA.Visible = False
                AltFieldB.Visible = False
            ' Shows every accuracy control with one shared caption, plus FieldA, FieldB and the
            ' extra field, while the alternate fields stay hidden.
            Case StringTable.Strings2.GetString(10796)
                LblRollAccuracy.Visible = True
                UdRollAccuracy.Visible = True
                LblRollAccuracy.Text = StringTable.Strings2.GetString(12372)
                LblPitchAccuracy.Visible = True
                UdPitchAccuracy.Visible = True
                LblPitchAccuracy.Text = StringTable.Strings2.GetString(12372)
                LblHeaveAccuracy.Visible = True
                UdHeaveAccuracy.Visible = True
                LblHeaveAccuracy.Text = StringTable.Strings2.GetString(12372)
                LblHeave.Text = StringTable.Strings2.GetString(12562)
                UdHeave.Enabled = True
                FieldA.Visible = True
                FieldB.Visible = True
                LblExtra.Text = StringTable.Strings2.GetString(11330)
                LblExtra.Visible = True
                ExtraField.Visible = True
                AltFieldA.Visible = False
                AltFieldB.Visible = False
            Case StringTable.Strings2.GetString(10830)
                LblRollAccuracy.Visible = False
                UdRollAccuracy.Visible = False
                LblPitchAccuracy.Visible = False
                UdPitchAccuracy.Visible = False
                LblHeaveAccuracy.Visible = False
                UdHeaveAccuracy.Visible = False
                LblHeave.Text = StringTable.Strings2.GetString(12562)
                UdHeave.Enabled = True
                FieldA.Visible = False
                FieldB.Visible = False
                LblExtra.Visible = False
                ExtraField.Visible = False
                AltFieldA.Visible = False
                AltFieldB.Visible = False
                ' These assignments override the hides just above, so this branch ends with only
                ' the extra field and its label shown, under a different caption.
                ExtraField.Visible = True
                LblExtra.Text = StringTable.Strings2.GetString(13684)
                LblExtra.Visible = True
        End Select
    End Sub

End Class
