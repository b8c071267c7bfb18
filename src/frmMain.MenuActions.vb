' Wires the main form's menu items and toolbar buttons to actions on the documents docked in
' SandDockManager1. Most handlers either relay to other form methods or read the active tabbed
' document and branch on its Tag, its TabText or a named child control, comparing against strings
' fetched from StringTable.Strings2. The play dropdown sets or clears AngleConverter.ReadingActive
' before it closes the document or runs a playback. Batch actions walk either the instrument tree
' or every docked document in turn.
#Region " Imports "

Imports TD.SandDock
Imports Astronomy

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Methods "

#Region "Menu Actions"

    ''' <summary>
    ''' Relays the New menu click to CreateNewDocument, passing the original sender and event
    ''' arguments unchanged.
    ''' </summary>
    Private Sub HandleRelayEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        CreateNewDocument(sender, e)
    End Sub

    ''' <summary>
    ''' The Open menu item is routed to EditGeneralSettings rather than to a file dialog.
    ''' </summary>
    Private Sub HandleSenderEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        EditGeneralSettings(sender, e)
    End Sub

    ''' <summary>
    ''' The Exit menu item and the close toolbar button share one handler, so both close the whole
    ''' form.
    ''' </summary>
    Private Sub RefreshFormState(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub ReloadGeneralSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsiGeneralSettings.Click
        ' The menu entry is disabled before the settings document opens, so it cannot be clicked
        ' again. The toolbar button below also disables this menu entry, but the button itself
        ' stays enabled.
        tsiGeneralSettings.Enabled = False
        ApplyGeneralSettings()
    End Sub

    Private Sub OnSettingsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralSettingsToolstripButton.Click
        tsiGeneralSettings.Enabled = False
        ApplyGeneralSettings()
    End Sub

    ''' <summary>
    ''' Builds a new settings document on each call and attaches it to SandDockManager1 so that it
    ''' docks as a tab. Its window text is copied from the tab text before it is opened.
    ''' </summary>
    Private Sub ApplyGeneralSettings()
        Dim frgs As New BaseGeneralSettings
        frgs.Manager = SandDockManager1
        frgs.TabText = StringTable.Strings2.GetString(57468)
        frgs.Text = frgs.TabText
        frgs.Open()
    End Sub

    Private Function GetNullObject() As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Does nothing when no tabbed document is active. A document whose Tag matches the stored
    ''' string goes to OpenDocument2, and any other document starts a device session.
    ''' </summary>
    Private Sub ProcessSelectedFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        If SandDockManager1.ActiveTabbedDocument IsNot Nothing Then
            If SandDockManager1.ActiveTabbedDocument.Tag = StringTable.Strings2.GetString(40936) Then
                OpenDocument2(sender, e)
            Else
                StartDeviceSession()
            End If
        End If
    End Sub

    Private Sub OnRefreshTreeClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadToolStripButton.Click
        ProcessTreeNodes()
    End Sub

    ''' <summary>
    ''' Visits every grandchild of the first root node of trvInstruments. It sets SelectedNode
    ''' before each ProcessSelectedTarget call, because that call takes no node argument.
    ''' </summary>
    Private Sub ProcessTreeNodes()
        Try
            ' An empty tree is skipped. Any exception ends the whole walk and shows one message
            ' box.
            If trvInstruments.Nodes.Count > 0 Then
                For Each tn As TreeNode In trvInstruments.Nodes(0).Nodes
                    ' Looping over an ArrayList copy of the child nodes keeps the enumeration
                    ' valid if processing adds or removes nodes.
                    For Each child As TreeNode In New ArrayList(tn.Nodes)
                        child.Text.Split()
                        trvInstruments.SelectedNode = child
                        ProcessSelectedTarget()
                    Next
                Next
            End If
        Catch ex As Exception
            MsgBox(StringTable.Strings2.GetString(57504))
        End Try
    End Sub

    ''' <summary>
    ''' Hides the play dropdown only while the play button is pressed.
    ''' </summary>
    Private Sub OnCloseDockControlClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If tsbPlay.Pressed Then
            tsbPlay.HideDropDown()
        End If
    End Sub

    Private Sub OnPlayFileItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PlayToolStripButton.DropDownItemClicked
        ' Reads the file name from the active document's child control, looked up by a stored key,
        ' before the clicked item is examined.
        Dim fileName As String = SandDockManager1.ActiveTabbedDocument.Controls(StringTable.Strings2.GetString(57362)).Text

        ' One dropdown entry switches to reading mode. It disables save, print and play, then
        ' closes the active document. Any other entry clears reading mode and plays the file,
        ' passing the item's text as the second argument.
        If e.ClickedItem.Text = StringTable.Strings2.GetString(47528) Then
            AngleConverter.ReadingActive = True
            tsbSave.Enabled = False
            tsbPrint.Enabled = False
            tsbPlay.Enabled = False
            SandDockManager1.ActiveTabbedDocument.Close()
        Else
            AngleConverter.ReadingActive = False
            Call New clsPlayFile().Run(fileName, e.ClickedItem.Text)
        End If
    End Sub

    Private Sub OnHelpAboutClick(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New frmAbout

        frmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the help file named by HelpProvider1.HelpNamespace at its default page.
    ''' </summary>
    Private Sub OnFileOpenClick(ByVal sender As Object, ByVal e As EventArgs)
        System.Windows.Forms.Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    ''' <summary>
    ''' Opens the same help file at its index.
    ''' </summary>
    Private Sub OnFileSaveClick(ByVal sender As Object, ByVal e As EventArgs)
        System.Windows.Forms.Help.ShowHelpIndex(Me, HelpProvider1.HelpNamespace)
    End Sub

    ''' <summary>
    ''' Opens the help file's search page with an empty keyword.
    ''' </summary>
    Private Sub OnHelpFindClick(ByVal sender As Object, ByVal e As EventArgs)
        System.Windows.Forms.Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Find, "")
    End Sub

    Private Sub ShowAboutBox(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolStripButton.Click

        Dim frmAbout As New frmAbout

        frmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' For each dock control shown as a document, the first three characters of its tab text decide
    ''' whether it is started. On a match, the error flag is cleared and a method named by a stored
    ''' string is invoked late-bound. For example, tab text "ABC-1" yields the prefix "ABC", and a
    ''' two-character tab text yields both characters. An exception ends the loop for all remaining
    ''' controls.
    ''' </summary>
    Private Sub ValidateDockedControls(ByVal sender As Object, ByVal e As EventArgs) Handles btnStartAll.Click
        Try
            Dim docs As DockControl() = SandDockManager1.GetDockControls()
            For Each dc As DockControl In docs
                If dc.DockSituation = DockSituation.Document Then
                    Dim prefix As String = Mid(dc.TabText, 1, 3)
                    Select Case prefix
                        Case StringTable.Strings2.GetString(6740), _
                             StringTable.Strings2.GetString(8330), _
                             StringTable.Strings2.GetString(12956), _
                             StringTable.Strings2.GetString(44060), _
                             StringTable.Strings2.GetString(44070), _
                             StringTable.Strings2.GetString(44080), _
                             StringTable.Strings2.GetString(44090), _
                             StringTable.Strings2.GetString(44100), _
                             StringTable.Strings2.GetString(44110), _
                             StringTable.Strings2.GetString(57636)
                            AngleConverter.ErrorState = False
                            CallByName(dc, StringTable.Strings2.GetString(57646), CallType.Method, Nothing, Nothing)
                    End Select
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Project Wizards"

    ''' <summary>
    ''' Collects the tab text of every open document for the open-instrument dialog. On OK the
    ''' chosen instrument is shown in a message box, and the dialog is disposed either way.
    ''' </summary>
    Private Sub OnOpenInstrumentClick(ByVal Sender As Object, ByVal e As EventArgs)

        Dim openDocuments As New ArrayList
        Dim docs As DockControl() = SandDockManager1.GetDockControls(DockSituation.Document)
        For Each doc As TabbedDocument In docs
            openDocuments.Add(doc.TabText)
        Next

        Dim tmpImportForm As New frmOpenInstrument("", openDocuments)
        If tmpImportForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MsgBox(CStr(tmpImportForm.SelectedInstrument))
        End If
        tmpImportForm.Dispose()

    End Sub

#End Region

#Region "Project Management"

    ''' <summary>
    ''' Asks a yes/no/cancel question about the active document. Yes passes its tab text to
    ''' ParseSentence and refreshes the document, while No and Cancel both return without acting.
    ''' </summary>
    Private Sub ConfirmAndDeleteFile(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolstripButton.Click

        If SandDockManager1.ActiveTabbedDocument Is Nothing Then
            Return
        End If

        ' Ask the user about saving the document
        Dim result As DialogResult
        result = MessageBox.Show(StringTable.Strings2.GetString(57570) & SandDockManager1.ActiveTabbedDocument.TabText & StringTable.Strings2.GetString(6694), _
                   StringTable.Strings2.GetString(57602), MessageBoxButtons.YesNoCancel)

        Select Case result
            Case Windows.Forms.DialogResult.Cancel
                ' The user wants to cancel the operation
                Return
            Case Windows.Forms.DialogResult.Yes
                Try
                    ParseSentence(SandDockManager1.ActiveTabbedDocument.TabText)
                    SandDockManager1.ActiveTabbedDocument.Refresh()
                Catch ex As Exception
                End Try
        End Select

    End Sub

#End Region

#End Region

End Class
