''' <summary>
''' Drives the edit and delete dialogs against entries that Run seeds under DesktopBackground\Shell,
''' each with a Command value of its name plus .exe. Form5 and Form3 act on ListBox1's selection,
''' while Form7 and Form6 act on ListBox2's. The tests therefore select different entries in the two
''' lists to tell them apart. Results are read straight from the registry through Shell.
''' </summary>
Public Class EditDeleteTests

    <Fact>
    Public Sub DeleteKeyRemovesTheSelectedEntryAfterConfirming()
        ' Set on the test thread and asserted only after Run returns, once that thread has been
        ' joined.
        Dim question As String = Nothing
        Run(Sub(form)
                form.ListBox1.SelectedItem = "notepad"
                ' Delete on ListBox1 opens Form5 modally. Answer's timer finds the dialog, and the
                ' reply reads its question before confirming.
                Answer(Sub() Press(form.ListBox1, Keys.Delete), Sub(dialog)
                                                                    question = CType(dialog, Form5).Label1.Text
                                                                    CType(dialog, Form5).Button1.PerformClick()
                                                                End Sub)
                Assert.Null(Shell.OpenSubKey("notepad"))
                ' Form5's Button1 clicks MenuItem9, so both lists are reloaded and only the seeded
                ' "other" remains.
                Assert.Equal({"other"}, form.ListBox1.Items.Cast(Of String)())
                Assert.Equal({"other"}, form.ListBox2.Items.Cast(Of String)())
            End Sub, "notepad", "other")
        Assert.Contains("notepad", question)
    End Sub

    <Fact>
    Public Sub NoKeepsTheEntryAndForm7DeletesTheSecondListsSelection()
        Run(Sub(form)
                form.ListBox1.SelectedItem = "notepad"
                form.ListBox2.SelectedItem = "other"
                ' Button2 closes Form5 without deleting, so notepad's key must still exist.
                Answer(AddressOf form.MenuItem1.PerformClick, Sub(dialog) CType(dialog, Form5).Button2.PerformClick())
                Assert.NotNull(Shell.OpenSubKey("notepad"))
                ' Notepad is still selected in ListBox1, so the deletion of "other" shows that
                ' Form7 reads ListBox2 through its List override.
                Answer(AddressOf form.MenuItem3.PerformClick, Sub(dialog) CType(dialog, Form7).Button1.PerformClick())
                Assert.Null(Shell.OpenSubKey("other"))
                Assert.NotNull(Shell.OpenSubKey("notepad"))
            End Sub, "notepad", "other")
    End Sub

    <Fact>
    Public Sub EditPropertiesShowsAndSavesTheEntrysValues()
        Dim shown As String = Nothing
        Run(Sub(form)
                form.ListBox1.SelectedItem = "notepad"
                Answer(AddressOf form.MenuItem2.PerformClick, Sub(dialog)
                                                                  Dim edit As Form3 = CType(dialog, Form3)
                                                                  ' Captured before editing: this is the seeded
                                                                  ' Command value, notepad.exe, loaded when the dialog
                                                                  ' became visible.
                                                                  shown = edit.TextBox1.Text
                                                                  edit.TextBox1.Text = "notepad.exe /A"
                                                                  edit.TextBox2.Text = "%SystemRoot%\a.ico"
                                                                  edit.ComboBox1.SelectedItem = "Bottom"
                                                                  edit.CheckBox1.Checked = True
                                                                  edit.Button1.PerformClick()
                                                              End Sub)
                Dim entry As RegistryKey = Shell.OpenSubKey("notepad")
                Assert.Equal("notepad.exe /A", entry.OpenSubKey("Command").GetValue(""))
                ' Icon is written as ExpandString and read with DoNotExpandEnvironmentNames, so
                ' %SystemRoot% must come back unexpanded.
                Assert.Equal(RegistryValueKind.ExpandString, entry.GetValueKind("Icon"))
                Assert.Equal("%SystemRoot%\a.ico", entry.GetValue("Icon", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames))
                Assert.Equal("Bottom", entry.GetValue("Position"))
                ' A checked CheckBox1 stores Extended as an empty string value; only its presence
                ' matters.
                Assert.Equal("", entry.GetValue("Extended"))
            End Sub, "notepad")
        Assert.Equal("notepad.exe", shown)
    End Sub

    <Fact>
    Public Sub CancelChangesNothingAndForm6EditsTheSecondListsSelection()
        Dim shownAgain As String = Nothing
        Run(Sub(form)
                ' Seeded so the test can show that cancelling with the box unchecked does not
                ' delete it.
                Shell.CreateSubKey("notepad").SetValue("Extended", "")
                form.ListBox1.SelectedItem = "notepad"
                form.ListBox2.SelectedItem = "other"
                Answer(AddressOf form.MenuItem2.PerformClick, Sub(dialog)
                                                                  CType(dialog, Form3).TextBox1.Text = "changed"
                                                                  CType(dialog, Form3).CheckBox1.Checked = False
                                                                  ' Button2 cancels, so none of the typed changes may
                                                                  ' reach the registry.
                                                                  CType(dialog, Form3).Button2.PerformClick()
                                                              End Sub)
                ' The default Form3 instance is shown again. Its VisibleChanged handler must
                ' reload notepad.exe rather than keep the typed "changed".
                Answer(AddressOf form.MenuItem2.PerformClick, Sub(dialog)
                                                                  shownAgain = CType(dialog, Form3).TextBox1.Text
                                                                  dialog.Close()
                                                              End Sub)
                ' MenuItem4 opens Form6, whose EntryName reads TextBox8. The test expects it to
                ' edit "other", the entry selected in ListBox2.
                Answer(AddressOf form.MenuItem4.PerformClick, Sub(dialog)
                                                                  CType(dialog, Form6).TextBox1.Text = "changed"
                                                                  CType(dialog, Form6).Button1.PerformClick()
                                                              End Sub)
                Assert.Equal("notepad.exe", Shell.OpenSubKey("notepad\Command").GetValue(""))
                Assert.Equal("", Shell.OpenSubKey("notepad").GetValue("Extended"))
                Assert.Equal("changed", Shell.OpenSubKey("other\Command").GetValue(""))
            End Sub, "notepad", "other")
        Assert.Equal("notepad.exe", shownAgain)
    End Sub
End Class
