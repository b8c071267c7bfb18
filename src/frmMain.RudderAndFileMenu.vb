' Keeps the main window in step with a numeric up-down and handles the file commands for tabbed
' BaseTextEditor documents. When the rudder value changes, a shared threshold, a toggle and a
' track bar are updated first. Then the active tabbed document is updated according to its tag.
' New and opened editors join the same dock manager and share one counter, and opening either kind
' enables the save, print and play buttons. Save writes the active editor's rich text to the path
' held in one of its child controls, and falls back to Save As while the document still has a
' new-document title.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both CreateNewDocument and EditGeneralSettings increment this counter, so the numbers given
    ''' to new documents skip past opened files: new, then open, then new gives the second new
    ''' document the number 3.
    ''' </summary>
    Dim _documentCounter As Integer
#Region "Code Start Form"
    ''' <summary>
    ''' Here e is the sender, the changed up-down. Its properties are read late-bound, so a sender
    ''' without those properties fails at run time.
    ''' </summary>
    Private Sub SyncNumericSettings(ByVal e As Object, ByVal o As System.EventArgs) Handles udRudder.ValueChanged
        ' The value is stored in a shared property of Astronomy.AngleConverter, so code elsewhere
        ' that reads it sees the latest rudder setting.
        Astronomy.AngleConverter.Threshold = LateGetProperty(e, Nothing, StringTable.Strings2.GetString(53258), New Object() {}, Nothing, Nothing, Nothing)
        ' A property value of zero turns the toggle on, and any other value turns it off.
        If LateGetProperty(e, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing) = 0 Then
            SetToggleState(GetToggleControl(Me), True)
        Else
            SetToggleState(GetToggleControl(Me), False)
        End If
        ' CInt rounds the same property value to a whole number for the track bar. A value of 2.5
        ' becomes 2, because CInt rounds halves to even.
        SetTrackBarValue(GetRudderTrackBar(Me), CInt(LateGetProperty(e, Nothing, StringTable.Strings2.GetString(13274), New Object() {}, Nothing, Nothing, Nothing)))

        ' The updates above still run when no document is open. Everything below needs an active
        ' tabbed document.
        If GetActiveTabbedDocument(InvokeFrmMainOperation(Me)) Is Nothing Then
            Exit Sub
        End If

        ' These four tag checks are separate If blocks, and each one reads the active document
        ' again. A document is updated only by the block whose table string matches its tag.
        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(20886) Then
            Try
                ' The sender's decimal value is turned to text, and one table substring is
                ' replaced by another before it is shown. Any exception is swallowed, so a missing
                ' control leaves the text unchanged.
                SetControlText(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(6392)), Replace(GetNumericValue(CType(e, NumericUpDown)).ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            Catch ex As Exception
            End Try
        End If

        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(13288) Then
            Try
                ' The NumericUpDown is found two levels down, inside a named child of a named
                ' child of the document. A missing level gives Nothing, which the checks below
                ' test for.
                Dim tmpCtrl As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(57362))), StringTable.Strings2.GetString(35222)), Control)
                Dim tmpTextBox As TextBox
                Dim myUpDown As NumericUpDown
                Dim myVal As Decimal
                tmpTextBox = CType(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(6392)), TextBox)
                If Not tmpCtrl Is Nothing Then
                    myUpDown = CType(GetControlByName(GetControls(tmpCtrl), StringTable.Strings2.GetString(35304)), NumericUpDown)
                    If Not myUpDown Is Nothing Then
                        If GetNumericValue(GetRudderControl(Me)) = 0 Then
                            SetNumericValue(myUpDown, 0)
                            SetTextBoxText(tmpTextBox, CStr(0))
                        Else
                            SetTextBoxText(tmpTextBox, CStr(GetNumericValue(GetRudderControl(Me))))
                            Dim rudderScale As Integer = CInt(708D / GetNumericMaximum(GetRudderControl(Me)))
                            ' The target gets velocity divided by rudder. For example, velocity
                            ' 300 and rudder 0.2 give 1500, which the check below turns into 709.
                            myVal = GetNumericValue(GetVelocityControl(Me)) / GetNumericValue(GetRudderControl(Me))
                            ' A result above 708 becomes 709, and a result below -708 becomes
                            ' -709. Results from -708 to 708 pass through unchanged.
                            If (myVal > 708) Then
                                myVal = 709
                            ElseIf (myVal < -708) Then
                                myVal = -709
                            End If
                            SetNumericValue(myUpDown, myVal)
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Only this branch reports its failures, showing a table prefix followed by the
                ' exception message. The other branches ignore errors.
                ShowMessageBox(StringTable.Strings2.GetString(57384) & GetExceptionMessage(ex))
            End Try
        End If

        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(8330) Then
            Try
                SetControlText(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(6392)), Replace(GetNumericValue(CType(e, NumericUpDown)).ToString(), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018)))
            Catch ex As Exception
            End Try
        End If

        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(6632) Then
            Try
                Dim tmpPanel As Control = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(56914))), StringTable.Strings2.GetString(202)), Control)
                Dim nudModuleZoom As NumericUpDown
                Dim zoomFactor As Integer
                Dim zoomLevel As Integer
                If Not tmpPanel Is Nothing Then
                    nudModuleZoom = CType(GetControlByName(GetControls(tmpPanel), StringTable.Strings2.GetString(562)), NumericUpDown)
                    If Not nudModuleZoom Is Nothing Then
                        ' The rudder value is scaled so that its maximum maps near 708. With a
                        ' maximum of 100, 708/100 = 7.08 gives a factor of 7, and a rudder value
                        ' of 50 gives a zoom of 350.
                        zoomFactor = CInt(708D / GetNumericMaximum(GetRudderControl(Me)))
                        zoomLevel = CInt(GetNumericValue(GetRudderControl(Me)) * zoomFactor)
                        ' A zoom above 708 is set to 709, and one below -708 to -709, before it is
                        ' written to the zoom control.
                        If (zoomLevel > 708) Then
                            zoomLevel = 709
                        ElseIf (zoomLevel < -708) Then
                            zoomLevel = -709
                        End If
                        SetNumericValue(nudModuleZoom, zoomLevel)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
#End Region

#Region "File Menu Click"
    ''' <summary>
    ''' Not wired by a Handles clause here. The editor must join the dock manager before
    ''' OpenTabbedDocument shows it as a tab.
    ''' </summary>
    Private Sub CreateNewDocument(ByVal e As Object, ByVal o As System.EventArgs)
        Dim oDoc As BaseTextEditor = New BaseTextEditor()
        Me.SetDockControlManager(oDoc, Me.InvokeFrmMainOperation(Me))
        Me._documentCounter += 1
        Me.SetDockControlTabText(oDoc, StringTable.Strings2.GetString(56454) & Me._documentCounter)
        Me.SetDockControlText(oDoc, Me.GetDockControlTabText(oDoc))
        Me.OpenTabbedDocument(oDoc)
        ' With a document open, save, print and play become available.
        Me.SetToolStripItemEnabled(Me.GetSaveButton(Me), True)
        Me.SetToolStripItemEnabled(Me.GetPrintButton(Me), True)
        Me.SetToolStripItemEnabled(Me.GetPlayButton(Me), True)
    End Sub
#End Region
#Region "File Saving Code"
    ''' <summary>
    ''' Despite its name, this method opens a file into a new editor. The dialog starts at the last
    ''' file path stored in the settings.
    ''' </summary>
    Private Sub EditGeneralSettings(ByVal e As Object, ByVal o As System.EventArgs)
        Dim MySettings As dsSettings.dtGeneralSettingsRow
        Dim myTmpStr As String
        Dim myFileName As String
        ' Uses the first row of the general settings table, so that table needs a row at index 0.
        MySettings = CType(GetDataRowAt(GetDataTableRows(Astronomy.AngleConverter.GeneralSettingsTable), 0), dsSettings.dtGeneralSettingsRow)
        myTmpStr = ""
        ' A Nothing path leaves the dialog's starting name empty.
        If Not GetLastFilePath(MySettings) Is Nothing Then
            myTmpStr = DirectCast(GetLastFilePath(MySettings), String)
        End If
        myFileName = ""
        SetDialogFileName(GetOpenFileDialog(Me), myTmpStr)
        ' On Cancel nothing is created and the counter is not incremented.
        If (ShowFileDialog(GetOpenFileDialog(Me)) = Windows.Forms.DialogResult.OK) Then
            myFileName = DirectCast(GetDialogFileName(GetOpenFileDialog(Me)), String)
            Dim mydlg As New BaseTextEditor()
            Me.SetDockControlManager(mydlg, Me.InvokeFrmMainOperation(Me))
            ' The chosen path is written into a named child of the new editor before the editor is
            ' shown.
            SetControlText(GetControlByName(GetControls(mydlg), StringTable.Strings2.GetString(8340)), myFileName)
            Me._documentCounter += 1
            ' Opened files get their file name as the tab title, not a numbered prefix.
            Me.SetDockControlTabText(mydlg, ExtractFileName(myFileName))
            Me.SetDockControlText(mydlg, Me.GetDockControlTabText(mydlg))
            Me.OpenTabbedDocument(mydlg)
            Me.SetToolStripItemEnabled(Me.GetSaveButton(Me), True)
            Me.SetToolStripItemEnabled(Me.GetPrintButton(Me), True)
            Me.SetToolStripItemEnabled(Me.GetPlayButton(Me), True)
        End If
    End Sub

    ''' <summary>
    ''' This is the Save command. It acts only on active documents whose tag matches the editor tag,
    ''' and ignores other documents.
    ''' </summary>
    Friend Sub OpenDocument2(ByVal e As Object, ByVal o As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim myEditor As BaseTextEditor
        Dim myRichText As RichTextBox
        Dim myPath As String
        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(40936) Then
            ' A title starting with the new-document prefix, together with a path control still
            ' holding its table default, means the document has never been saved, so Save As asks
            ' for a path. Because the test uses And rather than AndAlso, both sides are always
            ' evaluated.
            If Mid(GetDockControlText(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), 1, 4) = StringTable.Strings2.GetString(56454) And GetControlText(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(57362))) = StringTable.Strings2.GetString(40426) Then
                SaveDocumentAs(e, o)
            Else
                myEditor = CType(GetActiveTabbedDocument(InvokeFrmMainOperation(Me)), BaseTextEditor)
                myRichText = New RichTextBox()
                myRichText = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(57362))), StringTable.Strings2.GetString(40478)), RichTextBox)
                myPath = DirectCast(GetControlText(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(57362))), String)
                Try
                    ' The rich text box content is saved as plain text. IsModified is cleared only
                    ' if the write succeeds.
                    SaveRichTextFile(myRichText, myPath, RichTextBoxStreamType.PlainText)
                    myEditor.IsModified = False
                Catch ex As System.IO.IOException
                    ShowMessageBox(GetExceptionMessage(ex))
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also called from the Save handler for documents that have never been saved.
    ''' </summary>
    Friend Sub SaveDocumentAs(ByVal e As Object, ByVal o As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim mySaveDlg As SaveFileDialog
        Dim myEditor As BaseTextEditor
        Dim myRichText As RichTextBox
        Dim myPath As String
        If GetControlTag(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) = StringTable.Strings2.GetString(40936) Then
            mySaveDlg = New SaveFileDialog()
            ' The extension is added and the default extension applied, missing folders are
            ' rejected, and overwriting needs confirmation before the dialog returns OK.
            SetAddExtension(mySaveDlg, True)
            SetDefaultExt(mySaveDlg, StringTable.Strings2.GetString(21378))
            SetCheckPathExists(mySaveDlg, True)
            SetOverwritePrompt(mySaveDlg, True)
            SetDialogFilter(mySaveDlg, StringTable.Strings2.GetString(32864))
            SetDialogTitle(mySaveDlg, StringTable.Strings2.GetString(57434))
            ' The suggested name comes from the document's current title.
            SetDialogFileName(mySaveDlg, ExtractFileName(GetDockControlText(GetActiveTabbedDocument(InvokeFrmMainOperation(Me)))))
            If (ShowFileDialog(mySaveDlg) = Windows.Forms.DialogResult.OK) Then
                myEditor = CType(GetActiveTabbedDocument(InvokeFrmMainOperation(Me)), BaseTextEditor)
                myRichText = New RichTextBox()
                myRichText = CType(GetControlByName(GetControls(GetControlByName(GetControls(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), StringTable.Strings2.GetString(57362))), StringTable.Strings2.GetString(40478)), RichTextBox)
                myPath = DirectCast(GetDialogFileName(mySaveDlg), String)
                Try
                    SaveRichTextFile(myRichText, myPath, RichTextBoxStreamType.PlainText)
                    myEditor.IsModified = False
                    ' Later saves go to the chosen file, under its name.
                    SetControlText(GetControlByName(GetControls(myEditor), StringTable.Strings2.GetString(57362)), myPath)
                    ' The tab and control text are retitled to the saved file's name. This also
                    ' removes the new-document prefix, so the next Save writes directly without a
                    ' dialog.
                    Me.SetDockControlTabText(myEditor, ExtractFileName(myPath))
                    Me.SetDockControlText(myEditor, Me.GetDockControlTabText(myEditor))
                Catch ex As System.IO.IOException
                    ShowMessageBox(GetExceptionMessage(ex))
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' These three handlers forward toolbar clicks with the sender and arguments unchanged: Cut
    ''' goes to OnActionOne, Copy to OnActionTwo and Paste to OnActionThree.
    ''' </summary>
    Private Sub OnActionOneClick(ByVal e As Object, ByVal o As System.EventArgs) Handles CutToolStripButton.Click
        OnActionOne(e, o)
    End Sub

    Private Sub OnPrintClick(ByVal e As Object, ByVal o As System.EventArgs) Handles CopyToolStripButton.Click
        OnActionTwo(e, o)
    End Sub

    Private Sub OnCloseClick(ByVal e As Object, ByVal o As System.EventArgs) Handles PasteToolStripButton.Click
        OnActionThree(e, o)
    End Sub

#End Region
End Class
