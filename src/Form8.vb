Public Class Form8

    ''' <summary>
    ''' Shows the saved theme at each showing of the default instance.
    ''' </summary>
    Private Sub Form8_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            ComboBox1.SelectedItem = My.Settings.Blue
        End If
    End Sub

    ''' <summary>
    ''' Saves the chosen theme, which Form1_Load applies at the next start, and applies it to
    ''' every form now.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Blue = ComboBox1.Text
        My.Settings.Save()
        Select Case ComboBox1.Text
            Case "Blue"
                Form1.BlueForms()
            Case "Silver"
                Form1.SilverForms()
            Case "Vista Glass"
                Form1.VistaForms()
            Case "Black"
                Form1.BlackForms()
        End Select
        Close()
    End Sub
End Class
