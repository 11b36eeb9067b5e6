Imports DevComponents.DotNetBar.Rendering

''' <summary>
''' Checks the theme dialog Form8, opened from MenuItem11 or MenuItem12, and the About menu item. A
''' chosen theme must be saved, read back from disk by a fresh MySettings, and applied at once to
''' Form1, Form2 and Form8 through Office2007ColorTable. Cancelling must leave the saved Blue theme
''' in place.
''' </summary>
Public Class ThemeTests

    <Fact>
    Public Sub ChosenThemeIsSavedAndTakenByEveryForm()
        Run(Sub(form)
                Answer(AddressOf form.MenuItem11.PerformClick, Sub(dialog)
                                                                   CType(dialog, Form8).ComboBox1.SelectedItem = "Black"
                                                                   CType(dialog, Form8).Button1.PerformClick()
                                                               End Sub)
                ' A new settings instance reads the saved file, not the in-memory value that the
                ' dialog set.
                Assert.Equal("Black", New My.MySettings().Blue)
                Assert.Equal(eOffice2007ColorScheme.Black, form.Office2007ColorTable)
                ' Form2 is not shown in this test, yet its default instance must already carry the
                ' theme.
                Assert.Equal(eOffice2007ColorScheme.Black, My.MyProject.Forms.Form2.Office2007ColorTable)
                Assert.Equal(eOffice2007ColorScheme.Black, My.MyProject.Forms.Form8.Office2007ColorTable)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelKeepsTheSavedTheme()
        Run(Sub(form)
                Answer(AddressOf form.MenuItem12.PerformClick, Sub(dialog)
                                                                   CType(dialog, Form8).ComboBox1.SelectedItem = "Silver"
                                                                   ' Button2 closes the dialog without saving, so the
                                                                   ' Silver choice is dropped.
                                                                   CType(dialog, Form8).Button2.PerformClick()
                                                               End Sub)
                ' Blue is the value expected after Run has cleared the saved settings.
                Assert.Equal("Blue", New My.MySettings().Blue)
                Assert.Equal(eOffice2007ColorScheme.Blue, form.Office2007ColorTable)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensForm2()
        Dim about As Form = Nothing
        Run(Sub(form) Answer(AddressOf form.MenuItem8.PerformClick, Sub(dialog)
                                                                        ' Kept for the type check after Run, which runs the
                                                                        ' test on its own thread.
                                                                        about = dialog
                                                                        dialog.Close()
                                                                    End Sub))
        Assert.IsType(Of Form2)(about)
    End Sub
End Class
