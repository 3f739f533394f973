Public Class ClickTests
    Inherits Driver

    <Test>
    Public Sub FireClicksEachTargetThenTypesItsTextAndGoesIdle()
        Dim form = Open()
        form.Click1Enabled.Checked = True
        form.Click2Enabled.Checked = True
        SetTarget(form, form.BuyTargetButton1, Centre(form.TimerText))
        Actions.Enqueue(Answer("9"))
        MouseDown(form.CBKb1, MouseButtons.Left)
        SetTarget(form, form.BuyTargetButton2, Centre(form.CbDBL1))
        form.TimerText.Text = "3"

        form.arm_button.PerformClick()

        Assert.AreEqual("Armed..", form.State_Label.Text)
        Assert.IsTrue(WaitFor(Function() form.lblStatus.Text = "0:00:01"), "no countdown")
        Assert.IsTrue(WaitFor(Function() form.State_Label.Text = "Idle.."), "never fired")
        Application.DoEvents()
        StringAssert.Contains("9", form.TimerText.Text)
        Assert.IsTrue(form.CbDBL1.Checked)
        Assert.AreEqual(Centre(form.CbDBL1), Cursor.Position)
        Assert.AreEqual("(0/0)", form.lblStatus2.Text)
    End Sub

    <Test>
    Public Sub ArmAgainDisarmsAndBadOrEmptyTimeArmsNothing()
        Dim form = Open()
        form.TimerText.Text = "30"
        form.arm_button.PerformClick()
        Assert.AreEqual("Armed..", form.State_Label.Text)
        form.arm_button.PerformClick()
        Assert.AreEqual("Idle..", form.State_Label.Text)

        form.TimerText.Text = "x"
        form.arm_button.PerformClick()
        Assert.AreEqual("ARM Failed. Please check time, disarm and arm again", Seen.Last())
        form.arm_button.PerformClick()

        form.TimerText.Text = ""
        form.State_Label.Text = "Idle"
        form.arm_button.PerformClick()
        Assert.AreEqual("Idle..", form.State_Label.Text)
        Assert.IsFalse(form.Timer1.Enabled)
    End Sub

    <Test>
    Public Sub TargetIsKeptAndDoubleClickLocatesIt()
        Dim form = Open()
        form.Click1Enabled.Checked = True
        form.BuyTargetButton1.PerformClick()
        Assert.AreEqual(Color.Orange, form.Buy1Status.BackColor)
        SetTarget(form, form.BuyTargetButton1, New Point(300, 200))
        Assert.AreEqual(Color.Red, form.Buy1Status.BackColor)
        Assert.IsFalse(form.CoordBoxBT1.Enabled)

        Cursor.Position = New Point(10, 10)
        Raise(form.Buy1Status, "OnDoubleClick", EventArgs.Empty)

        Assert.AreEqual(New Point(300, 200), Cursor.Position)
    End Sub

    <Test>
    Public Sub EnablingFollowsAndUncheckingClearsTargetAndText()
        Dim form = Open()
        form.Click1Enabled.Checked = True
        Assert.IsTrue(form.BuyTargetButton1.Enabled And form.CbDBL1.Enabled And form.CBKb1.Enabled)
        SetTarget(form, form.BuyTargetButton1, New Point(300, 200))
        Actions.Enqueue(Answer("abc"))
        MouseDown(form.CBKb1, MouseButtons.Left)

        form.Click1Enabled.Checked = False

        Assert.IsFalse(form.BuyTargetButton1.Enabled Or form.CbDBL1.Enabled Or form.CBKb1.Enabled)
        Assert.AreEqual(Color.LimeGreen, form.Buy1Status.BackColor)
        form.SaveMouseClickerScript("cleared.mcs")
        Assert.AreEqual(0, MouseClickerScriptOpt.GetOptionInt("m_BT1_coords_X"))
        Assert.AreEqual("", MouseClickerScriptOpt.GetOption("kb_BT1_txt"))
    End Sub

    <Test>
    Public Sub KbLeftClickAsksOrClearsAndRightClickEdits()
        Dim form = Open()
        form.Click1Enabled.Checked = True
        Actions.Enqueue(Answer(""))
        MouseDown(form.CBKb1, MouseButtons.Left)
        Assert.IsFalse(form.CBKb1.Checked, "an empty answer leaves Kb off")

        Actions.Enqueue(Answer("abc"))
        MouseDown(form.CBKb1, MouseButtons.Left)
        Assert.IsTrue(form.CBKb1.Checked)

        Dim shown As String = Nothing
        Actions.Enqueue(Sub(box)
                            shown = box.Controls.OfType(Of TextBox).First().Text
                            Answer("xyz")(box)
                        End Sub)
        MouseDown(form.CBKb1, MouseButtons.Right)
        Assert.AreEqual("abc", shown)
        form.SaveMouseClickerScript("kb.mcs")
        Assert.AreEqual("xyz", MouseClickerScriptOpt.GetOption("kb_BT1_txt"))

        MouseDown(form.CBKb1, MouseButtons.Left)
        Assert.IsFalse(form.CBKb1.Checked)
        form.SaveMouseClickerScript("kb.mcs")
        Assert.AreEqual("", MouseClickerScriptOpt.GetOption("kb_BT1_txt"))
    End Sub

End Class
