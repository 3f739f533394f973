''' <summary>
''' Edits the program's settings through the shared ConfigOpt store and keeps a "Mouse-Clicker"
''' entry in the machine-wide Windows Run key in step with the start-with-Windows check box. On
''' load, the controls are filled from ConfigOpt. Save writes every control back as a string and
''' calls ConfigOpt.Store to persist them, and Cancel just closes the form, so edits are dropped.
''' StartUpInstall and StartUpUnInstall do the registry work, and the check box handler calls them
''' with the local-machine hive. ConfigOpt must already be initialized before this form opens,
''' because both Load and Save read or write its table.
''' </summary>
Public Class ConfigForm

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' SetOption only changes the in-memory table, and nothing reaches disk until Store at the
        ' end. Check boxes are saved as "True" or "False" via ToString, which is the form
        ' GetOptionBoolean parses back.
        ConfigOpt.SetOption("KeyString", TextBoxKey.Text)
        ConfigOpt.SetOption("AutoLoad", AutoLoad.Checked.ToString)
        ConfigOpt.SetOption("AutoArm", CheckBox_AutoArm.Checked.ToString)
        ConfigOpt.SetOption("AutoLoad-Filename", TextBox_Loadfilename.Text)
        ConfigOpt.SetOption("WindowsStartup", CheckBoxStartWindows.Checked.ToString)
        ConfigOpt.Store()
        Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButt.Click
        Close()
    End Sub

    Private Sub ConfigForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An empty or missing key leaves the text box as designed, because GetOption returns "" in
        ' both cases.
        If ConfigOpt.GetOption("KeyString") <> "" Then
            TextBoxKey.Text = ConfigOpt.GetOption("KeyString")
            ' The box is locked only when all four tests pass: the stored text contains a dash, is
            ' over 20 characters, and has this exact prefix and suffix. For example, a
            ' 15-character key with the right ends stays editable.
            If TextBoxKey.Text.Contains("-") And TextBoxKey.Text.Length > 20 And TextBoxKey.Text.StartsWith("10D32") And TextBoxKey.Text.EndsWith("76DG273") Then
                TextBoxKey.Enabled = False
            End If
        End If
        ' Assigning Checked raises CheckedChanged whenever it changes the box's state, so a stored
        ' "WindowsStartup" of True can run the registry handler during load. GetOptionBoolean
        ' returns an Integer, and any nonzero value such as -1 for "True" becomes a checked box.
        AutoLoad.Checked = ConfigOpt.GetOptionBoolean("AutoLoad")
        CheckBox_AutoArm.Checked = ConfigOpt.GetOptionBoolean("AutoArm")
        TextBox_Loadfilename.Text = ConfigOpt.GetOption("AutoLoad-Filename")
        CheckBoxStartWindows.Checked = ConfigOpt.GetOptionBoolean("WindowsStartup")
    End Sub

    Private Sub Stat_ticket_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Diagnostics.Process.Start("http://www.toolvendor.example/Mouse-Clicker.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The filter offers .mcs files first. With AddExtension, a typed name without an extension
        ' gets ".mcs" appended.
        OpenFileDialog1.Filter = "MouseClickerScript (*.mcs)|*.mcs|All Files (*.*)|*.*"
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.DefaultExt = "mcs"
        OpenFileDialog1.AddExtension = True
        ' The text box changes only when the user confirms. Cancelling the dialog keeps the
        ' previous path.
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            TextBox_Loadfilename.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Writes AppPath as a string value named AppName under the Run key of either HKLM or HKCU. Any
    ''' exception, including access denied or OpenSubKey returning Nothing for a missing key, is
    ''' caught and reported as False.
    ''' </summary>
    Function StartUpInstall(ByVal AppName As String, ByVal AppPath As String, ByVal InstallToLocalMachine As Boolean) As Boolean

        Dim registryKey As Microsoft.Win32.RegistryKey
        Dim baseRegistryKey As Microsoft.Win32.RegistryKey

        Try
            If InstallToLocalMachine = True Then
                baseRegistryKey = Microsoft.Win32.Registry.LocalMachine
                registryKey = baseRegistryKey.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                registryKey.SetValue(AppName, AppPath, Microsoft.Win32.RegistryValueKind.String)
                registryKey.Close()
                Return True
            Else
                baseRegistryKey = Microsoft.Win32.Registry.CurrentUser
                registryKey = baseRegistryKey.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                registryKey.SetValue(AppName, AppPath, Microsoft.Win32.RegistryValueKind.String)
                registryKey.Close()
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Mirrors StartUpInstall for removal. Passing False to DeleteValue means an absent value
    ''' raises no error, so the result is True even when nothing was registered.
    ''' </summary>
    Function StartUpUnInstall(ByVal AppName As String, ByVal InstallToLocalMachine As Boolean) As Boolean

        Dim registryKey As Microsoft.Win32.RegistryKey
        Dim baseRegistryKey As Microsoft.Win32.RegistryKey

        Try
            If InstallToLocalMachine = True Then
                baseRegistryKey = Microsoft.Win32.Registry.LocalMachine
                registryKey = baseRegistryKey.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                registryKey.DeleteValue(AppName, False)
                registryKey.Close()
                Return True
            Else
                baseRegistryKey = Microsoft.Win32.Registry.CurrentUser
                registryKey = baseRegistryKey.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                registryKey.DeleteValue(AppName, False)
                registryKey.Close()
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs on every state change, including those made by ConfigForm_Load. It always works on the
    ''' local-machine hive, so success depends on rights to that key.
    ''' </summary>
    Private Sub CheckBoxStartWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStartWindows.CheckedChanged
        Dim AppKey As Microsoft.Win32.RegistryKey
        Dim TestKey As Microsoft.Win32.RegistryKey

        TestKey = Microsoft.Win32.Registry.LocalMachine
        ' Read rights are enough here, and a user without administrator rights has no others.
        AppKey = TestKey.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        If CheckBoxStartWindows.Checked = True Then
            ' GetValue returns Nothing when the name is absent, so an existing entry is left as it
            ' is rather than overwritten.
            If AppKey.GetValue("Mouse-Clicker") = Nothing Then
                ' The path is the program's own executable, whatever the current directory is.
                StartUpInstall("Mouse-Clicker", Reflection.Assembly.GetExecutingAssembly().Location, True)
            End If
        Else
            ' Unchecking removes the entry each time, whether or not it exists.
            StartUpUnInstall("Mouse-Clicker", True)
        End If
        ' The read-only key is closed on both branches. The install and uninstall calls open and
        ' close their own keys.
        AppKey.Close()
    End Sub

End Class
