''' <summary>
''' Drives the program as a user would in these tests: each test runs in a new working folder
''' (where ClientConfig.cfg lives), and the modal boxes the program opens are answered by a
''' timer, since they block the test's thread until closed.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class Driver

    ''' <summary>What each modal box said (a message box's message, else the box's title).</summary>
    Protected Shared ReadOnly Seen As New List(Of String)
    ''' <summary>What to do with the next modal boxes; a box with no action left gets its OK pressed.</summary>
    Protected Shared ReadOnly Actions As New Queue(Of Action(Of Form))
    ''' <summary>The boxes open and answered already; an action that opens a box in its box posts that step with BeginInvoke.</summary>
    Private Shared ReadOnly Handled As New HashSet(Of Form)
    Private Shared WithEvents Poll As New Timer With {.Interval = 100}

    Protected Folder As String

    <SetUp>
    Public Sub NewFolder()
        Folder = Path.Combine(Path.GetTempPath(), "mc-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        ' Mono's file dialogs open on the Desktop folder, which a desktop user has.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop, Environment.SpecialFolderOption.DoNotVerify))
        Seen.Clear()
        Actions.Clear()
        Handled.Clear()
        Poll.Start()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        Poll.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Application.DoEvents()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        Dim box As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not Handled.Contains(f))
        If box Is Nothing Then Return
        Poll.Stop()
        Handled.Add(box)
        AddHandler box.FormClosed, Sub() Handled.Remove(box)
        Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Seen.Add(If(message Is Nothing, box.Text, CStr(message.GetValue(box))))
        If Actions.Count > 0 Then
            Actions.Dequeue()(box)
        Else
            Press(box, "OK")
        End If
        Poll.Start()
    End Sub

    ''' <summary>Presses the button with this text in a box.</summary>
    Protected Shared Sub Press(ByVal box As Control, ByVal text As String)
        For Each c As Control In box.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then CType(c, Button).PerformClick() : Return
            Press(c, text)
        Next
    End Sub

    ''' <summary>Types the answer into an input box, then presses OK.</summary>
    Protected Shared Function Answer(ByVal text As String) As Action(Of Form)
        Return Sub(box)
                   box.Controls.OfType(Of TextBox).First().Text = text
                   Press(box, "OK")
               End Sub
    End Function

    ''' <summary>Picks a file in Mono's open or save dialog: types its name, then presses Open or Save.</summary>
    Protected Shared Function PickFile(ByVal name As String) As Action(Of Form)
        Return Sub(box)
                   box.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                   Press(box, If(box.Text = "Save As", "Save", "Open"))
               End Sub
    End Function

    ''' <summary>Runs the message loop until the condition holds; False after the time runs out.</summary>
    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Opens the main window as the start does; its Load runs ConfigOpt and the checks.</summary>
    Protected Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        WaitFor(Function() form.Visible AndAlso Form.ActiveForm Is form, 5)
        Return form
    End Function

    ''' <summary>Raises a control's event as the user's mouse does, e.g. Raise(box, "OnDoubleClick", EventArgs.Empty).</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Protected Shared Sub MouseDown(ByVal target As Control, ByVal button As MouseButtons)
        Raise(target, "OnMouseDown", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    ''' <summary>The centre of a control on the screen.</summary>
    Protected Shared Function Centre(ByVal target As Control) As Point
        Return target.PointToScreen(New Point(target.Width \ 2, target.Height \ 2))
    End Function

    ''' <summary>Sets a click's target as a user does: N. Target, the mouse on the point, space.</summary>
    Protected Shared Sub SetTarget(ByVal form As Form1, ByVal button As Button, ByVal point As Point)
        WaitFor(Function() Form.ActiveForm Is form, 5)
        button.PerformClick()
        Cursor.Position = point
        SendKeys.SendWait(" ")
        Application.DoEvents()
    End Sub

End Class
