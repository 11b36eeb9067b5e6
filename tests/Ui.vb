Imports System.IO
Imports System.Threading

' The tests share the registry, the settings and the open forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, so My.Forms gives it a new Form1, with the registry
''' and the user settings in temporary folders, and answers the modal windows a test opens.
''' </summary>
Friend Module Ui
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "7cmenueditor-tests-" & Guid.NewGuid().ToString("N"))

    Sub New()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Root, "registry"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Root, "settings"))
    End Sub

    Friend ReadOnly Property Shell() As RegistryKey
        Get
            Return Registry.ClassesRoot.CreateSubKey("DesktopBackground\Shell")
        End Get
    End Property

    ''' <summary>
    ''' Starts from the given entries, each with its command, and no saved settings, then runs the
    ''' test with the started Form1.
    ''' </summary>
    Friend Sub Run(ByVal test As Action(Of Form1), ByVal ParamArray entries() As String)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         For Each name As String In Shell.GetSubKeyNames()
                                             Shell.DeleteSubKeyTree(name)
                                         Next
                                         For Each name As String In entries
                                             Shell.CreateSubKey(name & "\Command").SetValue("", name & ".exe")
                                         Next
                                         If Directory.Exists(Path.Combine(Root, "settings")) Then Directory.Delete(Path.Combine(Root, "settings"), True)
                                         My.MySettings.Default.Reload()
                                         Dim form As Form1 = My.MyProject.Forms.Form1
                                         form.Show()
                                         test(form)
                                         form.Close()
                                     Catch e As Exception
                                         failure = e
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Does the action; the first modal window it opens is handed to reply, or closed.</summary>
    Friend Sub Answer(ByVal action As Action, Optional ByVal reply As Action(Of Form) = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Exit Sub
                                   timer.Stop()
                                   If reply Is Nothing Then dialog.Close() Else reply(dialog)
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub

    ''' <summary>Presses a key on a control, as the keyboard does.</summary>
    Friend Sub Press(ByVal control As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
    End Sub
End Module
