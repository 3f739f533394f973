Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO

Public Class Form1

    Dim m_BT1_coords As New Point
    Dim m_BT2_coords As New Point
    Dim m_BT3_coords As New Point
    Dim m_BT4_coords As New Point
    Dim kb_BT1_txt As String
    Dim kb_BT2_txt As String
    Dim kb_BT3_txt As String
    Dim kb_BT4_txt As String

    Dim FileName As String = ""
    Dim Armed_State As Boolean = False

    'Variable for timer functions
    Dim m_Mouse As New CMouseEvent
    Dim isDebug As Boolean = False
    Dim ClickDelay As Integer = 20
    Dim BeepTone As Boolean = False
    Dim countdownTime As DateTime
    Dim repeated_times As Integer


    Private Sub GetCoords(ByRef coords As Point)
        coords = System.Windows.Forms.Cursor.Position
    End Sub

    Public Function isRegistered()
        Dim answer As String = ""
        If ConfigOpt.GetOption("KeyString") <> "" Then
            answer = ConfigOpt.GetOption("KeyString")
            If answer.Contains("-") = True And answer.Length > 20 And answer.StartsWith("10D32") And answer.EndsWith("76DG273") Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function


    Private Sub BT1_CoordBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordBoxBT1.TextChanged
        Call GetCoords(m_BT1_coords)
        Buy1Status.BackColor = Color.Red
        CoordBoxBT1.Clear()
        CoordBoxBT1.Enabled = False
    End Sub

    Private Sub BuyTargetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyTargetButton1.Click
        CoordBoxBT1.Enabled = True
        CoordBoxBT1.Focus()
        Buy1Status.BackColor = Color.Orange
    End Sub

    Private Sub BuyTargetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyTargetButton2.Click
        CoordBoxBT2.Enabled = True
        CoordBoxBT2.Focus()
        Buy2Status.BackColor = Color.Orange
    End Sub

    Private Sub BT2_CoordBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordBoxBT2.TextChanged
        Call GetCoords(m_BT2_coords)
        Buy2Status.BackColor = Color.Red
        CoordBoxBT2.Clear()
        CoordBoxBT2.Enabled = False
    End Sub

    Private Sub arm_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arm_button.Click

        If Armed_State = False And TimerText.Text.Length <> 0 Then
            Armed_State = True
            State_Label.ForeColor = Color.Red
            State_Label.Text = "Armed.."
            arm_button.ForeColor = Color.Red

            If Repeat_CheckBox.Checked Then
                lblStatus2.Text = "(" & CStr(repeated_times) & "/" & CStr(RepeatTimes.Value) & ")"
            Else
                lblStatus2.Text = "(0/1)"
            End If

            Select Case TimeComboBox1.SelectedItem
                Case "Seconds"
                    Try
                        countdownTime = DateTime.Now.AddSeconds(Double.Parse(TimerText.Text))
                    Catch ex As FormatException
                        MessageBox.Show("ARM Failed. Please check time, disarm and arm again")
                    End Try

                Case "Minutes"
                    Try
                        countdownTime = DateTime.Now.AddMinutes(Double.Parse(TimerText.Text))
                    Catch ex As Exception
                        MessageBox.Show("ARM Failed. Please check time, disarm and arm again")
                    End Try
                Case "Hours"
                    Try
                        countdownTime = DateTime.Now.AddHours(Double.Parse(TimerText.Text))
                    Catch ex As Exception
                        MessageBox.Show("ARM Failed. Please check time, disarm and arm again")
                    End Try
                Case "Days"
                    Try
                        countdownTime = DateTime.Now.AddDays(Double.Parse(TimerText.Text))
                    Catch ex As Exception
                        MessageBox.Show("ARM Failed. Please check time, disarm and arm again")
                    End Try
                Case Else
                    MessageBox.Show("no select")
            End Select
            Timer1.Start()
        Else
            Armed_State = False
            State_Label.ForeColor = Color.LimeGreen
            State_Label.Text = "Idle.."
            arm_button.ForeColor = Color.Black
            Timer1.Stop()
            lblStatus.Text = "0:00:00"
            lblStatus2.Text = "(0/0)"
            repeated_times = 0
        End If
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim Timer_delta As TimeSpan




        If countdownTime <= DateTime.Now Then
            Timer1.Stop()
            ''''''''''Click1''''''''''''
            If Click1Enabled.Checked = True Then
                m_Mouse.MoveTo(m_BT1_coords.X, m_BT1_coords.Y, True)
                If CbDBL1.Checked = True Then
                    m_Mouse.Click()
                    System.Threading.Thread.Sleep(ClickDelay)
                End If
                m_Mouse.Click()

                If CBKb1.Checked = True Then
                    SendKeys.SendWait(kb_BT1_txt)
                End If

            End If

            ''''''''''Click2''''''''''''
            If Click2Enabled.Checked = True Then
                'Sleep for cycle delay:
                If DelayBox2.Text.Length <> 0 Then
                    Try
                        Threading.Thread.Sleep(CInt(DelayBox2.Text))
                    Catch ex As InvalidCastException
                    End Try

                End If
                m_Mouse.MoveTo(m_BT2_coords.X, m_BT2_coords.Y, True)
                If CbDBL2.Checked = True Then
                    m_Mouse.Click()
                    System.Threading.Thread.Sleep(ClickDelay)
                End If
                m_Mouse.Click()
                If CBKb2.Checked = True Then
                    SendKeys.SendWait(kb_BT2_txt)
                End If
            End If

            ''''''''''Click3''''''''''''
            If Click3Enabled.Checked = True Then
                'Sleep for cycle delay:
                If DelayBox3.Text.Length <> 0 Then
                    Try
                        Threading.Thread.Sleep(CInt(DelayBox3.Text))
                    Catch ex As InvalidCastException
                    End Try

                End If
                m_Mouse.MoveTo(m_BT3_coords.X, m_BT3_coords.Y, True)
                If CbDBL3.Checked = True Then
                    m_Mouse.Click()
                    System.Threading.Thread.Sleep(ClickDelay)
                End If
                m_Mouse.Click()
                If CBKb3.Checked = True Then
                    SendKeys.SendWait(kb_BT3_txt)
                End If
            End If
            ''''''''''Click4''''''''''''
            If Click4Enabled.Checked = True Then
                'Sleep for cycle delay:
                If DelayBox4.Text.Length <> 0 Then
                    Try
                        Threading.Thread.Sleep(CInt(DelayBox4.Text))
                    Catch ex As InvalidCastException
                    End Try

                End If
                m_Mouse.MoveTo(m_BT4_coords.X, m_BT4_coords.Y, True)
                If CbDBL4.Checked = True Then
                    m_Mouse.Click()
                    System.Threading.Thread.Sleep(ClickDelay)
                End If
                m_Mouse.Click()
                If CBKb4.Checked = True Then
                    SendKeys.SendWait(kb_BT4_txt)
                End If
            End If
            'Check if repeating:
            If Repeat_CheckBox.Checked Then
                lblStatus.Text = "0:00:00"
                repeated_times += 1
                lblStatus2.Text = "(" & CStr(repeated_times) & "/" & CStr(RepeatTimes.Value) & ")"
                If (repeated_times = RepeatTimes.Value) Then
                    'Done repeating, Do action.
                    'Disarm
                    repeated_times = 0
                    Armed_State = False
                    State_Label.ForeColor = Color.LimeGreen
                    State_Label.Text = "Idle.."
                    arm_button.ForeColor = Color.Black
                    lblStatus.Text = "0:00:00"
                    lblStatus2.Text = "(0/0)"
                    Exit Sub
                End If

                Select Case TimeComboBox1.SelectedItem
                    Case "Seconds"
                        countdownTime = DateTime.Now.AddSeconds(Double.Parse(TimerText.Text))

                    Case "Minutes"
                        countdownTime = DateTime.Now.AddMinutes(Double.Parse(TimerText.Text))
                    Case "Hours"
                        countdownTime = DateTime.Now.AddHours(Double.Parse(TimerText.Text))
                    Case "Days"
                        countdownTime = DateTime.Now.AddDays(Double.Parse(TimerText.Text))
                    Case Else
                        MessageBox.Show("no select")
                End Select
                Timer1.Start()
            Else: repeated_times = 0
                Armed_State = False
                State_Label.ForeColor = Color.LimeGreen
                State_Label.Text = "Idle.."
                arm_button.ForeColor = Color.Black
                lblStatus.Text = "0:00:00"
                lblStatus2.Text = "(0/0)"
            End If
        Else
            'Time remaining. (update the timer display.)
            Timer_delta = countdownTime.Subtract(DateTime.Now)
            lblStatus.Text = String.Format("{0}:{1:d2}:{2:d2}", Timer_delta.Hours + Timer_delta.Days * 24, Timer_delta.Minutes, Timer_delta.Seconds)
        End If
    End Sub

Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Config initialization
        ConfigOpt.Initialize("ClientConfig.cfg")
        'Perform registration checks:
        If isRegistered() = False Then
            'Unregistered- disable some things.
            Click3Enabled.Enabled = False
            Click4Enabled.Enabled = False
            DelayBox2.Enabled = False
            DelayBox3.Enabled = False
            DelayBox4.Enabled = False
            Repeat_CheckBox.Enabled = False
            MsgBox("This copy of Mouse-Clicker is unregistered" & vbCrLf & vbCrLf & "Please consider purchasing to enable all features" & vbCrLf & vbCrLf & "Go to http://www.clicktool.example/Mouse-Clicker.html" & vbCrLf & "for instructions on usage and how to purchase")
        End If
        If (ConfigOpt.GetOptionBoolean("AutoLoad") = True) Then
            If (System.IO.File.Exists(ConfigOpt.GetOption("AutoLoad-Filename"))) Then
                FileName = ConfigOpt.GetOption("AutoLoad-Filename")
                LoadMouseClickerScript(FileName)
            Else
                MsgBox("The Autoload file does not exist!")
            End If
        End If
        If (ConfigOpt.GetOptionBoolean("AutoArm") = True) Then
            Call arm_button_Click(Nothing, Nothing)
        End If


    End Sub

    Private Sub MC_Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub Click2Enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Click2Enabled.CheckedChanged
        If Click2Enabled.Checked = True Then
            BuyTargetButton2.Enabled = True
            CbDBL2.Enabled = True
            If CBool(isRegistered()) Then
                CBKb2.Enabled = True
            End If
        Else : BuyTargetButton2.Enabled = False
            Buy2Status.BackColor = Color.LimeGreen
            CbDBL2.Enabled = False
            CBKb2.Enabled = False
            m_BT2_coords = Point.Empty
            kb_BT2_txt = Nothing
        End If
    End Sub

    Private Sub Click1Enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Click1Enabled.CheckedChanged
        If Click1Enabled.Checked = True Then
            BuyTargetButton1.Enabled = True
            CbDBL1.Enabled = True
            CBKb1.Enabled = True

        Else : BuyTargetButton1.Enabled = False
            Buy1Status.BackColor = Color.LimeGreen
            CbDBL1.Enabled = False
            CBKb1.Enabled = False
            m_BT1_coords = Point.Empty
            kb_BT1_txt = Nothing
        End If
    End Sub

    Private Sub Click3Enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Click3Enabled.CheckedChanged
        If Click3Enabled.Checked = True Then
            BuyTargetButton3.Enabled = True
            CbDBL3.Enabled = True
            CBKb3.Enabled = True
        Else : BuyTargetButton3.Enabled = False
            CbDBL3.Enabled = False
            CBKb3.Enabled = False
            Buy3Status.BackColor = Color.LimeGreen
            m_BT3_coords = Point.Empty
            kb_BT3_txt = Nothing
        End If
    End Sub

    Private Sub Click4Enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Click4Enabled.CheckedChanged
        If Click4Enabled.Checked = True Then
            BuyTargetButton4.Enabled = True
            CbDBL4.Enabled = True
            CBKb4.Enabled = True

        Else : BuyTargetButton4.Enabled = False
            CbDBL4.Enabled = False
            CBKb4.Enabled = False
            Buy4Status.BackColor = Color.LimeGreen
            m_BT4_coords = Point.Empty
            kb_BT4_txt = Nothing
        End If
    End Sub

    Private Sub BT3_CoordBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordBoxBT3.TextChanged
        Call GetCoords(m_BT3_coords)
        Buy3Status.BackColor = Color.Red
        CoordBoxBT3.Clear()
        CoordBoxBT3.Enabled = False
    End Sub

    Private Sub BuyTargetButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyTargetButton3.Click
        CoordBoxBT3.Enabled = True
        CoordBoxBT3.Focus()
        Buy3Status.BackColor = Color.Orange
    End Sub

    Private Sub BT4_CoordBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordBoxBT4.TextChanged
        Call GetCoords(m_BT4_coords)
        Buy4Status.BackColor = Color.Red
        CoordBoxBT4.Clear()
        CoordBoxBT4.Enabled = False
    End Sub

    Private Sub BuyTargetButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyTargetButton4.Click
        CoordBoxBT4.Enabled = True
        CoordBoxBT4.Focus()
        Buy4Status.BackColor = Color.Orange
    End Sub

    Private Sub Buy1Status_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buy1Status.DoubleClick
        m_Mouse.MoveTo(m_BT1_coords.X, m_BT1_coords.Y, True)
    End Sub

    Private Sub Buy2Status_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buy2Status.DoubleClick
        m_Mouse.MoveTo(m_BT2_coords.X, m_BT2_coords.Y, True)
    End Sub

    Private Sub Buy3Status_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buy3Status.DoubleClick
        m_Mouse.MoveTo(m_BT3_coords.X, m_BT3_coords.Y, True)
    End Sub

    Private Sub Buy4Status_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buy4Status.DoubleClick
        m_Mouse.MoveTo(m_BT4_coords.X, m_BT4_coords.Y, True)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim manual As MsgBoxResult
        manual = MsgBox("Your browser will be launched and you will be taken to the online manual", MsgBoxStyle.OkCancel)
        If manual = MsgBoxResult.Ok Then
            System.Diagnostics.Process.Start("http://www.clicktool.example/Mouse-Clicker.html?Help")
        End If
    End Sub

    Private Sub CBKb1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CBKb1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            kb_BT1_txt = InputBox("Text Input - Click 1." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys", "", kb_BT1_txt)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If CBKb1.Checked = False Then
                kb_BT1_txt = InputBox("Text Input - Click 1." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys")
                If kb_BT1_txt <> "" Then
                    CBKb1.Checked = True
                End If
            Else
                kb_BT1_txt = ""
                CBKb1.Checked = False

            End If
        End If
    End Sub

    Private Sub CBKb2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CBKb2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            kb_BT2_txt = InputBox("Text Input - Click 2." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys", "", kb_BT2_txt)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If CBKb2.Checked = False Then
                kb_BT2_txt = InputBox("Text Input - Click 2." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys")
                If kb_BT2_txt <> "" Then
                    CBKb2.Checked = True
                End If
            Else
                kb_BT2_txt = ""
                CBKb2.Checked = False

            End If
        End If
    End Sub

    Private Sub CBKb3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CBKb3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            kb_BT3_txt = InputBox("Text Input - Click 3." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys", "", kb_BT3_txt)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If CBKb3.Checked = False Then
                kb_BT3_txt = InputBox("Text Input - Click 3." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys")
                If kb_BT3_txt <> "" Then
                    CBKb3.Checked = True
                End If
            Else
                kb_BT3_txt = ""
                CBKb3.Checked = False

            End If
        End If
    End Sub

    Private Sub CBKb4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CBKb4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            kb_BT4_txt = InputBox("Text Input - Click 4." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys", "", kb_BT4_txt)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If CBKb4.Checked = False Then
                kb_BT4_txt = InputBox("Text Input - Click 4." & vbCrLf & vbCrLf & "This text will be entered after the click is performed" & "Please see online manual for codes to enter special characters/keys")
                If kb_BT4_txt <> "" Then
                    CBKb4.Checked = True
                End If
            Else
                kb_BT4_txt = ""
                CBKb4.Checked = False

            End If

        End If
    End Sub

    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        ConfigForm.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        End
    End Sub

    Public Sub LoadMouseClickerScript(ByVal fn As String)
        MouseClickerScriptOpt.Initialize(fn)
        TimerText.Text = MouseClickerScriptOpt.GetOption("Delay-main")
        TimeComboBox1.SelectedItem = MouseClickerScriptOpt.GetOption("TimeComboBox1")
        Repeat_CheckBox.Checked = Boolean.Parse(MouseClickerScriptOpt.GetOption("Repeat_CheckBox"))
        RepeatTimes.Value = CDec(MouseClickerScriptOpt.GetOption("RepeatTimes"))
        '''''''CLICK 1'''''
        Click1Enabled.Checked = MouseClickerScriptOpt.GetOptionBoolean("Click1Enabled")
        m_BT1_coords = New Point(MouseClickerScriptOpt.GetOptionInt("m_BT1_coords_X"), MouseClickerScriptOpt.GetOptionInt("m_BT1_coords_Y"))
        If m_BT1_coords.X > 0 Or m_BT1_coords.Y > 0 Then
            Buy1Status.BackColor = Color.Red
        End If
        CbDBL1.Checked = MouseClickerScriptOpt.GetOptionBoolean("CbDBL1")
        If MouseClickerScriptOpt.GetOption("kb_BT1_txt") <> "" Then
            kb_BT1_txt = MouseClickerScriptOpt.GetOption("kb_BT1_txt")
            CBKb1.Checked = True
        Else : CBKb1.Checked = False
        End If
        '''''''''Click 2''''''''
        Click2Enabled.Checked = MouseClickerScriptOpt.GetOptionBoolean("Click2Enabled")
        m_BT2_coords = New Point(MouseClickerScriptOpt.GetOptionInt("m_BT2_coords_X"), MouseClickerScriptOpt.GetOptionInt("m_BT2_coords_Y"))
        If m_BT2_coords.X > 0 Or m_BT2_coords.Y > 0 Then
            Buy2Status.BackColor = Color.Red
        End If
        CbDBL2.Checked = MouseClickerScriptOpt.GetOptionBoolean("CbDBL2")
        DelayBox2.Text = MouseClickerScriptOpt.GetOption("DelayBox2")
        If MouseClickerScriptOpt.GetOption("kb_BT2_txt") <> "" Then
            kb_BT2_txt = MouseClickerScriptOpt.GetOption("kb_BT2_txt")
            CBKb2.Checked = True
        Else : CBKb2.Checked = False
        End If

        If CBool(isRegistered()) = True Then
            '''''''''''CLick3'''''''''
            Click3Enabled.Checked = MouseClickerScriptOpt.GetOptionBoolean("Click3Enabled")
            m_BT3_coords = New Point(MouseClickerScriptOpt.GetOptionInt("m_BT3_coords_X"), MouseClickerScriptOpt.GetOptionInt("m_BT3_coords_Y"))
            If m_BT3_coords.X > 0 Or m_BT3_coords.Y > 0 Then
                Buy3Status.BackColor = Color.Red
            End If
            CbDBL3.Checked = MouseClickerScriptOpt.GetOptionBoolean("CbDBL3")
            DelayBox3.Text = MouseClickerScriptOpt.GetOption("DelayBox3")
            If MouseClickerScriptOpt.GetOption("kb_BT3_txt") <> "" Then
                kb_BT3_txt = MouseClickerScriptOpt.GetOption("kb_BT3_txt")
                CBKb3.Checked = True
            Else : CBKb3.Checked = False
            End If
            '''''''Click 4'''''''''''
            Click4Enabled.Checked = MouseClickerScriptOpt.GetOptionBoolean("Click4Enabled")
            m_BT4_coords = New Point(MouseClickerScriptOpt.GetOptionInt("m_BT4_coords_X"), MouseClickerScriptOpt.GetOptionInt("m_BT4_coords_Y"))
            If m_BT4_coords.X > 0 Or m_BT4_coords.Y > 0 Then
                Buy4Status.BackColor = Color.Red
            End If
            CbDBL4.Checked = MouseClickerScriptOpt.GetOptionBoolean("CbDBL4")
            DelayBox4.Text = MouseClickerScriptOpt.GetOption("DelayBox4")
            If MouseClickerScriptOpt.GetOption("kb_BT4_txt") <> "" Then
                kb_BT4_txt = MouseClickerScriptOpt.GetOption("kb_BT4_txt")
                CBKb4.Checked = True
            Else : CBKb4.Checked = False
            End If
        End If
    End Sub

    Public Sub SaveMouseClickerScript(ByVal fn As String)
        MouseClickerScriptOpt.Initialize(fn)
        MouseClickerScriptOpt.SetOption("Delay-main", TimerText.Text)
        MouseClickerScriptOpt.SetOption("TimeComboBox1", TimeComboBox1.SelectedItem.ToString)
        MouseClickerScriptOpt.SetOption("Repeat_CheckBox", Repeat_CheckBox.Checked.ToString)
        MouseClickerScriptOpt.SetOption("RepeatTimes", RepeatTimes.Value.ToString)
        '''''''CLICK 1'''''
        MouseClickerScriptOpt.SetOption("Click1Enabled", Click1Enabled.Checked.ToString)
        MouseClickerScriptOpt.SetOption("m_BT1_coords_X", m_BT1_coords.X.ToString)
        MouseClickerScriptOpt.SetOption("m_BT1_coords_Y", m_BT1_coords.Y.ToString)
        MouseClickerScriptOpt.SetOption("CbDBL1", CbDBL1.Checked.ToString)
        MouseClickerScriptOpt.SetOption("kb_BT1_txt", kb_BT1_txt)
        '''''''''Click 2''''''''
        MouseClickerScriptOpt.SetOption("Click2Enabled", Click2Enabled.Checked.ToString)
        MouseClickerScriptOpt.SetOption("m_BT2_coords_X", m_BT2_coords.X.ToString)
        MouseClickerScriptOpt.SetOption("m_BT2_coords_Y", m_BT2_coords.Y.ToString)
        MouseClickerScriptOpt.SetOption("CbDBL2", CbDBL2.Checked.ToString)
        MouseClickerScriptOpt.SetOption("kb_BT2_txt", kb_BT2_txt)
        MouseClickerScriptOpt.SetOption("DelayBox2", DelayBox2.Text)
        If CBool(isRegistered()) = True Then
            '''''''''CLick3'''''''''
            MouseClickerScriptOpt.SetOption("Click3Enabled", Click3Enabled.Checked.ToString)
            MouseClickerScriptOpt.SetOption("m_BT3_coords_X", m_BT3_coords.X.ToString)
            MouseClickerScriptOpt.SetOption("m_BT3_coords_Y", m_BT3_coords.Y.ToString)
            MouseClickerScriptOpt.SetOption("CbDBL3", CbDBL3.Checked.ToString)
            MouseClickerScriptOpt.SetOption("kb_BT3_txt", kb_BT3_txt)
            MouseClickerScriptOpt.SetOption("DelayBox3", DelayBox3.Text)
            '''''''Click 4'''''''''''
            MouseClickerScriptOpt.SetOption("Click4Enabled", Click4Enabled.Checked.ToString)
            MouseClickerScriptOpt.SetOption("m_BT4_coords_X", m_BT4_coords.X.ToString)
            MouseClickerScriptOpt.SetOption("m_BT4_coords_Y", m_BT4_coords.Y.ToString)
            MouseClickerScriptOpt.SetOption("CbDBL4", CbDBL4.Checked.ToString)
            MouseClickerScriptOpt.SetOption("kb_BT4_txt", kb_BT4_txt)
            MouseClickerScriptOpt.SetOption("DelayBox4", DelayBox4.Text)
        End If
        MouseClickerScriptOpt.Store()
    End Sub

    Private Sub SaveConfigToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveConfigToolStripMenuItem.Click
        If FileName = "" Then
            Try
                With (SaveFileDialog1)
                    .FileName = FileName
                    .InitialDirectory = My.Computer.FileSystem.CurrentDirectory
                    .Filter = "MouseClickerScript (*.mcs)" & "|*.mcs|" & "All files|*.*"
                    If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        FileName = .FileName
                        SaveMouseClickerScript(FileName)
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            SaveMouseClickerScript(FileName)
        End If

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveASToolStripMenuItem.Click
        Try
            With (SaveFileDialog1)
                .FileName = FileName
                .InitialDirectory = My.Computer.FileSystem.CurrentDirectory
                .Filter = "MouseClickerScript (*.mcs)" & "|*.mcs|" & "All files|*.*"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    FileName = .FileName
                    SaveMouseClickerScript(FileName)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LoadConfigToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadConfigToolStripMenuItem.Click
        OpenFileDialog1.Filter = "MouseClickerScript (*.mcs)" & "|*.mcs|" & "All Files (*.*)|*.*"
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.DefaultExt = "mcs"
        OpenFileDialog1.AddExtension = True

        If (OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            LoadMouseClickerScript(OpenFileDialog1.FileName)
            FileName = OpenFileDialog1.FileName
        End If

    End Sub
End Class
