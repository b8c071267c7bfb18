''' <summary>
''' A text document tab (File New / Open / Save / Save As, the Edit menu, Print preview and the Play
''' drop-down of the main window). The main window finds its parts by the ids it uses: the panel
''' 57362 whose text is the file path (40426 while the document has no file) holding the text box
''' 40478, and the field 8340 that File Open writes the chosen path into, which loads the file.
''' The document kind is its Tag, 40936.
''' </summary>
Public Class BaseTextEditor
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlDocument As System.Windows.Forms.Panel
    Friend WithEvents rtbDocument As System.Windows.Forms.RichTextBox
    Friend WithEvents txtOpenPath As System.Windows.Forms.TextBox

    ''' <summary>True once the text is changed, until the main window saves it.</summary>
    Public Property IsModified As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>The file the document is saved to.</summary>
    Public Property FilePath As String
        Get
            Return pnlDocument.Text
        End Get
        Set(ByVal value As String)
            pnlDocument.Text = value
        End Set
    End Property

    Private Sub LoadChosenFile(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpenPath.TextChanged
        If Not System.IO.File.Exists(txtOpenPath.Text) Then Return
        rtbDocument.LoadFile(txtOpenPath.Text, RichTextBoxStreamType.PlainText)
        FilePath = txtOpenPath.Text
        IsModified = False
    End Sub

    Private Sub MarkModified(ByVal sender As Object, ByVal e As EventArgs) Handles rtbDocument.TextChanged
        IsModified = True
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlDocument = New System.Windows.Forms.Panel()
        Me.rtbDocument = New System.Windows.Forms.RichTextBox()
        Me.txtOpenPath = New System.Windows.Forms.TextBox()
        Me.pnlDocument.SuspendLayout()
        Me.SuspendLayout()
        Me.pnlDocument.Controls.Add(Me.rtbDocument)
        Me.pnlDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDocument.Name = StringTable.Strings2.GetString(57362)
        Me.pnlDocument.Text = StringTable.Strings2.GetString(40426)
        Me.rtbDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbDocument.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0!)
        Me.rtbDocument.Name = StringTable.Strings2.GetString(40478)
        Me.rtbDocument.WordWrap = False
        Me.txtOpenPath.Name = StringTable.Strings2.GetString(8340)
        Me.txtOpenPath.Visible = False
        Me.Controls.Add(Me.pnlDocument)
        Me.Controls.Add(Me.txtOpenPath)
        Me.Name = "BaseTextEditor"
        Me.Size = New System.Drawing.Size(600, 400)
        Me.Tag = StringTable.Strings2.GetString(40936)
        Me.pnlDocument.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
