Namespace My
    ' The application framework's start: it creates Form1 and runs it as the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global._7CMenuEditor.Form1
        End Sub
    End Class
End Namespace
