' Handles two jobs for the general settings tab: closing it and saving its fields. On close, it
' flags a pending refresh and sets the settings button to pushed and the settings menu item to
' checked on the main form. SaveFields runs PrepareFields first, then copies the values shown in
' this tab's controls into every row of the general settings table.
Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set to True each time the tab closes; nothing shown here sets it back to False.
    ''' </summary>
    Private RefreshPending As Boolean

    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing

        RefreshPending = True

        ' The main form is looked up afresh for the button and again for the menu item.
        SetButtonPushed(GetSettingsButton(GetMainForm(GetForms())), True)
        SetMenuChecked(GetSettingsMenuItem(GetMainForm(GetForms())), True)

    End Sub

    Private Sub SaveFields()

        ' PrepareFields runs before the loop, so it runs even when the table has no rows.
        PrepareFields()
        Try
            ' Every row receives the same control values, and an empty table leaves nothing
            ' changed.
            For Each oRow As dsSettings.dtGeneralSettingsRow In GetGeneralSettingsTable(Astronomy.AngleConverter.GeneralSettingsTable)

                SetInitLatPos(oRow, GetPositionText(GetInitLatPosControl(Me)))
                SetInitLonPos(oRow, GetPositionText(GetInitLonPosControl(Me)))
                SetDecimalsLatLon(oRow, ToWholeNumber(GetNumberValue(GetUdNoOfDecimals(Me))))
                SetNewVersionCheck(oRow, ToFieldValue(GetBoxChecked(GetNewVersionCheckControl(Me))))
                ' Each option button in a group gets its own field, so the row keeps one flag per
                ' button.
                SetRealUtc(oRow, ToFieldValue(GetOptionChecked(GetRealUtcControl(Me))))
                SetTweakedUtc(oRow, ToFieldValue(GetOptionChecked(GetTweakedUtcControl(Me))))
                SetAltitudeSim(oRow, ToFieldValue(GetBoxChecked(GetAltitudeSimControl(Me))))
                SetAutoStart(oRow, ToFieldValue(GetBoxChecked(GetAutoStartControl(Me))))
                SetApplyRotToVdo(oRow, ToFieldValue(GetBoxChecked(GetApplyRotToVdoControl(Me))))
                SetChannelA(oRow, ToFieldValue(GetOptionChecked(GetChannelAControl(Me))))
                SetChannelB(oRow, ToFieldValue(GetOptionChecked(GetChannelBControl(Me))))
                SetChannelAlternate(oRow, ToFieldValue(GetOptionChecked(GetChannelAlternateControl(Me))))
                SetInclude24B(oRow, ToFieldValue(GetBoxChecked(GetInclude24BControl(Me))))
                SetCheckSentenceLength(oRow, ToFieldValue(GetBoxChecked(GetCheckSentenceLengthControl(Me))))
                SetMulticastPrefix(oRow, ToFieldValue(GetBoxChecked(GetMulticastPrefixControl(Me))))
                SetSendTagBlock(oRow, ToFieldValue(GetBoxChecked(GetSendTagBlockControl(Me))))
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
