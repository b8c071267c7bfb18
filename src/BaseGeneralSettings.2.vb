Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents chkInclude24B As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Set only here, when the docked page closes. Nothing in this file clears it.
    ''' </summary>
    Private RefreshPending As Boolean

    ''' <summary>
    ''' Closing the page marks a refresh as pending. It then pushes the settings toolbar button and
    ''' checks the settings menu entry on the main window, passing True to both.
    ''' </summary>
    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

        RefreshPending = True

        ' The main form is looked up again for each of the two calls.
        SetButtonPushed(GetSettingsButton(GetMainForm(GetForms())), True)
        SetMenuChecked(GetSettingsMenuItem(GetMainForm(GetForms())), True)

    End Sub

    ''' <summary>
    ''' Copies every choice on this page into the stored general settings. PrepareFields runs first,
    ''' before any row is read. An exception from any lookup or setter ends the loop and is
    ''' discarded. Fields and rows written before it keep their new values, and the rest keep their
    ''' old ones.
    ''' </summary>
    Private Sub SaveFields()

        PrepareFields()
        Try
            ' Every row of the table gets the same values. If the table has no rows, nothing is
            ' written.
            For Each oRow As dsSettings.dtGeneralSettingsRow In GetGeneralSettingsTable(AppState.AngleConverter.ExportPath)

                ' Option controls are read as checked or unchecked and converted with ToFieldValue
                ' before storing.
                SetCheckSumCalculation(oRow, ToFieldValue(GetOptionChecked(GetCheckSumCalculationControl(Me))))
                SetAcceptOnlyAsciiChars(oRow, ToFieldValue(GetOptionChecked(GetAcceptOnlyAsciiCharsControl(Me))))
                SetMessageCounter(oRow, ToFieldValue(GetOptionChecked(GetMessageCounterControl(Me))))
                SetSequenceNumber(oRow, ToFieldValue(GetOptionChecked(GetSequenceNumberControl(Me))))
                SetStartSentenceWithAndSign(oRow, ToFieldValue(GetOptionChecked(GetStartSentenceWithAndSignControl(Me))))
                SetSubtractHeading(oRow, ToFieldValue(GetOptionChecked(GetSubtractHeadingControl(Me))))
                ' These four tag block fields are stored as the box state itself, without
                ' ToFieldValue.
                SetIncludeG(oRow, GetBoxState(GetIncludeGControl(Me)))
                SetIncludeS(oRow, GetBoxState(GetIncludeSControl(Me)))
                SetIncludeN(oRow, GetBoxState(GetIncludeNControl(Me)))
                SetIncludeC(oRow, GetBoxState(GetIncludeCControl(Me)))
                SetIncludeQuestionBlock(oRow, GetListItem(GetIncludeQuestionBlockControl(Me)))
                SetQBlockIsSent(oRow, GetListText(GetQBlockIsSentControl(Me)))
                SetAddCheckedBlockOnNewLine(oRow, GetListItem(GetAddCheckedBlockOnNewLineControl(Me)))
                SetIncludePreQuestionBlock(oRow, GetBoxState(GetIncludePreQuestionBlockControl(Me)))
                SetPreQBlockIsSent(oRow, GetListItem(GetPreQBlockIsSentControl(Me)))
                SetAddPreQBlockOnNewLine(oRow, GetBoxState(GetAddPreQBlockOnNewLineControl(Me)))
                SetIncludePostQuestionBlock(oRow, GetListItem(GetIncludePostQuestionBlockControl(Me)))
                SetPostQBlockIsSent(oRow, GetBoxState(GetPostQBlockIsSentControl(Me)))
                SetAddPostQBlockOnNewLine(oRow, ToFieldValue(GetOptionChecked(GetAddPostQBlockOnNewLineControl(Me))))
                SetCalculateChecksumForCheckedBlock(oRow, ToFieldValue(GetOptionChecked(GetCalculateChecksumForCheckedBlockControl(Me))))
                SetTailNumber(oRow, ToFieldValue(GetOptionChecked(GetTailNumberControl(Me))))
                SetChecksumCalculationStyle(oRow, GetListText(GetChecksumCalculationStyleControl(Me)))
                SetInsertMessageCounterAtPos(oRow, ToFieldValue(GetBoxChecked(GetInsertMessageCounterAtPosControl(Me))))
                SetInsertSequenceNumberAtPos(oRow, ToFieldValue(GetBoxChecked(GetInsertSequenceNumberAtPosControl(Me))))
                SetInsertNumLinesCounterAtPos(oRow, ToFieldValue(GetBoxChecked(GetInsertNumLinesCounterAtPosControl(Me))))
                ' Numeric values pass through ToWholeNumber before storing.
                SetInsertPreTagBlockMessage(oRow, ToWholeNumber(GetNumberValue(GetInsertPreTagBlockMessageControl(Me))))
                SetInsertPreTagBlockRepeatLastChannel(oRow, ToWholeNumber(GetNumberValue(GetInsertPreTagBlockRepeatLastChannelControl(Me))))
                SetInsertPreTagBlockOwnShipMMSI(oRow, ToWholeNumber(GetNumberValue(GetInsertPreTagBlockOwnShipMMSIControl(Me))))
                SetInsertPreTagBlockOwnshipSOG(oRow, ToWholeNumber(GetNumberValue(GetInsertPreTagBlockOwnshipSOGControl(Me))))
                ' The start position is stored as the control's text.
                SetInitLatPos(oRow, GetPositionText(GetInitLatPosControl(Me)))
                SetInitLonPos(oRow, GetPositionText(GetInitLonPosControl(Me)))
                SetDecimalsLatLon(oRow, ToWholeNumber(GetNumberValue(GetUdNoOfDecimals(Me))))
                SetNewVersionCheck(oRow, ToFieldValue(GetBoxChecked(GetNewVersionCheckControl(Me))))
                ' Real and tweaked UTC are separate fields, each read from its own option control.
                SetRealUtc(oRow, ToFieldValue(GetOptionChecked(GetRealUtcControl(Me))))
                SetTweakedUtc(oRow, ToFieldValue(GetOptionChecked(GetTweakedUtcControl(Me))))
                SetAltitudeSim(oRow, ToFieldValue(GetBoxChecked(GetAltitudeSimControl(Me))))
                SetAutoStart(oRow, ToFieldValue(GetBoxChecked(GetAutoStartControl(Me))))
                SetApplyRotToVdo(oRow, ToFieldValue(GetBoxChecked(GetApplyRotToVdoControl(Me))))
                ' Channel A, B and alternate are three separate fields, each set from its own
                ' option control.
                SetChannelA(oRow, ToFieldValue(GetOptionChecked(GetChannelAControl(Me))))
                SetChannelB(oRow, ToFieldValue(GetOptionChecked(GetChannelBControl(Me))))
                SetChannelAlternate(oRow, ToFieldValue(GetOptionChecked(GetChannelAlternateControl(Me))))
                SetInclude24B(oRow, ToFieldValue(GetBoxChecked(GetInclude24BControl(Me))))
                SetCheckSentenceLength(oRow, ToFieldValue(GetBoxChecked(GetCheckSentenceLengthControl(Me))))
                SetMulticastPrefix(oRow, ToFieldValue(GetBoxChecked(GetMulticastPrefixControl(Me))))
                SetSendTagBlock(oRow, ToFieldValue(GetBoxChecked(GetSendTagBlockControl(Me))))
                ' These tag block fields are set separately from the include fields above, from
                ' different controls.
                SetCheckC(oRow, ToFieldValue(GetBoxChecked(GetCheckCControl(Me))))
                SetCheckN(oRow, ToFieldValue(GetBoxChecked(GetCheckNControl(Me))))
                SetCheckS(oRow, ToFieldValue(GetBoxChecked(GetCheckSControl(Me))))
                SetCheckG(oRow, ToFieldValue(GetBoxChecked(GetCheckGControl(Me))))
                SetIncludeBam(oRow, ToFieldValue(GetBoxChecked(GetIncludeBamControl(Me))))

            Next
        Catch ex As Exception
        End Try

    End Sub
End Class
