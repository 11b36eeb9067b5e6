''' <summary>
''' Edits the entry named in Form1.TextBox8, the same way Form3 does for TextBox4.
''' </summary>
Public Class Form6
    Inherits Form3

    Protected Overrides ReadOnly Property EntryName() As String
        Get
            Return Form1.TextBox8.Text
        End Get
    End Property
End Class
