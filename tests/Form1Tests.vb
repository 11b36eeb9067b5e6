''' <summary>
''' Covers Form1 itself: listing the seeded entries at start, creating program entries with ButtonX2
''' and web entries with ButtonX5, refreshing, and refusing incomplete input. It also checks that a
''' registry write that fails is reported. Each create test reads the written key back through Shell
''' and expects the new name in both ListBox1 and ListBox2.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The test assembly's own path serves as a program file that exists; RefusalsWriteNothing
    ''' shows that a missing path is refused.
    ''' </summary>
    Private ReadOnly App As String = GetType(Ui).Assembly.Location

    <Fact>
    Public Sub StartListsTheEntriesInBothLists()
        Run(Sub(form)
                ' Sorted before comparing, since the order in which the lists are filled is not
                ' asserted.
                Assert.Equal({"notepad", "other"}, form.ListBox1.Items.Cast(Of String)().OrderBy(Function(x) x))
                Assert.Equal({"notepad", "other"}, form.ListBox2.Items.Cast(Of String)().OrderBy(Function(x) x))
            End Sub, "notepad", "other")
    End Sub

    <Fact>
    Public Sub CreateWritesAProgramEntry()
        Run(Sub(form)
                form.TextBox1.Text = "notepad"
                form.TextBox2.Text = App
                form.TextBox3.Text = "%SystemRoot%\notepad.ico"
                form.ComboBox1.SelectedItem = "Top"
                form.CheckBox1.Checked = True
                ' ComboBox1 has a selection and CheckBox1 is checked, so both Position and
                ' Extended are expected to be written.
                form.ButtonX2.PerformClick()
                Dim entry As RegistryKey = Shell.OpenSubKey("notepad")
                Assert.Equal("Top", entry.GetValue("Position"))
                Assert.Equal("", entry.GetValue("Extended"))
                Assert.Equal(RegistryValueKind.ExpandString, entry.GetValueKind("Icon"))
                Assert.Equal("%SystemRoot%\notepad.ico", entry.GetValue("Icon", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames))
                Assert.Equal(App, entry.OpenSubKey("Command").GetValue(""))
                Assert.Contains("notepad", form.ListBox1.Items.Cast(Of String)())
                Assert.Contains("notepad", form.ListBox2.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateWritesAWebEntryOpenedInTheBrowser()
        Run(Sub(form)
                form.TextBox5.Text = "search"
                form.TextBox6.Text = "http://example.org/"
                form.ComboBox2.SelectedItem = "firefox.exe"
                form.ButtonX5.PerformClick()
                Assert.Equal("firefox.exe http://example.org/", Shell.OpenSubKey("search\Command").GetValue(""))
                Assert.Contains("search", form.ListBox1.Items.Cast(Of String)())
                Assert.Contains("search", form.ListBox2.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub RefreshListsEntriesMadeElsewhere()
        Run(Sub(form)
                ' Both refresh menu items are checked the same way, each against a key created
                ' after the form started.
                For Each refresh As MenuItem In {form.MenuItem9, form.MenuItem10}
                    Shell.CreateSubKey("later" & refresh.Index)
                    refresh.PerformClick()
                    Assert.Contains("later" & refresh.Index, form.ListBox1.Items.Cast(Of String)())
                    Assert.Contains("later" & refresh.Index, form.ListBox2.Items.Cast(Of String)())
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub RefusalsWriteNothing()
        Run(Sub(form)
                form.TextBox2.Text = App
                ' No name is given: Answer closes the error box, and nothing may be written.
                Answer(AddressOf form.ButtonX2.PerformClick)
                form.TextBox1.Text = "notepad"
                form.TextBox2.Text = App & ".missing"
                ' A name is given, but the program path does not exist.
                Answer(AddressOf form.ButtonX2.PerformClick)
                form.TextBox6.Text = "http://example.org/"
                form.ComboBox2.SelectedItem = "firefox.exe"
                ' A web entry with a URL and a browser but no name.
                Answer(AddressOf form.ButtonX5.PerformClick)
                form.TextBox5.Text = "search"
                form.TextBox6.Text = ""
                ' A web entry with a name but an empty URL.
                Answer(AddressOf form.ButtonX5.PerformClick)
                ' No entries were seeded, so any key found here would have come from one of the
                ' four clicks.
                Assert.Empty(Shell.GetSubKeyNames())
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateThatCannotWriteTheRegistryShowsAnError()
        Run(Sub(form)
                ' A file where the entry's key would go makes creating the key fail, as a registry
                ' this user can't write does.
                Dim blocked As String = IO.Path.Combine(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH"), "ClassesRoot", "desktopbackground", "shell", "blocked")
                IO.File.WriteAllText(blocked, "")
                form.TextBox1.Text = "blocked"
                form.TextBox2.Text = App
                form.TextBox5.Text = "blocked"
                form.TextBox6.Text = "http://example.org/"
                form.ComboBox2.SelectedItem = "firefox.exe"
                ' Both create buttons meet the same blocked name, TextBox1 for the program entry
                ' and TextBox5 for the web entry. Each must raise a message box with the error
                ' caption.
                For Each create In {form.ButtonX2, form.ButtonX5}
                    Dim caption As String = Nothing
                    Answer(AddressOf create.PerformClick, Sub(dialog)
                                                              caption = dialog.Text
                                                              dialog.Close()
                                                          End Sub)
                    Assert.Equal("Error - 7CMenuEditor", caption)
                Next
                ' Removed so that later tests, which share this registry, do not meet the file.
                IO.File.Delete(blocked)
            End Sub)
    End Sub

    <Fact>
    Public Sub CreatingAnExistingEntryRemovesExtendedAndKeepsAnUnchosenPosition()
        Run(Sub(form)
                Shell.CreateSubKey("notepad").SetValue("Extended", "")
                Shell.CreateSubKey("notepad").SetValue("Position", "Bottom")
                form.TextBox1.Text = "notepad"
                form.TextBox2.Text = App
                ' ComboBox1 is left unselected and CheckBox1 unchecked, so the existing Extended
                ' value must go while the seeded Position of Bottom stays.
                form.ButtonX2.PerformClick()
                Assert.Null(Shell.OpenSubKey("notepad").GetValue("Extended"))
                Assert.Equal("Bottom", Shell.OpenSubKey("notepad").GetValue("Position"))
            End Sub, "notepad")
    End Sub
End Class
