Imports Microsoft.Win32
Public Class Form5

    ''' <summary>
    ''' The list whose selected entry this dialog deletes. Form7 names ListBox2.
    ''' </summary>
    Protected Overridable ReadOnly Property List() As ListBox
        Get
            Return Form1.ListBox1
        End Get
    End Property

    ''' <summary>
    ''' The default instance is shown again and again, so the name is read at each showing.
    ''' </summary>
    Private Sub Form5_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            Label1.Text = "Delete the Context Menu """ & List.SelectedItem & """ ?"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim keys As RegistryKey
        keys = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ' DeleteSubKeyTree removes the Command subkey with the entry.
        keys.DeleteSubKeyTree(List.SelectedItem)
        keys.Close()
        ' Refresh reloads both lists.
        Form1.MenuItem9.PerformClick()
    End Sub
End Class
