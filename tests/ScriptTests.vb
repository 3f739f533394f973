Public Class ScriptTests
    Inherits Driver

    <Test>
    Public Sub SaveAsThenLoadBringsSetupBackAndSaveKeepsTheFile()
        Dim form = Open()
        form.TimerText.Text = "5"
        form.TimeComboBox1.SelectedItem = "Minutes"
        form.Click1Enabled.Checked = True
        SetTarget(form, form.BuyTargetButton1, New Point(300, 200))
        form.CbDBL1.Checked = True
        Actions.Enqueue(Answer("abc"))
        MouseDown(form.CBKb1, MouseButtons.Left)
        form.Click2Enabled.Checked = True
        SetTarget(form, form.BuyTargetButton2, New Point(400, 250))
        Dim script = Path.Combine(Folder, "setup.mcs")
        Actions.Enqueue(PickFile(script))
        form.SaveASToolStripMenuItem.PerformClick()
        Assert.IsTrue(File.Exists(script))

        form.TimerText.Text = "1"
        form.TimeComboBox1.SelectedItem = "Seconds"
        form.Click1Enabled.Checked = False
        form.Click2Enabled.Checked = False
        Actions.Enqueue(PickFile(script))
        form.LoadConfigToolStripMenuItem.PerformClick()

        Assert.AreEqual("5", form.TimerText.Text)
        Assert.AreEqual("Minutes", form.TimeComboBox1.SelectedItem)
        Assert.IsTrue(form.Click1Enabled.Checked And form.CbDBL1.Checked And form.CBKb1.Checked And form.Click2Enabled.Checked)
        Assert.AreEqual(Color.Red, form.Buy1Status.BackColor)
        Raise(form.Buy2Status, "OnDoubleClick", EventArgs.Empty)
        Assert.AreEqual(New Point(400, 250), Cursor.Position)
        Dim shown As String = Nothing
        Actions.Enqueue(Sub(box)
                            shown = box.Controls.OfType(Of TextBox).First().Text
                            Press(box, "Cancel")
                        End Sub)
        MouseDown(form.CBKb1, MouseButtons.Right)
        Assert.AreEqual("abc", shown)

        Dim boxes = Seen.Count
        form.TimerText.Text = "7"
        form.SaveConfigToolStripMenuItem.PerformClick()
        Assert.AreEqual(boxes, Seen.Count, "Save Script asked for a file again")
        MouseClickerScriptOpt.Initialize(script)
        Assert.AreEqual("7", MouseClickerScriptOpt.GetOption("Delay-main"))
    End Sub

    <Test>
    Public Sub UnregisteredScriptsLeaveClicks3And4Alone()
        Dim form = Open()
        form.TimerText.Text = "5"
        form.SaveMouseClickerScript("plain.mcs")
        StringAssert.DoesNotContain("Click3Enabled", File.ReadAllText("plain.mcs"))
        MouseClickerScriptOpt.SetOption("Click3Enabled", "True")
        MouseClickerScriptOpt.SetOption("m_BT3_coords_X", "300")
        MouseClickerScriptOpt.SetOption("kb_BT3_txt", "abc")
        MouseClickerScriptOpt.Store()

        form.LoadMouseClickerScript("plain.mcs")

        Assert.IsFalse(form.Click3Enabled.Checked Or form.CBKb3.Checked)
        Assert.AreEqual(Color.LimeGreen, form.Buy3Status.BackColor)
    End Sub

End Class
