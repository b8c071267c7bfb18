' Fills a settings tab page from the first row of the shared table
' Astronomy.AngleConverter.GeneralSettingsTable when the page loads, and lets the user pick a log
' file path through a save dialog. Loading copies each column into a matching radio button, check
' box, text box or up-down control. Columns that can be null get a fixed default instead. Loading
' can also change the shared row: an empty LogFilePath is filled from the text box. The browse
' handlers change only tbLogFilePath.
Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Fills the page from the first settings row only. An exception is shown, and a failure
    ''' partway leaves later controls with their reset or designer values.
    ''' </summary>
    Private Sub LoadGeneralSettings(sender As Object, e As EventArgs) Handles Me.Load
        Dim generalSettings As dsSettings.dtGeneralSettingsRow

        Me.RefreshPending = False
        ' The masks are cleared before the texts are emptied, so an empty Text is not padded by an
        ' old mask. Because the masks stay empty, the stored InitLatPos and InitLonPos strings are
        ' later shown exactly as they are stored.
        Me.mtbInitLatPos.Mask = ""
        Me.mtbInitLonPos.Mask = ""
        Me.mtbInitLatPos.Text = ""
        Me.mtbInitLonPos.Text = ""
        ' The same 10 is used for a null InitRange further down, so a table with no rows and a row
        ' with a null range show the same value.
        Me.udInitRange.Value = 10D

        Try
            ' When the table has no rows, nothing below runs. Only the reset values above change,
            ' and every other control keeps its designer value.
            If Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
                ' The cast throws if the row is not of the typed row class. The Catch below shows
                ' the message and no control is filled.
                generalSettings = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)

                ' Units and sentence versions
                Me.rbKilometers.Checked = CBool(generalSettings.Kilometers)
                Me.rbMagVarEast.Checked = CBool(generalSettings.MagVarEast)
                Me.rbMagVarWest.Checked = CBool(generalSettings.MagVarWest)
                Me.rbNauticalMiles.Checked = CBool(generalSettings.NauticalMiles)
                Me.rbVersion220.Checked = CBool(generalSettings.Version220)
                Me.rbVersion230.Checked = CBool(generalSettings.Version230)

                ' Differential, variation and time offset
                Me.nbDiffAge.Text = generalSettings.DiffAge
                Me.nbDiffStation.Text = generalSettings.DiffStation
                Me.nbMagVar.Text = generalSettings.MagVar
                Me.nbUtcOffset.Text = generalSettings.UtcOffset

                ' Datum
                Me.cbLocalDatum.Text = generalSettings.LocalDatumCode
                Me.tbSubdivision.Text = generalSettings.Subdivision
                Me.cbRefDatum.Text = generalSettings.RefDatumCode
                Me.nbLatOffset.Text = generalSettings.LatOffset
                Me.cbNorthSouth.Text = generalSettings.NorthSouth
                Me.nbLonOffset.Text = generalSettings.LonOffset
                Me.cbEastWest.Text = generalSettings.EastWest
                Me.nbAltOffset.Text = generalSettings.AltOffset

                ' Saving and logging
                Me.rbSaveAlways.Checked = CBool(generalSettings.SaveAlways)
                Me.rbSaveNever.Checked = CBool(generalSettings.SaveNever)
                Me.rbSaveAsk.Checked = CBool(generalSettings.SaveAsk)
                ' An empty stored path is replaced in the shared row by the text box's current
                ' value. The page then shows that same value, so merely opening the page can
                ' change the data that is later saved.
                If generalSettings.LogFilePath = "" Then
                    generalSettings.LogFilePath = Me.tbLogFilePath.Text
                End If
                Me.tbLogFilePath.Text = generalSettings.LogFilePath
                Me.chkLogDateTime.Checked = CBool(generalSettings.LogDateTime)
                Me.chkLogObjectId.Checked = CBool(generalSettings.LogObjectId)
                Me.chkLogPort.Checked = CBool(generalSettings.LogPort)

                ' Limits
                If generalSettings.IsMaxAltitudeNull() Then
                    Me.udMaxAltitude.Value = 10000D
                Else
                    Me.udMaxAltitude.Value = CDec(generalSettings.MaxAltitude)
                End If
                If generalSettings.IsMaxVelocityNull() Then
                    Me.udMaxVelocity.Value = 30D
                Else
                    Me.udMaxVelocity.Value = CDec(generalSettings.MaxVelocity)
                End If
                If generalSettings.IsMaxRudderNull() Then
                    Me.udMaxRudder.Value = 30D
                Else
                    Me.udMaxRudder.Value = CDec(generalSettings.MaxRudder)
                End If
                If generalSettings.IsInitRangeNull() Then
                    Me.udInitRange.Value = 10D
                Else
                    Me.udInitRange.Value = CDec(generalSettings.InitRange)
                End If

                ' Initial position
                If generalSettings.IsInitLatPosNull() Then
                    Me.mtbInitLatPos.Text = ""
                Else
                    Me.mtbInitLatPos.Text = generalSettings.InitLatPos
                End If
                If generalSettings.IsInitLonPosNull() Then
                    Me.mtbInitLonPos.Text = ""
                Else
                    Me.mtbInitLonPos.Text = generalSettings.InitLonPos
                End If
                ' Both null and empty text give 5 decimals. For example, "3" gives 3, while text
                ' that CDec cannot convert throws and ends the load.
                If generalSettings.IsDecimalsLatLonNull() OrElse generalSettings.DecimalsLatLon = String.Empty Then
                    Me.udNoOfDecimals.Value = 5D
                Else
                    Me.udNoOfDecimals.Value = CDec(generalSettings.DecimalsLatLon)
                End If

                ' Program options
                If generalSettings.IsNewVersionCheckNull() Then
                    Me.chkNewVersionCheck.Checked = False
                Else
                    Me.chkNewVersionCheck.Checked = CBool(generalSettings.NewVersionCheck)
                End If
                Me.rbRealUtc.Checked = CBool(generalSettings.RealUtc)
                Me.rbTweakedUtc.Checked = CBool(generalSettings.TweakedUtc)
                If generalSettings.IsAltitudeSimNull() Then
                    Me.chkAltitudeSim.Checked = False
                Else
                    Me.chkAltitudeSim.Checked = CBool(generalSettings.AltitudeSim)
                End If
                If generalSettings.IsAutoStartNull() Then
                    Me.chkAutoStart.Checked = False
                Else
                    Me.chkAutoStart.Checked = CBool(generalSettings.AutoStart)
                End If
                If generalSettings.IsApplyRotToVdoNull() Then
                    Me.chkApplyRotToVdo.Checked = False
                Else
                    Me.chkApplyRotToVdo.Checked = CBool(generalSettings.ApplyRotToVdo)
                End If

                ' Channels
                If generalSettings.IsChannelANull() Then
                    Me.rbChannelA.Checked = True
                Else
                    Me.rbChannelA.Checked = CBool(generalSettings.ChannelA)
                End If
                If generalSettings.IsChannelBNull() Then
                    Me.rbChannelB.Checked = False
                Else
                    Me.rbChannelB.Checked = CBool(generalSettings.ChannelB)
                End If
                If generalSettings.IsChannelAlternateNull() Then
                    Me.rbChannelAlternate.Checked = False
                Else
                    Me.rbChannelAlternate.Checked = CBool(generalSettings.ChannelAlternate)
                End If

                ' Sentences
                If generalSettings.IsInclude24BNull() Then
                    Me.chkInclude24B.Checked = True
                Else
                    Me.chkInclude24B.Checked = CBool(generalSettings.Include24B)
                End If
                If generalSettings.IsCheckSentenceLengthNull() Then
                    Me.chkCheckSentenceLength.Checked = False
                Else
                    Me.chkCheckSentenceLength.Checked = CBool(generalSettings.CheckSentenceLength)
                End If
                If generalSettings.IsMulticastPrefixNull() Then
                    Me.chkMulticastPrefix.Checked = False
                Else
                    Me.chkMulticastPrefix.Checked = CBool(generalSettings.MulticastPrefix)
                End If
                If generalSettings.IsSendTagBlockNull() Then
                    Me.chkSendTagBlock.Checked = False
                Else
                    Me.chkSendTagBlock.Checked = CBool(generalSettings.SendTagBlock)
                End If
                If generalSettings.IsCheckCNull() Then
                    Me.chkCheckC.Checked = False
                Else
                    Me.chkCheckC.Checked = CBool(generalSettings.CheckC)
                End If
                If generalSettings.IsCheckNNull() Then
                    Me.chkCheckN.Checked = False
                Else
                    Me.chkCheckN.Checked = CBool(generalSettings.CheckN)
                End If
                If generalSettings.IsCheckSNull() Then
                    Me.chkCheckS.Checked = False
                Else
                    Me.chkCheckS.Checked = CBool(generalSettings.CheckS)
                End If
                If generalSettings.IsCheckGNull() Then
                    Me.chkCheckG.Checked = False
                Else
                    Me.chkCheckG.Checked = CBool(generalSettings.CheckG)
                End If
                ' This runs after chkSendTagBlock has taken its value from the row, so the group's
                ' Enabled state matches the stored flag. The CheckC to CheckG boxes are filled
                ' either way, even while the group is disabled.
                If Me.chkSendTagBlock.Checked Then
                    Me.gbTagBlockOptions.Enabled = True
                Else
                    Me.gbTagBlockOptions.Enabled = False
                End If
                If generalSettings.IsIncludeBamNull() Then
                    Me.chkIncludeBam.Checked = False
                Else
                    Me.chkIncludeBam.Checked = CBool(generalSettings.IncludeBam)
                End If
            End If
        Catch ex As Exception
            ' Only the message is shown, and the page stays open. Controls assigned before the
            ' failing line keep their row values.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub HandleApplyClick(sender As Object, e As EventArgs) Handles btnBrowseLogFilePath.Click
        ' The result of the dialog is not checked here. The chosen path reaches the text box only
        ' through the FileOk handler below.
        Me.sfdLogFile.ShowDialog()
    End Sub

    Private Sub HandleClosing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        ' Only the text box changes here. The row's LogFilePath is not updated by this handler.
        Me.tbLogFilePath.Text = Me.sfdLogFile.FileName
    End Sub

End Class
