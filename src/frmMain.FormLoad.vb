' Sets up the main window when the form loads, and keeps settings menu items and context menus in
' step as dock panels are activated or closed. The load handler builds the title from the assembly
' version and the device state, runs the device stream and settings-tree setup, then reads the
' first general-settings row to size the altitude, velocity and rudder controls and to set labels,
' flags and buttons. It then reselects instruments saved in the state settings before setting
' SettingsLoaded and checking for updates. The two dock handlers key on the dock control's name
' and toggle the same menu items in opposite directions.
Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copied from the NewVersionCheck column during load, and left False when that column is null.
    ''' </summary>
    Private _checkForUpdates As Boolean

    Private Sub LoadSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim version As String
        Dim registryValue As String
        Dim settingsRow As dsSettings.dtGeneralSettingsRow

        version = CStr(VersionToString(GetAssemblyVersion(GetAssemblyName(GetCurrentAssembly()))))
        SetFormTitle(Me, StringTable.Strings2.GetString(56604) & version)

        ' With a device connected, a value from the server registry follows ComPrefix in the
        ' title; otherwise only LineTerminator is appended.
        If IsDeviceConnected() Then
            registryValue = CStr(ToStringValue(GetRegistryValue(GetServerRegistry(GetSharedConstant()), StringTable.Strings2.GetString(44452), StringTable.Strings2.GetString(44548), Nothing)))
            SetFormTitle(Me, GetFormText(Me) & Astronomy.AngleConverter.ComPrefix & registryValue)
        Else
            SetFormTitle(Me, GetFormText(Me) & Astronomy.AngleConverter.LineTerminator)
        End If

        ' Status text stays up while the device stream is cycled and the settings tree is filled,
        ' and is cleared once PopulateSettingsTree returns.
        SetToolStripItemText(GetStatusStrip(Me), StringTable.Strings2.GetString(56520))
        ReleaseDeviceLink()
        StartDeviceStream()
        CloseDeviceStream()
        PopulateSettingsTree()
        SetToolStripItemText(GetStatusStrip(Me), "")
        SetToolStripItemEnabled(GetDeleteButton(Me), False)

        ' Only row 0 of the general settings table is used, so the table must hold at least one
        ' row here.
        settingsRow = CType(GetDataRowAt(GetDataTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)

        ' Altitude
        If IsMaxAltitudeNull(settingsRow) Then
            ' The range is symmetric around zero: a maximum of 10000 gives a minimum of -10000, a
            ' track bar of -10000..10000, a small change of 100 and a large change of 1000.
            SetNumericMaximum(GetAltitudeControl(Me), 10000D)
        Else
            SetNumericMaximum(GetAltitudeControl(Me), CDec(GetMaxAltitude(settingsRow)))
        End If
        SetNumericValue(GetAltitudeControl(Me), 0D)
        SetNumericMinimum(GetAltitudeControl(Me), GetNumericMaximum(GetAltitudeControl(Me)) * -1D)
        SetTrackBarMaximum(GetAltitudeTrackBar(Me), CInt(GetNumericMaximum(GetAltitudeControl(Me))))
        SetTrackBarMinimum(GetAltitudeTrackBar(Me), CInt(GetNumericMinimum(GetAltitudeControl(Me))))
        SetTrackBarSmallChange(GetAltitudeTrackBar(Me), CInt(GetTrackBarMaximum(GetAltitudeTrackBar(Me)) / 100))
        SetTrackBarLargeChange(GetAltitudeTrackBar(Me), CInt(GetTrackBarMaximum(GetAltitudeTrackBar(Me)) / 10))

        ' Velocity
        If IsMaxVelocityNull(settingsRow) Then
            ' With the default of 30, the range is -30..30, the large change is 3, and the small
            ' change is CInt(0.3) = 0.
            SetNumericMaximum(GetVelocityControl(Me), 30D)
        Else
            SetNumericMaximum(GetVelocityControl(Me), CDec(GetMaxVelocity(settingsRow)))
        End If
        SetNumericValue(GetVelocityControl(Me), 0D)
        SetNumericMinimum(GetVelocityControl(Me), GetNumericMaximum(GetVelocityControl(Me)) * -1D)
        SetTrackBarMaximum(GetVelocityTrackBar(Me), CInt(GetNumericMaximum(GetVelocityControl(Me))))
        SetTrackBarMinimum(GetVelocityTrackBar(Me), CInt(GetNumericMinimum(GetVelocityControl(Me))))
        SetTrackBarSmallChange(GetVelocityTrackBar(Me), CInt(GetTrackBarMaximum(GetVelocityTrackBar(Me)) / 100))
        SetTrackBarLargeChange(GetVelocityTrackBar(Me), CInt(GetTrackBarMaximum(GetVelocityTrackBar(Me)) / 10))

        ' Rudder
        If IsMaxRudderNull(settingsRow) Then
            ' Rudder uses the same default of 30 and the same symmetric range and step rules as
            ' velocity.
            SetNumericMaximum(GetRudderControl(Me), 30D)
        Else
            SetNumericMaximum(GetRudderControl(Me), CDec(GetMaxRudder(settingsRow)))
        End If
        SetNumericValue(GetRudderControl(Me), 0D)
        SetNumericMinimum(GetRudderControl(Me), GetNumericMaximum(GetRudderControl(Me)) * -1D)
        SetTrackBarMaximum(GetRudderTrackBar(Me), CInt(GetNumericMaximum(GetRudderControl(Me))))
        SetTrackBarMinimum(GetRudderTrackBar(Me), CInt(GetNumericMinimum(GetRudderControl(Me))))
        SetTrackBarSmallChange(GetRudderTrackBar(Me), CInt(GetTrackBarMaximum(GetRudderTrackBar(Me)) / 100))
        SetTrackBarLargeChange(GetRudderTrackBar(Me), CInt(GetTrackBarMaximum(GetRudderTrackBar(Me)) / 10))

        ' VelocityUnits read as a Boolean picks one of two group box captions.
        If CBool(GetVelocityUnits(settingsRow)) Then
            SetGroupBoxText(GetVelocityGroupBox(Me), StringTable.Strings2.GetString(28228))
        Else
            SetGroupBoxText(GetVelocityGroupBox(Me), StringTable.Strings2.GetString(28264))
        End If

        If IsNewVersionCheckNull(settingsRow) Then
            _checkForUpdates = False
        Else
            _checkForUpdates = CBool(GetNewVersionCheck(settingsRow))
        End If

        ProcessPendingEvents()

        Try
            ' AppsToRestore is a semicolon-separated list. Each name is compared with the first
            ' word of every child node under each group of the first root node, and each match is
            ' selected and passed to ProcessSelectedTarget, so two nodes with the same first word
            ' are both processed.
            Dim apps(1024) As String
            If GetRowCount(GetDataTableRows(Astronomy.AngleConverter.StateSettingsTable)) > 0 Then
                apps = CType(SplitString(GetAppsToRestore(CType(GetDataRowAt(GetDataTableRows(Astronomy.AngleConverter.StateSettingsTable), 0), dsSettings.dtStateSettingsRow)), New Char() {";"c}), String())
                For Each appName As String In apps
                    If GetNodeCount(GetTreeNodes(GetInstrumentsTree(Me))) > 0 Then
                        For Each groupNode As TreeNode In GetChildNodes(GetNodeAt(GetTreeNodes(GetInstrumentsTree(Me)), 0))
                            ' Looping over a copy keeps the enumeration valid if the node
                            ' collection changes while targets are processed.
                            For Each childNode As TreeNode In New ArrayList(DirectCast(GetChildNodes(groupNode), ICollection))
                                If childNode Is Nothing Then Exit For
                                ' Splitting with an empty separator array splits on white space,
                                ' so only the text before the first space is compared.
                                If CType(SplitString(GetNodeText(childNode), New Char() {}), String())(0) = appName Then
                                    SetSelectedNode(GetInstrumentsTree(Me), childNode)
                                    ProcessSelectedTarget()
                                End If
                            Next
                        Next
                    Else
                        ' With no root node there is nothing to match, so restoring stops.
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any exception during restore shows a message, and loading then carries on.
            ShowMessageBox(StringTable.Strings2.GetString(56646))
        End Try

        ' SettingsLoaded is set only after the restore loop, so it covers the targets processed
        ' above.
        Astronomy.AngleConverter.SettingsLoaded = True
        ResetDeviceState()
        CheckForNewVersion(False)
        ProcessPendingEvents()

        ' ValidateDockedControls runs only when AutoStart has a value that converts to True.
        If GetAutoStart(settingsRow) <> Nothing Then
            If CBool(GetAutoStart(settingsRow)) Then
                ValidateDockedControls(Nothing, Nothing)
            End If
        End If

        ' Playback is enabled only when the log file button shows one particular text.
        If GetToolStripItemText(GetLogFileButton(Me)) <> StringTable.Strings2.GetString(56690) Then
            SetToolStripItemEnabled(GetPlaybackButton(Me), False)
        Else
            SetToolStripItemEnabled(GetPlaybackButton(Me), True)
        End If

        ' The tooltip embeds the current number of entries in EventLog.
        SetToolTipText(GetLoadButton(Me), StringTable.Strings2.GetString(56722) & GetArrayListCount(Astronomy.AngleConverter.EventLog).ToString() & StringTable.Strings2.GetString(56744))

        ' A missing IncludeBam is written back to the settings row as the string form of False, so
        ' the CBool below has a value to convert.
        If GetIncludeBam(settingsRow) Is Nothing Then
            SetIncludeBam(settingsRow, CStr(False))
        End If

        If CBool(GetIncludeBam(settingsRow)) Then
            SetControlVisible(GetBamButton(Me), True)
        Else
            SetControlVisible(GetBamButton(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' Records the activated panel in _activeDockControl. Activating either of two named panels
    ''' disables its settings menu item, and OnDockControlClosing enables it again. The freeze
    ''' context menu and the bar are shown only for one named panel and are hidden for every other
    ''' panel.
    ''' </summary>
    Private Sub OnDockControlActivated(ByVal sender As Object, ByVal e As DockControlEventArgs) Handles SandDockManager3.DockControlActivated
        _activeDockControl = CType(GetEventDockControl(e), DockControl)

        If GetControlName(GetEventDockControl(e)) = StringTable.Strings2.GetString(18100) Then
            SetMenuItemEnabled(GetCommunicationsSettingsMenuItem(Me), False)
        End If

        If GetControlName(GetEventDockControl(e)) = StringTable.Strings2.GetString(27932) Then
            SetMenuItemEnabled(GetGeneralSettingsMenuItem(Me), False)
        End If

        If GetControlName(GetEventDockControl(e)) = StringTable.Strings2.GetString(56764) Then
            SetToolStripItemVisible(GetFreezeContextMenu(Me), True)
            SetToolStripItemVisible(GetContextMenuBar(Me), True)
        Else
            SetToolStripItemVisible(GetFreezeContextMenu(Me), False)
            SetToolStripItemVisible(GetContextMenuBar(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' Enables the menu items again for the same two panel names. UpdateBaseCommSettings runs with
    ''' a new BaseCommSettings whenever any panel closes.
    ''' </summary>
    Private Sub OnDockControlClosing(ByVal sender As Object, ByVal e As DockControlClosingEventArgs) Handles SandDockManager3.DockControlClosing
        If GetControlName(GetEventDockControl(e)) = StringTable.Strings2.GetString(18100) Then
            SetMenuItemEnabled(GetCommunicationsSettingsMenuItem(Me), True)
        End If

        If GetControlName(GetEventDockControl(e)) = StringTable.Strings2.GetString(27932) Then
            SetMenuItemEnabled(GetGeneralSettingsMenuItem(Me), True)
        End If

        UpdateBaseCommSettings(New BaseCommSettings())
    End Sub
End Class
