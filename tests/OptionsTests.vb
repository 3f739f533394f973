Public Class OptionsTests
    Inherits Driver

    Private Const RunKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"

    <Test>
    Public Sub SavedOptionsAutoLoadAndArmTheNextStart()
        Dim first = Open()
        first.TimerText.Text = "30"
        Dim script = Path.Combine(Folder, "auto.mcs")
        first.SaveMouseClickerScript(script)
        Actions.Enqueue(Sub(box)
                            Dim options = CType(box, ConfigForm)
                            options.AutoLoad.Checked = True
                            options.CheckBox_AutoArm.Checked = True
                            box.BeginInvoke(Sub()
                                                Press(box, "...")
                                                Press(box, "Save")
                                            End Sub)
                        End Sub)
        Actions.Enqueue(PickFile(script))
        first.ConfigToolStripMenuItem.PerformClick()
        first.Close()

        Dim second = Open()

        Assert.AreEqual("30", second.TimerText.Text)
        Assert.AreEqual("Armed..", second.State_Label.Text)
    End Sub

    <Test>
    Public Sub CancelDropsEditsAndAMissingAutoLoadFileIsReported()
        Dim form = Open()
        Actions.Enqueue(Sub(box)
                            CType(box, ConfigForm).AutoLoad.Checked = True
                            CType(box, ConfigForm).TextBox_Loadfilename.Text = "gone.mcs"
                            Press(box, "Save")
                        End Sub)
        form.ConfigToolStripMenuItem.PerformClick()
        Actions.Enqueue(Sub(box)
                            CType(box, ConfigForm).CheckBox_AutoArm.Checked = True
                            CType(box, ConfigForm).TextBox_Loadfilename.Text = "other.mcs"
                            Press(box, "Cancel")
                        End Sub)
        form.ConfigToolStripMenuItem.PerformClick()
        Dim shown As Object() = Nothing
        Actions.Enqueue(Sub(box)
                            Dim options = CType(box, ConfigForm)
                            shown = {options.AutoLoad.Checked, options.CheckBox_AutoArm.Checked, options.TextBox_Loadfilename.Text}
                            Press(box, "Cancel")
                        End Sub)
        form.ConfigToolStripMenuItem.PerformClick()
        Assert.AreEqual({True, False, "gone.mcs"}, shown)
        form.Close()

        Open()

        Assert.AreEqual("The Autoload file does not exist!", Seen.Last())
        Assert.AreEqual("False", ConfigOpt.GetOption("AutoArm"))
    End Sub

    <Test>
    Public Sub StartWithWindowsAddsThenRemovesTheRunValue()
        Dim form = Open()
        Dim added As Object = Nothing
        Dim left As Object = Nothing
        Actions.Enqueue(Sub(box)
                            Dim options = CType(box, ConfigForm)
                            options.CheckBoxStartWindows.Checked = True
                            added = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(RunKey).GetValue("Mouse-Clicker")
                            options.CheckBoxStartWindows.Checked = False
                            left = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(RunKey).GetValue("Mouse-Clicker")
                            Press(box, "Cancel")
                        End Sub)

        form.ConfigToolStripMenuItem.PerformClick()

        Assert.AreEqual(Path.Combine(TestContext.CurrentContext.TestDirectory, "Mouse-Clicker.exe"), added)
        Assert.IsNull(left)
    End Sub

End Class
