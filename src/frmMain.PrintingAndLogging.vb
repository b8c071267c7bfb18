' Partial form code covering several main-window actions: a close prompt that replaces open
' documents with a fresh replay log window, print preview and page-by-page printing of the focused
' rich text box, update checks, appending entries to a configurable log file, arrow-key nudging of
' course and velocity, and opening attitude documents. Printing relies on shared state:
' PreparePreview loads _documentText and _printText, and the PrintPage handler consumes _printText
' page by page. WriteLogEntry creates _logWriter on first use and reuses it afterwards.
Imports System.Text
Imports TD.SandDock
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Dim _printPreview As PrintPreviewDialog
    ''' <summary>
    ''' Full text of the last previewed box, kept so the print cursor can be reset once the final
    ''' page is produced.
    ''' </summary>
    Dim _documentText As String
    ''' <summary>
    ''' Text still waiting to be printed; each PrintPage call cuts off the part it drew.
    ''' </summary>
    Dim _printText As String

    ''' <summary>
    ''' Only a Yes answer continues. It saves the dock layout and goes on, while No and Cancel both
    ''' return with the log button enabled. When no document windows are open, the prompt is skipped
    ''' and a new replay log window opens directly.
    ''' </summary>
    Private Sub ConfirmClose()
        If SandDockManager1.GetDockControls(DockSituation.Document).Length > 0 Then
            If MessageBox.Show(g_LanguageLibrary.GetString("CloseAllWindowsQuestion"), g_LanguageLibrary.GetString("CloseAllWindowsCaption"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                LogFileToolStripButton.Enabled = False
                ' The layout-saving handler is called directly with no sender or event arguments.
                SaveDockLayoutOnClose(Nothing, Nothing)
            Else
                LogFileToolStripButton.Enabled = True
                Exit Sub
            End If
        End If
        Dim NewFile As BaseReplayLogFile = New BaseReplayLogFile
        NewFile.Manager = SandDockManager1
        NewFile.TabText = "Replay Log"
        NewFile.Text = NewFile.TabText
        NewFile.Open()
        PlaybackToolStripButton.Enabled = False
    End Sub

    ''' <summary>
    ''' The print button goes through the same preview path, so any printing starts from the preview
    ''' dialog.
    ''' </summary>
    Private Sub OnPreviewRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        PreparePreview(Nothing, Nothing)
    End Sub

    Private Sub PreparePreview(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' The method exits without a message unless a document is active and its focused control
        ' is a RichTextBox.
        If SandDockManager1.ActiveTabbedDocument Is Nothing Then
            Exit Sub
        End If
        If Not TypeOf SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Exit Sub
        End If
        Dim rtb As RichTextBox = New RichTextBox
        ' This cast replaces the RichTextBox created just above, so only the active box's text is
        ' used.
        rtb = CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
        _documentText = rtb.Text
        ' A working copy is made so PrintPage can shrink _printText while _documentText stays
        ' whole.
        _printText = _documentText
        _printPreview.ClientSize = New Size(900, 600)
        _printPreview.Document = docToPrint
        _printPreview.ShowDialog()
    End Sub

    Public Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        Dim charactersOnPage As Integer = 0
        Dim linesPerPage As Integer = 0

        ' Find out how many characters can be displayed on a single page
        ' given page bounds and printing font.
        Dim printFont As Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point)
        ' MeasureString reports how many characters fit inside the margin bounds. For example,
        ' with 10,000 characters and 3,800 fitting, the Substring below leaves 6,200 and
        ' HasMorePages is True, so the next page starts at character 3,800.
        e.Graphics.MeasureString(_printText, printFont, e.MarginBounds.Size, StringFormat.GenericTypographic, charactersOnPage, linesPerPage)

        ' Print characters that fit on a single page.
        e.Graphics.DrawString(_printText, printFont, System.Drawing.Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        ' The font is created and disposed on every page.
        printFont.Dispose()

        ' Strip off text that was already printed.
        _printText = _printText.Substring(charactersOnPage)
        e.HasMorePages = _printText.Length > 0

        ' After the last page, _printText is reset so a later render, such as printing after the
        ' preview, starts again from the top.
        If Not e.HasMorePages Then
            _printText = _documentText
        End If
    End Sub

    ''' <summary>
    ''' A licensed user asking directly always gets the check window. An automatic check opens it
    ''' only when _checkForUpdates is set and a newer version is reported. Unlicensed users see a
    ''' message only when they asked.
    ''' </summary>
    Private Sub CheckForNewVersion(ByVal bUserRequested As Boolean)
        Dim mNewVersionCheck As clsVersionUpdate
        mNewVersionCheck = New clsVersionUpdate
        If mNewVersionCheck.IsUserLicensed Then
            If bUserRequested = True Then
                Dim CheckFrm As BaseNewVersionCheck
                CheckFrm = New BaseNewVersionCheck
                CheckFrm.Manager = SandDockManager1
                CheckFrm.Text = g_LanguageLibrary.GetString("QuickCheckVersionTitle")
                CheckFrm.TabText = g_LanguageLibrary.GetString("QuickCheckVersionDesc")
                CheckFrm.Open()
            Else
                If _checkForUpdates = False Then
                    Exit Sub
                Else
                    If mNewVersionCheck.CheckNewerVersion = clsVersionUpdate.NewVersionAvailable.Available Then
                        Dim CheckFrm As BaseNewVersionCheck
                        CheckFrm = New BaseNewVersionCheck
                        CheckFrm.Manager = SandDockManager1
                        CheckFrm.Text = g_LanguageLibrary.GetString("QuickCheckVersionTitle")
                        CheckFrm.TabText = g_LanguageLibrary.GetString("QuickCheckVersionDesc")
                        CheckFrm.Open()
                    End If
                End If
            End If
        Else
            If bUserRequested = True Then
                MsgBox("No version information is available.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written unless at least one general settings row exists; the first row is used.
    ''' An empty location is replaced in that row with a path under the application data directory.
    ''' </summary>
    Private Sub WriteLogEntry(ByVal sMessage As String, ByVal sObjectId As String, ByVal sPort As String)
        Dim g As dsSettings.dtGeneralSettingsRow
        Dim objS As StringBuilder
        If Astronomy.AngleConverter.Settings.dtGeneralSettings.Count < 1 Then Exit Sub
        g = Astronomy.AngleConverter.Settings.dtGeneralSettings(0)
        If g.LogLocation = "" Or g.LogLocation Is Nothing Then
            g.LogLocation = Astronomy.AngleConverter.AppDataDirectory.FullName & "\Settings"
        End If
        Try
            ' LogLocation is treated as a file path. Its directory and an empty file are created
            ' if the file is missing.
            If Not File.Exists(g.LogLocation) Then
                Directory.CreateDirectory(Path.GetDirectoryName(g.LogLocation))
                File.Create(g.LogLocation).Close()
            End If
            ' The writer is opened once in append mode with ASCII encoding. AutoFlush pushes every
            ' entry to disk. Later calls reuse the writer, so a changed LogLocation has no effect
            ' while it stays open.
            If _logWriter Is Nothing Then
                _logWriter = New StreamWriter(g.LogLocation, True, Encoding.ASCII, 10000)
                _logWriter.AutoFlush = True
            End If
            ' The flags are stored as strings. Null ones become "False" so the CBool calls below
            ' can parse them.
            If g.IsLogDateTimeNull Then
                g.LogDateTime = CStr(False)
            End If
            If g.IsLogObjectIdNull Then
                g.LogObjectId = CStr(False)
            End If
            If g.IsLogPortNull Then
                g.LogPort = CStr(False)
            End If
            objS = New StringBuilder
            ' Fields go in the order date, object id, port, message, each followed by a semicolon.
            ' With only the date and port enabled, port "3" and message "ok", the entry is
            ' "<date>;3;ok".
            If CBool(g.LogDateTime) Then
                objS.Append(Now.ToString("F"))
                objS.Append(";")
            End If
            If CBool(g.LogObjectId) Then
                objS.Append(sObjectId)
                objS.Append(";")
            End If
            If CBool(g.LogPort) Then
                objS.Append(sPort)
                objS.Append(";")
            End If
            objS.Append(sMessage)
            ' Write adds no line break, so entries run together unless the message carries its
            ' own.
            _logWriter.Write(objS.ToString)
        Catch ex As Exception
            ' Any failure, including file creation or writer errors, is shown in a message box and
            ' the entry is dropped.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keys act only while ControlWindow has focus. KeyData includes modifiers, so Shift+Left does
    ''' not match Keys.Left.
    ''' </summary>
    Private Sub HandleArrowKeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If ControlWindow.ContainsFocus Then
            Try
                Dim k As Keys = e.KeyData
                Select Case k
                    Case Keys.Left
                        If nudCourse.Enabled Then
                            If nudCourse.Value > nudCourse.Minimum Then
                                nudCourse.Value = nudCourse.Value - 1
                            End If
                        End If
                    Case Keys.Right
                        If nudCourse.Enabled Then
                            If nudCourse.Value < nudCourse.Maximum Then
                                nudCourse.Value = nudCourse.Value + 1
                            End If
                        End If
                    Case Keys.Down
                        If nudVelocity.Enabled Then
                            If nudVelocity.Value > nudVelocity.Minimum Then
                                ' A step that would go past a bound, such as a value within 0.1 of
                                ' the limit, throws. The empty Catch below swallows it and the
                                ' value stays unchanged.
                                nudVelocity.Value = nudVelocity.Value - 0.1
                            End If
                        End If
                    Case Keys.Up
                        If nudVelocity.Enabled Then
                            If nudVelocity.Value < nudVelocity.Maximum Then
                                nudVelocity.Value = nudVelocity.Value + 0.1
                            End If
                        End If
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The tab texts of open documents go to the chooser dialog, which returns the chosen name in
    ''' its Tag. Cancelling disposes the dialog and opens nothing.
    ''' </summary>
    Private Sub ExportAttitudes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttitude.Click
        Dim mS As ArrayList
        Dim NewFile As frmOpenInstrument
        Dim mFileToOpen As String
        Dim DockWindow As DockControl()
        Dim i As Integer
        Dim NewChild As TabbedDocument
        mS = New ArrayList
        DockWindow = SandDockManager1.GetDockControls(DockSituation.Document)
        For i = 0 To DockWindow.Length - 1
            NewChild = DockWindow(i)
            mS.Add(NewChild.TabText)
        Next
        NewFile = New frmOpenInstrument(g_LanguageLibrary.GetString("NewInstrument"), mS)
        If NewFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            mFileToOpen = CStr(NewFile.Tag)
            NewFile.Dispose()
        Else
            NewFile.Dispose()
            Exit Sub 'user cancelled operation;)
        End If
        Dim mDocumentName As String
        Dim NewDocument As BaseAttitude
        NewDocument = New BaseAttitude
        NewDocument.Manager = SandDockManager1
        ' Choosing the localized new-instrument entry gets a generated unique name; any other
        ' choice is used as the tab text unchanged.
        If mFileToOpen = g_LanguageLibrary.GetString("NewInstrument") Then
            mDocumentName = GetUniqueDocumentName(mFileToOpen)
        Else
            mDocumentName = mFileToOpen
        End If
        NewDocument.TabText = mDocumentName
        NewDocument.Text = NewDocument.TabText
        NewDocument.Open()
    End Sub

End Class
