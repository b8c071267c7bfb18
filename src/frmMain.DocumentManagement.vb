' Handles the main form's menu and toolbar clicks that open documents and tool windows in the
' SandDock layout. The three instrument handlers share one pattern. They collect the tab text of
' every open document and pass that list, with the "*.pdi" filter, to frmOpenInstrument. On OK,
' the chosen name becomes the title of a newly created instrument document, which gets the main
' form's manager and is opened. Both communications handlers go through ApplyCommSettings, the
' window handlers show fixed dockable windows, and the edit-menu handlers forward to helpers.
Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'document management

    Private Sub OpenInstrumentAndRun(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnAIS.Click
        ' Opens an AIS instrument document. The type comes from one of five fixed names the dialog
        ' can return, each of which gets a new "*.pdi" title. For any other name, the type comes
        ' from the Type column of the target row whose Id equals that name.
        Dim i As Int32
        Dim MyTextEditor As TabbedDocument
        Dim AllTextEditors As New ArrayList
        Dim FileName As String
        Dim DocumentTitle As String
        Dim MyNewTextEditor As Object
        Dim TargetType As String

        ' Now add all the files...
        Dim AllFormDockControls As DockControl() = GetDockControlsOf(InvokeFrmMainOperation(Me), DockSituation.Document)
        ' Treats every control docked as a document as a TabbedDocument, and hands their tab texts
        ' to the dialog as the names already open.
        For i = 0 To AllFormDockControls.Length - 1
            MyTextEditor = CType(AllFormDockControls(i), TabbedDocument)
            AddToArrayList(AllTextEditors, GetDockControlTabText(MyTextEditor))
        Next
        Dim fo As New frmOpenInstrument("*.pdi", AllTextEditors)
        ' Cancel ends the handler without creating anything. An exception while showing the dialog
        ' or reading its result is shown as a message and also ends it. Finally disposes the
        ' dialog on every path.
        Try
            If ShowFormDialog(fo) = Windows.Forms.DialogResult.OK Then
                FileName = ToStringValue(InvokeOpenInstrumentMethod(fo))
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ShowMessageBox(GetExceptionMessage(ex))
            Exit Sub
        Finally
            fo.Dispose()
        End Try
        ' From here the five AIS classes share one Object variable, so Manager, TabText, Text and
        ' Open are late-bound and resolved at run time.
        MyNewTextEditor = New Object

        ' The five comparison strings come from the string table. A match gets a fresh title from
        ' GetNewDocumentTitle rather than keeping the returned name.
        If FileName = StringTable.Strings2.GetString(56358) Then
            MyNewTextEditor = New AIS_ClassA_Vessel
            DocumentTitle = GetNewDocumentTitle("*.pdi")
        ElseIf FileName = StringTable.Strings2.GetString(56370) Then
            MyNewTextEditor = New AIS_ClassB_Vessel
            DocumentTitle = GetNewDocumentTitle("*.pdi")
        ElseIf FileName = StringTable.Strings2.GetString(56382) Then
            MyNewTextEditor = New AIS_Base_Station
            DocumentTitle = GetNewDocumentTitle("*.pdi")
        ElseIf FileName = StringTable.Strings2.GetString(56394) Then
            MyNewTextEditor = New AIS_SAR_Aircraft
            DocumentTitle = GetNewDocumentTitle("*.pdi")
        ElseIf FileName = StringTable.Strings2.GetString(56406) Then
            MyNewTextEditor = New AIS_Aid_To_Navigation
            DocumentTitle = GetNewDocumentTitle("*.pdi")
        Else
            ' Any other name is taken as a target id and used as the title unchanged. Every row of
            ' the target table is scanned with no early exit, so if several rows share the id, the
            ' last one with a listed type wins. A type outside the five listed leaves the variable
            ' as the plain Object.
            DocumentTitle = FileName
            For Each MyTargetRow As dsInstruments.dtTargetRow In GetDataTableRows(Astronomy.AngleConverter.TargetTable)
                If GetTargetRowId(MyTargetRow) = DocumentTitle Then
                    TargetType = GetTargetRowType(MyTargetRow)
                    If TargetType = "Class A Vessel" Then
                        MyNewTextEditor = New AIS_ClassA_Vessel
                    ElseIf TargetType = "Class B Vessel" Then
                        MyNewTextEditor = New AIS_ClassB_Vessel
                    ElseIf TargetType = "Base Station" Then
                        MyNewTextEditor = New AIS_Base_Station
                    ElseIf TargetType = "SAR Aircraft" Then
                        MyNewTextEditor = New AIS_SAR_Aircraft
                    ElseIf TargetType = "Aid To Navigation" Then
                        MyNewTextEditor = New AIS_Aid_To_Navigation
                    End If
                End If
            Next
        End If

        Try
            ' All four steps share one catch, so an exception in any of them shows the same fixed
            ' message and skips the steps after it.
            MyNewTextEditor.Manager = InvokeFrmMainOperation(Me)
            MyNewTextEditor.TabText = DocumentTitle
            MyNewTextEditor.Text = MyNewTextEditor.TabText
            MyNewTextEditor.Open()
        Catch ex As Exception
            ShowMessageBox("There was an error sending the Path to the Instrument.")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same dialog flow as the AIS handler but always builds a BaseCustom. If the dialog
    ''' returns the literal "*.pdi", the document is new and GetNewDocumentTitle supplies the name;
    ''' any other return value is used directly as the title.
    ''' </summary>
    Private Sub ImportCustomInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnCustom.Click
        Dim i As Int32
        Dim MyTextEditor As TabbedDocument
        Dim AllTextEditors As New ArrayList
        Dim FileName As String

        ' Now add all the files...
        Dim AllFormDockControls As DockControl() = GetDockControlsOf(InvokeFrmMainOperation(Me), DockSituation.Document)
        For i = 0 To AllFormDockControls.Length - 1
            MyTextEditor = CType(AllFormDockControls(i), TabbedDocument)
            AddToArrayList(AllTextEditors, GetDockControlTabText(MyTextEditor))
        Next
        ' Using disposes the dialog even when setting up the new document throws. Unlike the AIS
        ' handler, exceptions here are not caught.
        Using fo As New frmOpenInstrument("*.pdi", AllTextEditors)
            If ShowFormDialog(fo) = Windows.Forms.DialogResult.OK Then
                FileName = ToStringValue(InvokeOpenInstrumentMethod(fo))
                Dim DocumentTitle As String = "*.pdi"

                Dim MyNewTextEditor As BaseCustom = New BaseCustom
                SetDockControlManager(MyNewTextEditor, InvokeFrmMainOperation(Me))
                ' Example: a return of "*.pdi" gets a generated title, while a return of an
                ' existing name keeps that name.
                If FileName = "*.pdi" Then
                    DocumentTitle = GetNewDocumentTitle(FileName)
                Else
                    DocumentTitle = FileName
                End If
                SetDockControlTabText(MyNewTextEditor, DocumentTitle)
                ' Text is copied from the tab text after the tab text is set, so the two captions
                ' match.
                SetDockControlText(MyNewTextEditor, GetDockControlTabText(MyNewTextEditor))
                OpenTabbedDocument(MyNewTextEditor)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Follows the same flow as ImportCustomInstrument, except that it creates a BaseBAM document.
    ''' </summary>
    Private Sub ImportBamInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnBAM.Click
        Dim i As Int32
        Dim MyTextEditor As TabbedDocument
        Dim AllTextEditors As New ArrayList
        Dim FileName As String

        ' Now add all the files...
        Dim AllFormDockControls As DockControl() = GetDockControlsOf(InvokeFrmMainOperation(Me), DockSituation.Document)
        For i = 0 To AllFormDockControls.Length - 1
            MyTextEditor = CType(AllFormDockControls(i), TabbedDocument)
            AddToArrayList(AllTextEditors, GetDockControlTabText(MyTextEditor))
        Next
        Using fo As New frmOpenInstrument("*.pdi", AllTextEditors)
            If ShowFormDialog(fo) = Windows.Forms.DialogResult.OK Then
                FileName = ToStringValue(InvokeOpenInstrumentMethod(fo))
                Dim DocumentTitle As String = "*.pdi"

                Dim MyNewTextEditor As BaseBAM = New BaseBAM
                SetDockControlManager(MyNewTextEditor, InvokeFrmMainOperation(Me))
                If FileName = "*.pdi" Then
                    DocumentTitle = GetNewDocumentTitle(FileName)
                Else
                    DocumentTitle = FileName
                End If
                SetDockControlTabText(MyNewTextEditor, DocumentTitle)
                SetDockControlText(MyNewTextEditor, GetDockControlTabText(MyNewTextEditor))
                OpenTabbedDocument(MyNewTextEditor)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The menu item and the toolbar button each disable both controls before opening the settings
    ''' document. Nothing in this code re-enables them, so the command cannot be started again from
    ''' either one here.
    ''' </summary>
    Private Sub UpdateControlStates(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CommunicationsSettingsToolStripMenuItem.Click
        SetMenuItemEnabled(GetCommunicationsSettingsMenuItem(Me), False)
        Dim i As Int32 = 0
        SetToolStripItemEnabled(GetCommunicationsSettingsButton(Me), False)
        ApplyCommSettings()
    End Sub

    ''' <summary>
    ''' Does the same as UpdateControlStates, but for the toolbar button.
    ''' </summary>
    Private Sub RefreshControlStates(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CommunicationsSettingsToolstripButton.Click
        SetMenuItemEnabled(GetCommunicationsSettingsMenuItem(Me), False)
        SetToolStripItemEnabled(GetCommunicationsSettingsButton(Me), False)
        ApplyCommSettings()
    End Sub

    Private Sub ApplyCommSettings()
        Dim i As Int32 = 0

        ' The status text is shown only while the settings document is created and opened, and is
        ' then cleared to empty.
        SetToolStripItemText(GetStatusStrip(Me), "No Instrument Selected")
        Dim MyCommSettings As New BaseCommSettings
        SetDockControlManager(MyCommSettings, InvokeFrmMainOperation(Me))
        ' The tab title comes from the string table, and Text mirrors it as with the instrument
        ' documents.
        SetDockControlTabText(MyCommSettings, StringTable.Strings2.GetString(18832))
        SetDockControlText(MyCommSettings, GetDockControlTabText(MyCommSettings))
        OpenTabbedDocument(MyCommSettings)
        SetToolStripItemText(GetStatusStrip(Me), "")
    End Sub

    ''' <summary>
    ''' Only the instruments window is given the main form's manager before opening; the targets,
    ''' control and trace windows are opened as they are.
    ''' </summary>
    Private Sub ConfigureSettingsPanel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles InstantiateInstrumentWindowToolStripMenuItem.Click
        SetDockControlManager(GetInstrumentsWindow(Me), InvokeFrmMainOperation(Me))
        OpenDockableWindow(GetInstrumentsWindow(Me))
    End Sub

    Private Sub ShowStatusPanel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadarAISTargetsWindowToolStripMenuItem.Click
        OpenDockableWindow(GetTargetsWindow(Me))
    End Sub

    Private Sub ShowNavigationPanel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles ControlPanelWindowToolStripMenuItem.Click
        OpenDockableWindow(GetControlWindow(Me))
    End Sub

    Private Sub ShowTraceIOPanel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles TraceIOWindowToolStripMenuItem.Click
        OpenDockableWindow(GetTraceIOWindow(Me))
    End Sub

    ''' <summary>
    ''' The edit-menu handlers do no work themselves. Each forwards to one helper, so changes in
    ''' behaviour belong in those helpers.
    ''' </summary>
    Private Sub ResetTextBoxesHandler(ByVal e As System.Object, ByVal o As System.EventArgs) Handles UndoToolStripMenuItem.Click
        ResetTextBoxes()
    End Sub

    Private Sub OnActionOne(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CutToolStripMenuItem.Click
        PerformActionOne()
    End Sub

    Private Sub OnActionTwo(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CopyToolStripMenuItem.Click
        PerformActionTwo()
    End Sub

    Private Sub OnActionThree(ByVal e As System.Object, ByVal o As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RefreshEditorControls()
    End Sub

    Private Sub OnActionFour(ByVal e As System.Object, ByVal o As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        CleanupEditorControls()
    End Sub

    ''' <summary>
    ''' Undoes in whichever text control has focus in the active tabbed document. RichTextBox,
    ''' TextBox and MaskedTextBox are separate TextBoxBase subclasses, so at most one of the three
    ''' checks can match. MaskedTextBox uses its own undo helper, and any other focused control is
    ''' left untouched.
    ''' </summary>
    Friend Sub ResetTextBoxes()
        If TypeOf GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) Is RichTextBox Then
            Dim MyRichTextBox As New RichTextBox
            ' The active control is looked up again for the cast, which at once replaces the
            ' object created on the line above.
            MyRichTextBox = CType(GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), RichTextBox)
            UndoTextBox(MyRichTextBox)
        End If
        If TypeOf GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) Is TextBox Then
            Dim MyTextBox As New TextBox
            ' The same lookup-and-cast pattern repeats for the plain TextBox branch.
            MyTextBox = CType(GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), TextBox)
            UndoTextBox(MyTextBox)
        End If
        If TypeOf GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))) Is MaskedTextBox Then
            Dim MyMaskedTextBox As New MaskedTextBox
            ' MaskedTextBox goes to UndoMaskedTextBox instead of UndoTextBox.
            MyMaskedTextBox = CType(GetActiveControl(GetActiveTabbedDocument(InvokeFrmMainOperation(Me))), MaskedTextBox)
            UndoMaskedTextBox(MyMaskedTextBox)
        End If
    End Sub

End Class
