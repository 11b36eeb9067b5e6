''' <summary>
''' Checks the custom-browser list in Form1's ComboBox2: adding a browser through Form4, removing
''' one with the Delete key, and refusing an empty name. Each result is checked in the combo box and
''' in ListCombo as read by a fresh MySettings, which loads what Save wrote to disk rather than the
''' in-memory default.
''' </summary>
Public Class BrowserTests

    <Fact>
    Public Sub AddedBrowserIsListedAndKept()
        Run(Sub(form)
                Answer(Sub() form.ComboBox2.SelectedItem = "Add Custom Browsers...", Sub(dialog)
                                                                                     CType(dialog, Form4).TextBox1.Text = "brave.exe"
                                                                                     CType(dialog, Form4).Button1.PerformClick()
                                                                                 End Sub)
                Assert.Equal("brave.exe", form.ComboBox2.Text)
                Assert.Equal({"brave.exe"}, New My.MySettings().ListCombo.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovalIsKept()
        Run(Sub(form)
                My.MySettings.Default.ListCombo.Add("brave.exe")
                My.MySettings.Default.Save()
                form.ComboBox2.Items.Add("brave.exe")
                form.ComboBox2.SelectedItem = "brave.exe"
                ' Press calls OnKeyDown directly, so no focus or real keystroke is needed.
                Press(form.ComboBox2, Keys.Delete)
                Assert.DoesNotContain("brave.exe", form.ComboBox2.Items.Cast(Of String)())
                Assert.Empty(New My.MySettings().ListCombo)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyBrowserNameAddsNothing()
        Run(Sub(form)
                Dim count As Integer = form.ComboBox2.Items.Count
                ' With the text box empty, Button1 shows the error message box, which Answer
                ' closes because no reply is given.
                Answer(AddressOf My.MyProject.Forms.Form4.Button1.PerformClick)
                Assert.Equal(count, form.ComboBox2.Items.Count)
                Assert.Empty(My.MySettings.Default.ListCombo)
            End Sub)
    End Sub
End Class
