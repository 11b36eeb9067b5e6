Public Class Form4

    ''' <summary>
    ''' Adds the typed browser process to Form1's Browser list and to the saved ListCombo, then
    ''' selects it there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("Please Type a Browser Process", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Form1.ComboBox2.Items.Add(TextBox1.Text)
        My.Settings.ListCombo.Add(TextBox1.Text)
        My.Settings.Save()
        Form1.ComboBox2.SelectedItem = TextBox1.Text
        TextBox1.Text = ""
        Close()
    End Sub
End Class
