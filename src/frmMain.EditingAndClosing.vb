' Editing commands, trace-pane menu handlers, dock-window context menu actions and the form's
' shutdown sequence for the main form. The editing methods act on whatever control has focus
' inside the active tabbed document. The trace handlers act only on txtTrace. The dock menu
' handlers all work on _activeDockControl, which must already refer to a window when they run. On
' closing, the form shuts down open serial ports, closes every document tab, and records the tab
' captions as a single joined string in a one-row state table.
Imports TD.SandDock
Imports System.IO.Ports
Imports System.Text

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' The dock window that the Float, Dock, Auto Hide and Close menu items act on. Nothing in this
    ''' file assigns it, so it must be set before those items are clicked.
    ''' </summary>
    Private _activeDockControl As TD.SandDock.DockControl
    ''' <summary>
    ''' Reset to zero when the trace pane is cleared.
    ''' </summary>
    Private _idleTicks As Long

    ''' <summary>
    ''' Copies the selection from the focused control of the active tabbed document. RichTextBox,
    ''' TextBox and MaskedTextBox are separate branches of TextBoxBase, so at most one branch
    ''' matches, and any other control type does nothing. A tabbed document must be active, or
    ''' reading ActiveControl fails.
    ''' </summary>
    Friend Sub CopyAll()
        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.Copy()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim ctrl As New TextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, TextBox)
            ctrl.Copy()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim ctrl As New MaskedTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            ctrl.Copy()
        End If
    End Sub

    ''' <summary>
    ''' Pastes the clipboard into the focused editor control of the active document, using the same
    ''' type dispatch as CopyAll.
    ''' </summary>
    Friend Sub RefreshEditorControls()
        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.Paste()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim ctrl As New TextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, TextBox)
            ctrl.Paste()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim ctrl As New MaskedTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            ctrl.Paste()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text in the focused editor control of the active document. The RichTextBox check
    ''' appears twice, so a RichTextBox gets SelectAll called twice, which leaves the same
    ''' selection.
    ''' </summary>
    Friend Sub CleanupEditorControls()
        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.SelectAll()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.SelectAll()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim ctrl As New TextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, TextBox)
            ctrl.SelectAll()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim ctrl As New MaskedTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            ctrl.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Cuts the selection from the focused editor control. For a RichTextBox the second Cut runs
    ''' after the first has already removed the selection.
    ''' </summary>
    Friend Sub CutAll()
        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.Cut()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim ctrl As New RichTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, RichTextBox)
            ctrl.Cut()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim ctrl As New TextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, TextBox)
            ctrl.Cut()
        End If

        If TypeOf submainControl.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim ctrl As New MaskedTextBox
            ctrl = CType(submainControl.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            ctrl.Cut()
        End If
    End Sub

    ''' <summary>
    ''' Wired to the trace Cut menu item. The clipboard is emptied first, so earlier clipboard
    ''' contents are dropped before the trace selection is cut.
    ''' </summary>
    Private Sub HandleLoadClearText(ByVal e As System.Object, ByVal o As System.EventArgs) Handles mnuTraceCut.Click
        Clipboard.Clear()
        txtTrace.Cut()
    End Sub

    ''' <summary>
    ''' Wired to the trace Copy menu item; it clears the clipboard before copying the trace
    ''' selection.
    ''' </summary>
    Private Sub HandleLoadCopyText(ByVal e As System.Object, ByVal o As System.EventArgs) Handles mnuTraceCopy.Click
        Clipboard.Clear()
        txtTrace.Copy()
    End Sub

    ''' <summary>
    ''' Wired to the trace Paste menu item.
    ''' </summary>
    Private Sub HandleSelectAllText(ByVal e As System.Object, ByVal o As System.EventArgs) Handles mnuTracePaste.Click
        txtTrace.Paste()
    End Sub

    ''' <summary>
    ''' Wired to the trace Select All menu item.
    ''' </summary>
    Private Sub HandleCutText(ByVal e As System.Object, ByVal o As System.EventArgs) Handles mnuTraceSelectAll.Click
        txtTrace.SelectAll()
    End Sub

    ''' <summary>
    ''' Wired to the trace Clear menu item. It empties the trace text and restarts the _idleTicks
    ''' count from zero.
    ''' </summary>
    Private Sub ResetIdleTicks(ByVal e As System.Object, ByVal o As System.EventArgs) Handles mnuTraceClear.Click
        txtTrace.Clear()
        _idleTicks = 0
    End Sub

    ''' <summary>
    ''' Shows the window context menu at the reported position, relative to the dock control that
    ''' raised the request.
    ''' </summary>
    Private Sub ShowDockControlContextMenu(ByVal e As System.Object, ByVal o As TD.SandDock.ShowControlContextMenuEventArgs) Handles SandDockManager3.ShowControlContextMenu
        cmsWindow.Show(o.DockControl, o.Position)
    End Sub

    ''' <summary>
    ''' Float item: detaches the current dock window into a floating window. It has no Try, so a
    ''' failure propagates to the caller.
    ''' </summary>
    Private Sub ActivateDockControl(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmnuFloat.Click
        _activeDockControl.OpenFloating()
    End Sub

    ''' <summary>
    ''' Dock item. A tabbed document is reopened as an activated document; any other window is
    ''' docked. Exceptions are swallowed, so a failed dock leaves the window as it was.
    ''' </summary>
    Private Sub OpenDocumentWindow(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmnuDock.Click
        Try
            If TypeOf _activeDockControl Is UserTabbedDocument Then
                _activeDockControl.OpenDocument(WindowOpenMethod.OnScreenActivate)
            Else
                _activeDockControl.OpenDocked()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Auto Hide item. A tabbed document is simply reopened and activated; any other window flips
    ''' its Collapsed state, so two clicks restore the original state.
    ''' </summary>
    Private Sub ToggleDocumentFloating(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmnuAutoHide.Click
        Try
            If TypeOf _activeDockControl Is UserTabbedDocument Then
                _activeDockControl.OpenDocument(WindowOpenMethod.OnScreenActivate)
            Else
                _activeDockControl.Collapsed = Not _activeDockControl.Collapsed
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Close item: closes the current dock window. There is no Try, unlike the Dock and Auto Hide
    ''' handlers.
    ''' </summary>
    Private Sub ResetDockControl(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmnuClose.Click
        _activeDockControl.Close()
    End Sub

    ''' <summary>
    ''' Runs when ctxFreeze changes, but reads cmnuFreeze.Checked to choose between two table
    ''' strings. It gives the context-menu item and the main-menu item the same caption.
    ''' </summary>
    Private Sub UpdateStatusText(ByVal e As System.Object, ByVal o As System.EventArgs) Handles ctxFreeze.CheckedChanged
        If cmnuFreeze.Checked Then
            cmnuFreeze.Text = StringTable.Strings2.GetString(56562)
            mnuFreeze.Text = StringTable.Strings2.GetString(56562)
        Else
            cmnuFreeze.Text = StringTable.Strings2.GetString(56582)
            mnuFreeze.Text = StringTable.Strings2.GetString(56582)
        End If
    End Sub

    ''' <summary>
    ''' Shutdown sequence; each step depends on the ones before it. Logging is switched off and
    ''' pending messages are processed first. Then serial ports are closed, document tabs are
    ''' recorded and closed, comm settings are replaced with a fresh object, and the joined tab list
    ''' is written to the state table.
    ''' </summary>
    Private Sub SaveDockLayoutOnClose(ByVal e As System.Object, ByVal o As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Astronomy.AngleConverter.ErrorState = True
        btnLogFile.Checked = False
        RunExternalInitializer()
        Application.DoEvents()

        'disconect and close all comports active
        Try
            ' Only open ports are touched. Timeouts go to zero and both buffers are discarded so
            ' Close does not wait on pending I/O. Each port has its own Try, so a port that throws
            ' is skipped and later ports are still closed.
            For Each SerialPortObj As SerialPort In Astronomy.AngleConverter.PendingPorts
                Try
                    If SerialPortObj.IsOpen Then
                        SerialPortObj.WriteTimeout = 0
                        SerialPortObj.ReadTimeout = 0
                        SerialPortObj.DiscardInBuffer()
                        SerialPortObj.DiscardOutBuffer()
                        SerialPortObj.Close()
                    End If
                Catch ex As Exception

                End Try
            Next SerialPortObj
        Catch ex As Exception

        End Try

        ' Buffer for tab captions. It has 1025 slots (0 to 1024), but only indices below 1024 are
        ' ever filled.
        Dim szTemp(1024) As String
        ' Ends as the number of document tabs minus one. It stays at -1 when there are none, so
        ' the join loop below does not run and szApps is an empty string.
        Dim intpage As Integer = -1

        'get all tab document
        Dim SettingnewTabPages As TD.SandDock.DockControl() = submainControl.GetDockControls(DockSituation.Document)
        ' Each element is cast to TabbedDocument as the loop advances. The array is fixed when
        ' fetched, so closing tabs inside the loop does not disturb the iteration.
        For Each SettingnewTabPage As TD.SandDock.TabbedDocument In SettingnewTabPages
            intpage += 1
            If intpage < 1024 Then
                szTemp(intpage) = SettingnewTabPage.TabText
            End If
            SettingnewTabPage.Close()
        Next

        ' Processes the messages queued by the tab closes before the comm settings are replaced.
        Application.DoEvents()
        UpdateBaseCommSettings(New BaseCommSettings())

        Dim sbTabs As New StringBuilder
        ' Joins the captions with the table separator placed between items only. Tabs A, B, C give
        ' intpage = 2, which yields A, sep, B, sep, C, with no trailing separator.
        For i As Integer = 0 To intpage
            sbTabs.Append(szTemp(i))
            If i < intpage Then
                sbTabs.Append(StringTable.Strings2.GetString(56598))
            End If
        Next

        Dim szApps As String = sbTabs.ToString()

        ' The table is cleared so it holds exactly one row, carrying the restore list.
        Astronomy.AngleConverter.StateSettingsTable.Clear()
        Dim TempStateSettingRow As dsSettings.dtStateSettingsRow = CType(Astronomy.AngleConverter.StateSettingsTable.NewRow(), dsSettings.dtStateSettingsRow)
        TempStateSettingRow.AppsToRestore = szApps
        Astronomy.AngleConverter.StateSettingsTable.Rows.Add(TempStateSettingRow)

        StartDeviceSession()
    End Sub
End Class
