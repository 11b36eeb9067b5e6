''' <summary>
''' Deletes the entry selected in ListBox2, the same way Form5 does for ListBox1.
''' </summary>
Public Class Form7
    Inherits Form5

    Protected Overrides ReadOnly Property List() As ListBox
        Get
            Return Form1.ListBox2
        End Get
    End Property
End Class
