''' <summary>
''' Asks the name of the instrument to open. The name starts as the default name; OK hands the
''' chosen name back in Tag, and refuses an empty name or one already open (the tab names given).
''' </summary>
Public Class frmOpenInstrument

    Private ReadOnly _usedNames As ArrayList

    Public Sub New(ByVal defaultName As String, ByVal usedNames As ArrayList)
        InitializeComponent()
        _usedNames = usedNames
        txtName.Text = defaultName
    End Sub

    ''' <summary>Another version's name for the chosen name in Tag.</summary>
    Public ReadOnly Property SelectedInstrument As Object
        Get
            Return Tag
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim name As String = txtName.Text.Trim()
        If name = "" Then
            lblMessage.Text = "Enter a name."
            Return
        End If
        If _usedNames IsNot Nothing AndAlso _usedNames.Contains(name) Then
            lblMessage.Text = "An instrument named " & name & " is open already."
            Return
        End If
        Tag = name
        DialogResult = DialogResult.OK
    End Sub

End Class
