' Removes instrument entries and switches logging on and off for the main form. ParseSentence
' takes a sentence's three-character prefix, picks one of the AngleConverter instrument tables
' with it, removes the row whose ID equals the whole sentence, then saves. ToggleLogging keeps the
' playback toolbar button and menu item disabled while logging is on, and closes the shared log
' writer when logging is switched off. Both playback controls lead to ConfirmClose.
Imports Astronomy

Partial Public Class frmMain
    Inherits Form

#Region "Private variables"

    ''' <summary>
    ''' Shared log writer. ToggleLogging closes it and sets it to Nothing when logging is switched
    ''' off.
    ''' </summary>
    Private _logWriter As IO.StreamWriter

#End Region

#Region "Form Events"

    ''' <summary>
    ''' The whole sentence is the row key: only a row whose ID equals the full sentence, not just
    ''' its prefix, is removed. A sentence whose prefix matches no case removes nothing.
    ''' </summary>
    Private Sub ParseSentence(ByVal sentence As String)

        ' Mid is 1-based, so this takes characters 1 to 3. A shorter sentence yields a shorter
        ' prefix that matches none of the cases.
        Dim prefix As String = Mid(sentence, 1, 3)

        ' Each case compares the prefix with a string-table entry and selects the matching typed
        ' table. Every branch then runs the same find-and-remove loop.
        Select Case prefix
            Case StringTable.Strings2.GetString(44110)
                For Each row As dsInstruments.dtWeatherRow In AngleConverter.WeatherTable.Rows
                    ' Only the first matching row is removed, so a duplicate ID leaves later
                    ' copies in place.
                    If row.ID = sentence Then
                        ' The collection being enumerated changes here. Exit For leaves at once so
                        ' the loop does not step on after the removal.
                        AngleConverter.WeatherTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(8330)
                For Each row As dsInstruments.dtGPSRow In AngleConverter.GpsTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.GpsTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44080)
                For Each row As dsInstruments.dtSounderRow In AngleConverter.SounderTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.SounderTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(12956)
                For Each row As dsInstruments.dtHeadingRow In AngleConverter.HeadingTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.HeadingTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44100)
                For Each row As dsInstruments.dtVelocityRow In AngleConverter.VelocityTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.VelocityTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44090)
                For Each row As dsInstruments.dtTransducerRow In AngleConverter.TransducerTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.TransducerTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(57636)
                For Each row As dsInstruments.dtAttitudeRow In AngleConverter.AttitudeTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.AttitudeTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44070)
                For Each row As dsInstruments.dtRadarRow In AngleConverter.RadarTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.RadarTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44060)
                For Each row As dsInstruments.dtCustomRow In AngleConverter.CustomTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.CustomTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(15662)
                For Each row As dsInstruments.dtBAMRow In AngleConverter.BamTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.BamTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(6740)
                For Each row As dsInstruments.dtTargetRow In AngleConverter.TargetTable.Rows
                    If row.ID = sentence Then
                        AngleConverter.TargetTable.Rows.Remove(row)
                        Exit For
                    End If
                Next
        End Select

        ' Runs after every call, even when nothing was removed.
        SaveInstruments()

    End Sub

    ''' <summary>
    ''' The sender's properties are read and written late-bound by name through CallByName. Any
    ''' exception, including one from closing the writer, is caught and ignored, leaving the
    ''' controls in whatever state they had reached.
    ''' </summary>
    Private Sub ToggleLogging(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogFileToolStripButton.Click

        Try

            ' A Boolean property of the sender chooses the branch. True means logging is now on.
            If CBool(CallByName(sender, StringTable.Strings2.GetString(57344), CallType.Get)) Then
                CallByName(sender, StringTable.Strings2.GetString(56454), CallType.Let, StringTable.Strings2.GetString(57980))
                ' Playback is disabled while logging runs, so the two cannot run at the same time.
                btnPlayback.Enabled = False
                mnuPlayback.Enabled = False
            Else
                ' The controls are re-enabled before the writer is closed. They stay enabled even
                ' if Close throws.
                btnPlayback.Enabled = True
                mnuPlayback.Enabled = True
                CallByName(sender, StringTable.Strings2.GetString(56454), CallType.Let, StringTable.Strings2.GetString(56690))

                'close logger writer
                _logWriter.Close()
                ' Clearing the reference drops the closed writer so it is not used again.
                _logWriter = Nothing
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item below run the same ConfirmClose path.
    ''' </summary>
    Private Sub OnDataRefresh(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlayback.Click
        ConfirmClose()
    End Sub

    Private Sub OnDataReset(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPlayback.Click
        ConfirmClose()
    End Sub

#End Region

End Class
