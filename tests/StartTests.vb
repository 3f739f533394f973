Public Class StartTests
    Inherits Driver

    <Test>
    Public Sub StartOpensMainWindowUnregistered()
        Dim disabled As Boolean() = Nothing
        Dim look As New Timer With {.Interval = 200}
        AddHandler look.Tick, Sub()
                                  Dim main = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                                  If main Is Nothing OrElse Not main.Visible OrElse Seen.Count = 0 Then Return
                                  look.Stop()
                                  disabled = {main.Click3Enabled.Enabled, main.Click4Enabled.Enabled, main.DelayBox2.Enabled,
                                              main.DelayBox3.Enabled, main.DelayBox4.Enabled, main.Repeat_CheckBox.Enabled}
                                  main.Close()
                              End Sub
        look.Start()

        My.MyApplication.Main(New String() {})

        StringAssert.StartsWith("This copy of Mouse-Clicker is unregistered", Seen(0))
        Assert.AreEqual({False, False, False, False, False, False}, disabled)
    End Sub

    <Test>
    Public Sub HelpAsksBeforeHandingOnTheManual()
        Dim form = Open()
        Actions.Enqueue(Sub(box) Press(box, "Cancel"))

        form.HelpToolStripMenuItem.PerformClick()

        Assert.AreEqual("Your browser will be launched and you will be taken to the online manual", Seen.Last())
    End Sub

End Class
