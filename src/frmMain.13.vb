Imports Astronomy

Partial Public Class frmMain
    Inherits Form

#Region "Private variables"

    Private _logWriter As IO.StreamWriter

#End Region

#Region "Form Events"

    Private Sub ParseSentence(ByVal sentence As String)

        ' Mid is 1-based, so this takes the first three characters. A shorter identifier yields a
        ' shorter prefix, and an empty one matches no case.
        Dim prefix As String = Mid(sentence, 1, 3)

        ' The prefix only picks the table. A row is removed only when its ID equals the whole
        ' identifier.
        Select Case prefix
            Case StringTable.Strings2.GetString(44110)
                For Each row As dsInstruments.dtWeatherRow In AngleConverter.ErrorLogFile.Rows
                    If row.ID = sentence Then
                        AngleConverter.ErrorLogFile.Rows.Remove(row)
                        ' Leaving the loop right after Remove is required, because the row
                        ' collection cannot be enumerated further once it has changed. Only the
                        ' first row with a matching ID goes; duplicates stay.
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(8330)
                For Each row As dsInstruments.dtGPSRow In AngleConverter.LogFile.Rows
                    If row.ID = sentence Then
                        AngleConverter.LogFile.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44080)
                For Each row As dsInstruments.dtSounderRow In AngleConverter.DeviceConfigPath.Rows
                    If row.ID = sentence Then
                        AngleConverter.DeviceConfigPath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(12956)
                For Each row As dsInstruments.dtHeadingRow In AngleConverter.InstrumentPath.Rows
                    If row.ID = sentence Then
                        AngleConverter.InstrumentPath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44100)
                For Each row As dsInstruments.dtVelocityRow In AngleConverter.ReportPath.Rows
                    If row.ID = sentence Then
                        AngleConverter.ReportPath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44090)
                For Each row As dsInstruments.dtTransducerRow In AngleConverter.ProfilePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.ProfilePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(57636)
                For Each row As dsInstruments.dtAttitudeRow In AngleConverter.StatePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.StatePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44070)
                For Each row As dsInstruments.dtRadarRow In AngleConverter.InstrumentCachePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.InstrumentCachePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(44060)
                For Each row As dsInstruments.dtCustomRow In AngleConverter.SchedulePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.SchedulePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(15662)
                For Each row As dsInstruments.dtBAMRow In AngleConverter.TemplatePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.TemplatePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
            Case StringTable.Strings2.GetString(6740)
                For Each row As dsInstruments.dtTargetRow In AngleConverter.ArchivePath.Rows
                    If row.ID = sentence Then
                        AngleConverter.ArchivePath.Rows.Remove(row)
                        Exit For
                    End If
                Next
        End Select

        ' Saving runs on every call, even when the prefix matched no table or no row was found.
        SaveInstruments()

    End Sub

    Private Sub ToggleLogging(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogFileToolStripButton.Click

        ' An exception from the late-bound calls or from closing the writer is swallowed. Controls
        ' already changed keep their new state.
        Try

            ' The sender is late bound, so any control exposing the named property can drive this
            ' toggle.
            If CBool(CallByName(sender, StringTable.Strings2.GetString(57344), CallType.Get)) Then
                ' Playback stays disabled for as long as logging is on.
                CallByName(sender, StringTable.Strings2.GetString(56454), CallType.Let, StringTable.Strings2.GetString(57980))
                btnPlayback.Enabled = False
                mnuPlayback.Enabled = False
            Else
                btnPlayback.Enabled = True
                mnuPlayback.Enabled = True
                CallByName(sender, StringTable.Strings2.GetString(56454), CallType.Let, StringTable.Strings2.GetString(56690))

                'close logger writer
                _logWriter.Close()
                ' Clearing the reference keeps a closed writer from being reused.
                _logWriter = Nothing
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This command and the next behave identically and only ask to close.
    ''' </summary>
    Private Sub OnDataRefresh(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlayback.Click
        ConfirmClose()
    End Sub

    Private Sub OnDataReset(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPlayback.Click
        ConfirmClose()
    End Sub

#End Region

End Class
