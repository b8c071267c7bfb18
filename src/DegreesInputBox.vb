''' <summary>A masked text box for a latitude or a longitude; Value is the text it shows.</summary>
Public Class DegreesInputBox
    Inherits System.Windows.Forms.MaskedTextBox

    Public Property Value As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

End Class
