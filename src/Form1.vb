' Lets the user add entries to the Windows desktop right-click menu by writing keys under
' HKEY_CLASSES_ROOT\DesktopBackground\shell, and lists the entries that are already there. Button1
' adds an entry that runs a chosen program, and Button14 adds one that opens a URL in a chosen
' browser. Both share one layout: the entry key holds Position, Extended and Icon values, and its
' Command subkey's default value holds the command line. After any write, ListBox1 and ListBox2
' are both refilled from the same shell key, so they always show the same names. Other handlers
' open Form2 to Form8 modally, slide the form wider or narrower on timers, and apply one color
' scheme to all forms.
Imports Microsoft.Win32
Imports DevComponents.Editors
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On Error Resume Next means a failed registry call is skipped and the following lines still
        ' run. Only an entry that can't be created, for example without write access to
        ' HKEY_CLASSES_ROOT, shows an error and stops.
        On Error Resume Next
        ' Holds HKEY_CLASSES_ROOT, which is the root for both CreateSubKey calls below.
        Dim regKey As RegistryKey
        Dim selectKey As RegistryKey
        Dim key As String
        ' Checks the name, then the command path, then that the file exists, and stops at the
        ' first one that fails, so nothing is written unless all three pass.
        If TextBox1.Text = "" Then
            MessageBox.Show("Please Type Name", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf TextBox2.Text = "" Then
            MessageBox.Show("Please Browse an Application .exe", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not System.IO.File.Exists(Me.TextBox2.Text) Then
            MessageBox.Show("The Application File Specified Does Not Exist. Please Select Other Application File", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' The name becomes the key name, so one name maps to one menu entry. Saving under a
            ' name that already exists reopens that key and overwrites its values.
            key = TextBox1.Text
            Dim key2 As String = TextBox2.Text
            Dim key3 As String = TextBox3.Text
            ' selectKey has no value before this point, so if CreateSubKey throws and the error is
            ' skipped, selectKey stays Nothing and the check below catches it.
            regKey = Registry.ClassesRoot
            'Create a new subkey that is appended to the "HKEY_CLASSES_ROOT\" key path  
            selectKey = regKey.CreateSubKey("DesktopBackground\shell\" & key)
            If selectKey Is Nothing Then
                MessageBox.Show("The Context Menu Could Not Be Created. " & Err.Description, "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Position is written only for the exact texts Top, Middle or Bottom. Any other text
            ' leaves Position untouched, so a value from an earlier save of the same name stays.
            If ComboBox1.Text = "Top" Then
                selectKey.SetValue("Position", "Top", RegistryValueKind.String)
            Else
                If ComboBox1.Text = "Middle" Then
                    selectKey.SetValue("Position", "Middle", RegistryValueKind.String)
                Else
                    If ComboBox1.Text = "Bottom" Then
                        selectKey.SetValue("Position", "Bottom", RegistryValueKind.String)
                    End If
                End If
            End If
            ' An empty Extended value marks the entry. When the box is unchecked the value is
            ' removed. DeleteValue with True throws if the value is missing, and On Error Resume
            ' Next skips that.
            If CheckBox1.Checked = True Then
                selectKey.SetValue("Extended", "", RegistryValueKind.String)
            Else
                If CheckBox1.Checked = False Then
                    selectKey.DeleteValue("Extended", True)
                End If
            End If
            ' ExpandString lets environment variables in the icon path, such as %SystemRoot%, be
            ' expanded when the value is read. An empty TextBox3 still writes an empty Icon value.
            selectKey.SetValue("Icon", key3, RegistryValueKind.ExpandString)
            selectKey.Close()
            ' Windows runs the default (unnamed) value of the Command subkey when the entry is
            ' clicked. For example, the name Notepad and the path C:\Windows\notepad.exe give
            ' DesktopBackground\shell\Notepad\Command with default value C:\Windows\notepad.exe.
            selectKey = regKey.CreateSubKey("DesktopBackground\shell\" & key & "\Command")
            selectKey.SetValue("", key2, RegistryValueKind.String)
            selectKey.Close()
            ' Both lists are cleared and then refilled from the same key, so a new entry shows in
            ' both.
            ListBox1.Items.Clear()
            Dim regkey1 As RegistryKey
            regkey1 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
            ListBox1.Items.AddRange(regkey1.GetSubKeyNames)
            regkey1.Close()

            ListBox2.Items.Clear()
            Dim regkey2 As RegistryKey
            regkey2 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
            ListBox2.Items.AddRange(regkey2.GetSubKeyNames)
            regkey2.Close()
        End If
    End Sub

    ''' <summary>
    ''' Picks the program. The path goes into both the command and icon boxes, so by default the
    ''' entry uses the program's own icon. The name box is also filled in.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Exe(*.exe)|*.exe"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim selectedFile As New System.IO.FileInfo(OpenFileDialog1.FileName)
            TextBox2.Text = OpenFileDialog1.FileName
            TextBox3.Text = OpenFileDialog1.FileName
            ' The file name without its extension becomes the suggested menu name. For example,
            ' notepad.exe gives notepad.
            TextBox1.Text = (selectedFile.Name.Replace(selectedFile.Extension, ""))

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form2.ShowDialog()
    End Sub


    ''' <summary>
    ''' Picks a different icon source for the program entry. Both .exe and .ico files are accepted,
    ''' and the chosen path replaces the one Button2 copied into TextBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Exe And Icon(*.exe;*.ico)|*.exe;*.ico"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox3.Text = OpenFileDialog1.FileName
        End If
    End Sub
    ''' <summary>
    ''' BlueForms, SilverForms, VistaForms and BlackForms each give Me and the default instances of
    ''' Form2 to Form8 the same Office 2007 color scheme, so every window matches.
    ''' </summary>
    Public Sub BlueForms()
        Me.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form2.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form3.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form4.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form5.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form6.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form7.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
        Form8.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
    End Sub
    Public Sub SilverForms()
        Me.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form2.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form3.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form4.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form5.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form6.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form7.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Form8.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
    End Sub
    Public Sub VistaForms()
        Me.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form2.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form3.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form4.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form5.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form6.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form7.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Form8.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
    End Sub
    Public Sub BlackForms()
        Me.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form2.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form3.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form4.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form5.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form6.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form7.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Form8.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black

    End Sub

    ''' <summary>
    ''' Applies the saved color scheme, fills both lists from the registry, and loads the saved
    ''' browser list into ComboBox2.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' My.Settings.Blue holds the scheme name as text. Only Blue, Silver, Vista Glass and Black
        ' are recognized. Any other value keeps the scheme set in the designer.
        If My.Settings.Blue = "Blue" Then
            BlueForms()
            My.Settings.Save()
        End If
        If My.Settings.Blue = "Silver" Then
            SilverForms()
            My.Settings.Save()
        End If
        If My.Settings.Blue = "Vista Glass" Then
            VistaForms()
            My.Settings.Save()
        End If

        If My.Settings.Blue = "Black" Then
            BlackForms()
            My.Settings.Save()
        End If
        Dim regkey1 As RegistryKey
        ' Both lists are filled from DesktopBackground\Shell, so ListBox1 and ListBox2 start with
        ' the same names.
        regkey1 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox1.Items.AddRange(regkey1.GetSubKeyNames)
        regkey1.Close()

        Dim regkey2 As RegistryKey
        regkey2 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox2.Items.AddRange(regkey2.GetSubKeyNames)
        regkey2.Close()

        Dim item As String
        ' Each string in My.Settings.ListCombo becomes one browser choice. The KeyDown handler
        ' below removes entries from this same collection.
        For Each item In My.Settings.ListCombo
            ComboBox2.Items.Add(item)
        Next
        BalloonTip1.SetBalloonText(ListBox1, "Select an Context Menu and Press [Delete] Key to Remove Selected Item")
        BalloonTip1.SetBalloonText(ListBox2, "Select an Context Menu and Press [Delete] Key to Remove Selected Item")
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Opens Form5 only when at least one entry is selected. With nothing selected, a click does
    ''' nothing.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        If ListBox1.SelectedItems.Count <> 0 Then
            Form5.ShowDialog()
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' The delete menu item and the Delete key on ListBox1 both go through MenuItem1, so one
        ' selection check covers every way of starting a delete.
        MenuItem1.PerformClick()
    End Sub

    ''' <summary>
    ''' Clears the ListMenus setting and ListBox1, then saves. Reload then reads the saved, now
    ''' empty, settings back into memory.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Settings.ListMenus.Clear()
        ListBox1.Items.Clear()
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    ''' <summary>
    ''' Widens the form 2 pixels per tick and stops only when the width is exactly 678. Starting
    ''' from 406, that takes (678 - 406) / 2 = 136 ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Width = Me.Width + 2
        If Me.Width = 678 Then
            Timer1.Enabled = False
            Button7.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Hiding Button7 while Timer2 runs stops a second click from starting the shrink again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Timer2.Enabled = True
        Button7.Visible = False
    End Sub

    ''' <summary>
    ''' Narrows the form 2 pixels per tick back to exactly 406, then shows Button6 so the panel can
    ''' be opened again. Button6 and Button7 take turns being visible.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Width = Me.Width - 2
        If Me.Width = 406 Then
            Timer2.Enabled = False
            Button6.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Starts the widening on Timer1 and hides Button6 until the shrink on Timer2 brings it back.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Timer1.Enabled = True
        Button6.Visible = False
    End Sub

    ''' <summary>
    ''' Opens Form3 for exactly one selected entry. With no entries it shows a hint instead. With
    ''' several selected it does nothing.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        On Error Resume Next
        If ListBox1.Items.Count = 0 Then
            MessageBox.Show("Please First Add a Context Menu For Open Properties", "Add Context Menu - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If ListBox1.SelectedItems.Count = 1 Then
            ' The selected key name is put in TextBox4 before Form3 opens modally, so the name is
            ' in place for as long as that dialog is shown.
            TextBox4.Text = ListBox1.SelectedItems(0)
            Form3.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Adds a URL entry in the same registry layout as Button1. The only difference is the command,
    ''' which is built from the browser choice and the URL.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        On Error Resume Next
        Dim regKey As RegistryKey
        Dim selectKey As RegistryKey
        Dim keys As String
        If TextBox5.Text = "" Then
            MessageBox.Show("Please Type Name", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf TextBox6.Text = "" Then
            MessageBox.Show("Please Type an URL ", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf ComboBox2.Text = "" Then
            MessageBox.Show("Please Select a Valid Browser", "Error- 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf ComboBox2.Text = "Add Custom Browsers..." Then
            MessageBox.Show("Please Select a Valid Browser", "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            keys = TextBox5.Text
            ' The command is the browser text, a space, then the URL. For example, browser.exe and
            ' example.org give browser.exe example.org.
            Dim key1 As String = ComboBox2.Text & " " & TextBox6.Text
            ' The icon comes only from TextBox7, which Button11 fills, so a URL entry has no icon
            ' unless one is picked.
            Dim key3 As String = TextBox7.Text
            regKey = Registry.ClassesRoot
            'Create a new subkey that is appended to the "HKEY_CLASSES_ROOT\" key path  
            selectKey = regKey.CreateSubKey("DesktopBackground\shell\" & keys)
            If selectKey Is Nothing Then
                MessageBox.Show("The Context Menu Could Not Be Created. " & Err.Description, "Error - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If ComboBox3.Text = "Top" Then
                selectKey.SetValue("Position", "Top", RegistryValueKind.String)
            Else
                If ComboBox3.Text = "Middle" Then
                    selectKey.SetValue("Position", "Middle", RegistryValueKind.String)
                Else
                    If ComboBox3.Text = "Bottom" Then
                        selectKey.SetValue("Position", "Bottom", RegistryValueKind.String)
                    End If
                End If
            End If
            If CheckBox2.Checked = True Then
                selectKey.SetValue("Extended", "", RegistryValueKind.String)
            Else
                If CheckBox2.Checked = False Then
                    selectKey.DeleteValue("Extended", True)
                End If
            End If
            ' The icon is stored as ExpandString, the same as for program entries.
            selectKey.SetValue("Icon", key3, RegistryValueKind.ExpandString)
            selectKey.Close()
            selectKey = regKey.CreateSubKey("DesktopBackground\shell\" & keys & "\Command")
            selectKey.SetValue("", key1, RegistryValueKind.String)
            selectKey.Close()
            ' Refills ListBox2 first and then ListBox1. The order does not matter, since both read
            ' the same key.
            ListBox2.Items.Clear()
            Dim regkey1 As RegistryKey
            regkey1 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
            ListBox2.Items.AddRange(regkey1.GetSubKeyNames)
            regkey1.Close()

            ListBox1.Items.Clear()
            Dim regkey2 As RegistryKey
            regkey2 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
            ListBox1.Items.AddRange(regkey2.GetSubKeyNames)
            regkey2.Close()
        End If
    End Sub

    ''' <summary>
    ''' Picks an icon for the URL entry. Only .ico files are offered here.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        On Error Resume Next
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Icon(*.ico)|*.ico"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox7.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Pressing Delete removes the browser shown in the combo box from both the saved list and the
    ''' drop-down, then saves, so the removal lasts across restarts.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Delete Then
            My.Settings.ListCombo.Remove(Me.ComboBox2.Text)
            ComboBox2.Items.Remove(Me.ComboBox2.Text)
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Picking the sentinel item opens Form4 modally.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "Add Custom Browsers..." Then
            Form4.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Turns Timer3 off before the message box so the message shows only once, and then restarts
    ''' the program when the browser list has been emptied.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        If ComboBox2.Items.Count = 0 Then
            Timer3.Enabled = False
            MessageBox.Show("You Can't Delete the Defaults Browser Process. The Application will be restarted.", "7CMenuEditor - Default Browser Process", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Restart()
        End If

    End Sub

    ''' <summary>
    ''' Does the same as MenuItem2 but for ListBox2. The one selected name goes into TextBox8 before
    ''' Form6 opens.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        On Error Resume Next
        If ListBox2.Items.Count = 0 Then
            MessageBox.Show("Please First Add a Context Menu For Open Properties", "Add Context Menu - 7CMenuEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If ListBox2.SelectedItems.Count = 1 Then
            TextBox8.Text = ListBox2.SelectedItems(0)
            Form6.ShowDialog()
        End If

    End Sub


    ''' <summary>
    ''' Opens Form7 for ListBox2 only when something is selected, the same as MenuItem1 does for
    ''' ListBox1.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If ListBox2.SelectedItems.Count <> 0 Then
            Form7.ShowDialog()
        End If

    End Sub


    
    Private Sub ListBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Delete Then
            MenuItem3.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' ButtonX1 to ButtonX5 forward to Button2, Button3, Button1, Button11 and Button14 through
    ''' PerformClick, so each action's code lives in one handler.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Button2.PerformClick()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Button3.PerformClick()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Button1.PerformClick()
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Button11.PerformClick()
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        Button14.PerformClick()
    End Sub


    Private Sub ListBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown
        If e.KeyCode = Keys.Delete Then
            MenuItem1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' On a right click, turns the screen mouse position into a point relative to the form for
    ''' ContextMenu1. For example, the mouse at (500, 300) with the form at (100, 100) gives (395,
    ''' 177).
    ''' </summary>
    Private Sub ListBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim x As Integer = MousePosition.X - Me.Location.X - 5
            Dim y As Integer = MousePosition.Y - Me.Location.Y - 23
            Dim location As New Point(x, y)
            ContextMenu1.Show(Me, location)
        End If

    End Sub

    ''' <summary>
    ''' The Delete key on ListBox2 goes through MenuItem3, so its selection check applies here too.
    ''' </summary>
    Private Sub ListBox2_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Delete Then
            MenuItem3.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Places ContextMenu2 the same way ListBox1_MouseDown places ContextMenu1.
    ''' </summary>
    Private Sub ListBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim x As Integer = MousePosition.X - Me.Location.X - 5
            Dim y As Integer = MousePosition.Y - Me.Location.Y - 23
            Dim location As New Point(x, y)
            ContextMenu2.Show(Me, location)
        End If
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Form2.ShowDialog()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Form2.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reloads both lists from the registry and reuses one variable for both reads, so changes made
    ''' outside this form show up.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ListBox1.Items.Clear()
        Dim keys As RegistryKey
        keys = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox1.Items.AddRange(keys.GetSubKeyNames)
        keys.Close()
        ListBox2.Items.Clear()
        keys = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox2.Items.AddRange(keys.GetSubKeyNames)
        keys.Close()
    End Sub

    ''' <summary>
    ''' Reloads the same two lists as MenuItem9, only in the reverse order.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ListBox2.Items.Clear()
        Dim keys2 As RegistryKey
        keys2 = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox2.Items.AddRange(keys2.GetSubKeyNames)
        keys2.Close()


        ListBox1.Items.Clear()
        Dim keys As RegistryKey
        keys = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True)
        ListBox1.Items.AddRange(keys.GetSubKeyNames)
        keys.Close()

    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Form8.ShowDialog()
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Form8.ShowDialog()
    End Sub
End Class
