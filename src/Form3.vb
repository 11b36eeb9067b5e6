Imports Microsoft.Win32
Public Class Form3

    ''' <summary>
    ''' The name of the entry this dialog edits. Form6 names Form1.TextBox8.
    ''' </summary>
    Protected Overridable ReadOnly Property EntryName() As String
        Get
            Return Form1.TextBox4.Text
        End Get
    End Property

    ''' <summary>
    ''' The default instance is shown again and again, so the values are read at each showing.
    ''' </summary>
    Private Sub Form3_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            Dim selectKey As RegistryKey
            selectKey = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell\" & EntryName)
            TextBox1.Text = selectKey.OpenSubKey("Command").GetValue("")
            TextBox2.Text = selectKey.GetValue("Icon", "", RegistryValueOptions.DoNotExpandEnvironmentNames)
            ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(selectKey.GetValue("Position", ""))
            CheckBox1.Checked = selectKey.GetValue("Extended") IsNot Nothing
            selectKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the values back as Form1's Button1_Click writes them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim selectKey As RegistryKey
        selectKey = Registry.ClassesRoot.CreateSubKey("DesktopBackground\shell\" & EntryName)
        If ComboBox1.SelectedIndex <> -1 Then
            selectKey.SetValue("Position", ComboBox1.Text, RegistryValueKind.String)
        End If
        If CheckBox1.Checked = True Then
            selectKey.SetValue("Extended", "", RegistryValueKind.String)
        Else
            selectKey.DeleteValue("Extended", False)
        End If
        selectKey.SetValue("Icon", TextBox2.Text, RegistryValueKind.ExpandString)
        selectKey.Close()
        selectKey = Registry.ClassesRoot.CreateSubKey("DesktopBackground\shell\" & EntryName & "\Command")
        selectKey.SetValue("", TextBox1.Text, RegistryValueKind.String)
        selectKey.Close()
        Close()
    End Sub
End Class
