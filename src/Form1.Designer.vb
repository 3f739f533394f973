<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.arm_button = New System.Windows.Forms.Button()
        Me.CoordBoxBT2 = New System.Windows.Forms.TextBox()
        Me.CoordBoxBT1 = New System.Windows.Forms.TextBox()
        Me.BuyTargetButton2 = New System.Windows.Forms.Button()
        Me.Buy1Status = New System.Windows.Forms.Label()
        Me.Buy2Status = New System.Windows.Forms.Label()
        Me.Click2Enabled = New System.Windows.Forms.CheckBox()
        Me.Click1Enabled = New System.Windows.Forms.CheckBox()
        Me.State_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BuyTargetButton1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Click3Enabled = New System.Windows.Forms.CheckBox()
        Me.Buy3Status = New System.Windows.Forms.Label()
        Me.BuyTargetButton3 = New System.Windows.Forms.Button()
        Me.CoordBoxBT3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Click4Enabled = New System.Windows.Forms.CheckBox()
        Me.Buy4Status = New System.Windows.Forms.Label()
        Me.BuyTargetButton4 = New System.Windows.Forms.Button()
        Me.CoordBoxBT4 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatus2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DelayBox2 = New System.Windows.Forms.TextBox()
        Me.DelayBox3 = New System.Windows.Forms.TextBox()
        Me.DelayBox4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TimerText = New System.Windows.Forms.TextBox()
        Me.Repeat_CheckBox = New System.Windows.Forms.CheckBox()
        Me.RepeatTimes = New System.Windows.Forms.NumericUpDown()
        Me.TimeComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CbDBL1 = New System.Windows.Forms.CheckBox()
        Me.CbDBL2 = New System.Windows.Forms.CheckBox()
        Me.CbDBL3 = New System.Windows.Forms.CheckBox()
        Me.CbDBL4 = New System.Windows.Forms.CheckBox()
        Me.CBKb1 = New System.Windows.Forms.CheckBox()
        Me.CBKb2 = New System.Windows.Forms.CheckBox()
        Me.CBKb3 = New System.Windows.Forms.CheckBox()
        Me.CBKb4 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.RepeatTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'arm_button
        '
        Me.arm_button.Location = New System.Drawing.Point(10, 72)
        Me.arm_button.Name = "arm_button"
        Me.arm_button.Size = New System.Drawing.Size(188, 41)
        Me.arm_button.TabIndex = 76
        Me.arm_button.Text = "ARM"
        Me.arm_button.UseVisualStyleBackColor = True
        '
        'CoordBoxBT2
        '
        Me.CoordBoxBT2.Enabled = False
        Me.CoordBoxBT2.Location = New System.Drawing.Point(69, 234)
        Me.CoordBoxBT2.Name = "CoordBoxBT2"
        Me.CoordBoxBT2.Size = New System.Drawing.Size(20, 20)
        Me.CoordBoxBT2.TabIndex = 71
        '
        'CoordBoxBT1
        '
        Me.CoordBoxBT1.Enabled = False
        Me.CoordBoxBT1.Location = New System.Drawing.Point(69, 190)
        Me.CoordBoxBT1.Name = "CoordBoxBT1"
        Me.CoordBoxBT1.Size = New System.Drawing.Size(21, 20)
        Me.CoordBoxBT1.TabIndex = 70
        '
        'BuyTargetButton2
        '
        Me.BuyTargetButton2.Enabled = False
        Me.BuyTargetButton2.Location = New System.Drawing.Point(1, 232)
        Me.BuyTargetButton2.Name = "BuyTargetButton2"
        Me.BuyTargetButton2.Size = New System.Drawing.Size(65, 23)
        Me.BuyTargetButton2.TabIndex = 68
        Me.BuyTargetButton2.Text = "2. Target"
        Me.ToolTip1.SetToolTip(Me.BuyTargetButton2, "Click to set target coordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move mouse to desired position, then hit the sp" & _
                        "ace bar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to lock in.")
        Me.BuyTargetButton2.UseVisualStyleBackColor = True
        '
        'Buy1Status
        '
        Me.Buy1Status.BackColor = System.Drawing.Color.LimeGreen
        Me.Buy1Status.Location = New System.Drawing.Point(94, 191)
        Me.Buy1Status.Name = "Buy1Status"
        Me.Buy1Status.Size = New System.Drawing.Size(18, 18)
        Me.Buy1Status.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.Buy1Status, "Double-Click to locate target." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will move the mouse, but not click!")
        '
        'Buy2Status
        '
        Me.Buy2Status.BackColor = System.Drawing.Color.LimeGreen
        Me.Buy2Status.Location = New System.Drawing.Point(93, 234)
        Me.Buy2Status.Name = "Buy2Status"
        Me.Buy2Status.Size = New System.Drawing.Size(18, 18)
        Me.Buy2Status.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.Buy2Status, "Double-Click to locate target." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will move the mouse, but not click!")
        '
        'Click2Enabled
        '
        Me.Click2Enabled.AutoSize = True
        Me.Click2Enabled.Location = New System.Drawing.Point(52, 213)
        Me.Click2Enabled.Name = "Click2Enabled"
        Me.Click2Enabled.Size = New System.Drawing.Size(59, 17)
        Me.Click2Enabled.TabIndex = 60
        Me.Click2Enabled.Text = "Enable"
        Me.Click2Enabled.UseVisualStyleBackColor = True
        '
        'Click1Enabled
        '
        Me.Click1Enabled.AutoSize = True
        Me.Click1Enabled.Location = New System.Drawing.Point(52, 171)
        Me.Click1Enabled.Name = "Click1Enabled"
        Me.Click1Enabled.Size = New System.Drawing.Size(59, 17)
        Me.Click1Enabled.TabIndex = 61
        Me.Click1Enabled.Text = "Enable"
        Me.Click1Enabled.UseVisualStyleBackColor = True
        '
        'State_Label
        '
        Me.State_Label.Font = New System.Drawing.Font("Arial Black", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State_Label.ForeColor = System.Drawing.Color.LimeGreen
        Me.State_Label.Location = New System.Drawing.Point(0, 16)
        Me.State_Label.Name = "State_Label"
        Me.State_Label.Size = New System.Drawing.Size(209, 59)
        Me.State_Label.TabIndex = 59
        Me.State_Label.Text = "Idle"
        Me.State_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Click 2."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Click 1."
        '
        'BuyTargetButton1
        '
        Me.BuyTargetButton1.Enabled = False
        Me.BuyTargetButton1.Location = New System.Drawing.Point(1, 188)
        Me.BuyTargetButton1.Name = "BuyTargetButton1"
        Me.BuyTargetButton1.Size = New System.Drawing.Size(65, 23)
        Me.BuyTargetButton1.TabIndex = 56
        Me.BuyTargetButton1.Text = "1. Target"
        Me.ToolTip1.SetToolTip(Me.BuyTargetButton1, "Click to set target coordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move mouse to desired position, then hit the sp" & _
                        "ace bar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to lock in.")
        Me.BuyTargetButton1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Click 3."
        '
        'Click3Enabled
        '
        Me.Click3Enabled.AutoSize = True
        Me.Click3Enabled.Location = New System.Drawing.Point(52, 259)
        Me.Click3Enabled.Name = "Click3Enabled"
        Me.Click3Enabled.Size = New System.Drawing.Size(59, 17)
        Me.Click3Enabled.TabIndex = 60
        Me.Click3Enabled.Text = "Enable"
        Me.Click3Enabled.UseVisualStyleBackColor = True
        '
        'Buy3Status
        '
        Me.Buy3Status.BackColor = System.Drawing.Color.LimeGreen
        Me.Buy3Status.Location = New System.Drawing.Point(93, 280)
        Me.Buy3Status.Name = "Buy3Status"
        Me.Buy3Status.Size = New System.Drawing.Size(18, 18)
        Me.Buy3Status.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.Buy3Status, "Double-Click to locate target." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will move the mouse, but not click!")
        '
        'BuyTargetButton3
        '
        Me.BuyTargetButton3.Enabled = False
        Me.BuyTargetButton3.Location = New System.Drawing.Point(1, 277)
        Me.BuyTargetButton3.Name = "BuyTargetButton3"
        Me.BuyTargetButton3.Size = New System.Drawing.Size(65, 23)
        Me.BuyTargetButton3.TabIndex = 68
        Me.BuyTargetButton3.Text = "3. Target"
        Me.ToolTip1.SetToolTip(Me.BuyTargetButton3, "Click to set target coordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move mouse to desired position, then hit the sp" & _
                        "ace bar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to lock in.")
        Me.BuyTargetButton3.UseVisualStyleBackColor = True
        '
        'CoordBoxBT3
        '
        Me.CoordBoxBT3.Enabled = False
        Me.CoordBoxBT3.Location = New System.Drawing.Point(69, 279)
        Me.CoordBoxBT3.Name = "CoordBoxBT3"
        Me.CoordBoxBT3.Size = New System.Drawing.Size(20, 20)
        Me.CoordBoxBT3.TabIndex = 71
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 308)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Click 4."
        '
        'Click4Enabled
        '
        Me.Click4Enabled.AutoSize = True
        Me.Click4Enabled.Location = New System.Drawing.Point(52, 307)
        Me.Click4Enabled.Name = "Click4Enabled"
        Me.Click4Enabled.Size = New System.Drawing.Size(59, 17)
        Me.Click4Enabled.TabIndex = 60
        Me.Click4Enabled.Text = "Enable"
        Me.Click4Enabled.UseVisualStyleBackColor = True
        '
        'Buy4Status
        '
        Me.Buy4Status.BackColor = System.Drawing.Color.LimeGreen
        Me.Buy4Status.Location = New System.Drawing.Point(93, 330)
        Me.Buy4Status.Name = "Buy4Status"
        Me.Buy4Status.Size = New System.Drawing.Size(18, 18)
        Me.Buy4Status.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.Buy4Status, "Double-Click to locate target." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will move the mouse, but not click!")
        '
        'BuyTargetButton4
        '
        Me.BuyTargetButton4.Enabled = False
        Me.BuyTargetButton4.Location = New System.Drawing.Point(1, 325)
        Me.BuyTargetButton4.Name = "BuyTargetButton4"
        Me.BuyTargetButton4.Size = New System.Drawing.Size(65, 23)
        Me.BuyTargetButton4.TabIndex = 68
        Me.BuyTargetButton4.Text = "4. Target"
        Me.ToolTip1.SetToolTip(Me.BuyTargetButton4, "Click to set target coordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move mouse to desired position, then hit the sp" & _
                        "ace bar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to lock in.")
        Me.BuyTargetButton4.UseVisualStyleBackColor = True
        '
        'CoordBoxBT4
        '
        Me.CoordBoxBT4.Enabled = False
        Me.CoordBoxBT4.Location = New System.Drawing.Point(69, 328)
        Me.CoordBoxBT4.Name = "CoordBoxBT4"
        Me.CoordBoxBT4.Size = New System.Drawing.Size(20, 20)
        Me.CoordBoxBT4.TabIndex = 71
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 366)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "V2.00"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(45, 17)
        Me.lblStatus.Text = "0:00:00"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus, Me.ToolStripStatusLabel1, Me.lblStatus2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 361)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(220, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'lblStatus2
        '
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(31, 17)
        Me.lblStatus2.Text = "(0/0)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(156, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Delay (ms): "
        '
        'DelayBox2
        '
        Me.DelayBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DelayBox2.Location = New System.Drawing.Point(166, 232)
        Me.DelayBox2.Name = "DelayBox2"
        Me.DelayBox2.Size = New System.Drawing.Size(43, 20)
        Me.DelayBox2.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.DelayBox2, "In milliseconds! - Delay before Click!")
        '
        'DelayBox3
        '
        Me.DelayBox3.Location = New System.Drawing.Point(166, 277)
        Me.DelayBox3.Name = "DelayBox3"
        Me.DelayBox3.Size = New System.Drawing.Size(43, 20)
        Me.DelayBox3.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.DelayBox3, "In milliseconds! - Delay before Click!")
        '
        'DelayBox4
        '
        Me.DelayBox4.Location = New System.Drawing.Point(166, 325)
        Me.DelayBox4.Name = "DelayBox4"
        Me.DelayBox4.Size = New System.Drawing.Size(43, 20)
        Me.DelayBox4.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.DelayBox4, "In milliseconds! - Delay before Click!")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(156, 260)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Delay (ms): "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(156, 308)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "Delay (ms): "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "Fire in:"
        '
        'TimerText
        '
        Me.TimerText.Location = New System.Drawing.Point(64, 4)
        Me.TimerText.Name = "TimerText"
        Me.TimerText.Size = New System.Drawing.Size(38, 20)
        Me.TimerText.TabIndex = 81
        '
        'Repeat_CheckBox
        '
        Me.Repeat_CheckBox.AutoSize = True
        Me.Repeat_CheckBox.Location = New System.Drawing.Point(66, 27)
        Me.Repeat_CheckBox.Name = "Repeat_CheckBox"
        Me.Repeat_CheckBox.Size = New System.Drawing.Size(61, 17)
        Me.Repeat_CheckBox.TabIndex = 82
        Me.Repeat_CheckBox.Text = "Repeat"
        Me.Repeat_CheckBox.UseVisualStyleBackColor = True
        '
        'RepeatTimes
        '
        Me.RepeatTimes.Location = New System.Drawing.Point(133, 26)
        Me.RepeatTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RepeatTimes.Name = "RepeatTimes"
        Me.RepeatTimes.Size = New System.Drawing.Size(42, 20)
        Me.RepeatTimes.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.RepeatTimes, "0 to Repeat forever." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "999 is the maximum.")
        Me.RepeatTimes.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'TimeComboBox1
        '
        Me.TimeComboBox1.FormattingEnabled = True
        Me.TimeComboBox1.Items.AddRange(New Object() {"Seconds", "Minutes", "Hours", "Days"})
        Me.TimeComboBox1.Location = New System.Drawing.Point(108, 3)
        Me.TimeComboBox1.Name = "TimeComboBox1"
        Me.TimeComboBox1.Size = New System.Drawing.Size(78, 21)
        Me.TimeComboBox1.TabIndex = 84
        Me.TimeComboBox1.Text = "Seconds"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 300
        Me.ToolTip1.ReshowDelay = 100
        '
        'CbDBL1
        '
        Me.CbDBL1.AutoSize = True
        Me.CbDBL1.Enabled = False
        Me.CbDBL1.Location = New System.Drawing.Point(117, 192)
        Me.CbDBL1.Name = "CbDBL1"
        Me.CbDBL1.Size = New System.Drawing.Size(15, 14)
        Me.CbDBL1.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.CbDBL1, "Select to perform a double click!")
        Me.CbDBL1.UseVisualStyleBackColor = True
        '
        'CbDBL2
        '
        Me.CbDBL2.AutoSize = True
        Me.CbDBL2.Enabled = False
        Me.CbDBL2.Location = New System.Drawing.Point(117, 235)
        Me.CbDBL2.Name = "CbDBL2"
        Me.CbDBL2.Size = New System.Drawing.Size(15, 14)
        Me.CbDBL2.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CbDBL2, "Select to perform a double click!")
        Me.CbDBL2.UseVisualStyleBackColor = True
        '
        'CbDBL3
        '
        Me.CbDBL3.AutoSize = True
        Me.CbDBL3.Enabled = False
        Me.CbDBL3.Location = New System.Drawing.Point(117, 281)
        Me.CbDBL3.Name = "CbDBL3"
        Me.CbDBL3.Size = New System.Drawing.Size(15, 14)
        Me.CbDBL3.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CbDBL3, "Select to perform a double click!")
        Me.CbDBL3.UseVisualStyleBackColor = True
        '
        'CbDBL4
        '
        Me.CbDBL4.AutoSize = True
        Me.CbDBL4.Enabled = False
        Me.CbDBL4.Location = New System.Drawing.Point(117, 331)
        Me.CbDBL4.Name = "CbDBL4"
        Me.CbDBL4.Size = New System.Drawing.Size(15, 14)
        Me.CbDBL4.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CbDBL4, "Select to perform a double click!")
        Me.CbDBL4.UseVisualStyleBackColor = True
        '
        'CBKb1
        '
        Me.CBKb1.AutoCheck = False
        Me.CBKb1.AutoSize = True
        Me.CBKb1.Enabled = False
        Me.CBKb1.Location = New System.Drawing.Point(141, 192)
        Me.CBKb1.Name = "CBKb1"
        Me.CBKb1.Size = New System.Drawing.Size(15, 14)
        Me.CBKb1.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.CBKb1, "Select to perform keyboard input." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right click to ed" & _
                        "it previously entered text.")
        Me.CBKb1.UseVisualStyleBackColor = True
        '
        'CBKb2
        '
        Me.CBKb2.AutoCheck = False
        Me.CBKb2.AutoSize = True
        Me.CBKb2.Enabled = False
        Me.CBKb2.Location = New System.Drawing.Point(141, 235)
        Me.CBKb2.Name = "CBKb2"
        Me.CBKb2.Size = New System.Drawing.Size(15, 14)
        Me.CBKb2.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CBKb2, "Select to perform keyboard input." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right click to ed" & _
                        "it previously entered text.")
        Me.CBKb2.UseVisualStyleBackColor = True
        '
        'CBKb3
        '
        Me.CBKb3.AutoCheck = False
        Me.CBKb3.AutoSize = True
        Me.CBKb3.Enabled = False
        Me.CBKb3.Location = New System.Drawing.Point(141, 281)
        Me.CBKb3.Name = "CBKb3"
        Me.CBKb3.Size = New System.Drawing.Size(15, 14)
        Me.CBKb3.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CBKb3, "Select to perform keyboard input." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right click to ed" & _
                        "it previously entered text.")
        Me.CBKb3.UseVisualStyleBackColor = True
        '
        'CBKb4
        '
        Me.CBKb4.AutoCheck = False
        Me.CBKb4.AutoSize = True
        Me.CBKb4.Enabled = False
        Me.CBKb4.Location = New System.Drawing.Point(141, 331)
        Me.CBKb4.Name = "CBKb4"
        Me.CBKb4.Size = New System.Drawing.Size(15, 14)
        Me.CBKb4.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.CBKb4, "Select to perform keyboard input." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right click to ed" & _
                        "it previously entered text.")
        Me.CBKb4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(113, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Dbl"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(114, 187)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(20, 161)
        Me.Panel1.TabIndex = 87
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(138, 187)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(20, 161)
        Me.Panel2.TabIndex = 87
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(137, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Kb"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(220, 24)
        Me.MenuStrip1.TabIndex = 88
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigToolStripMenuItem, Me.LoadConfigToolStripMenuItem, Me.SaveConfigToolStripMenuItem, Me.SaveASToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem1})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.ConfigurationToolStripMenuItem.Text = "File"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ConfigToolStripMenuItem.Text = "Options / Register"
        '
        'LoadConfigToolStripMenuItem
        '
        Me.LoadConfigToolStripMenuItem.Name = "LoadConfigToolStripMenuItem"
        Me.LoadConfigToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.LoadConfigToolStripMenuItem.Text = "Load Script"
        '
        'SaveConfigToolStripMenuItem
        '
        Me.SaveConfigToolStripMenuItem.Name = "SaveConfigToolStripMenuItem"
        Me.SaveConfigToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SaveConfigToolStripMenuItem.Text = "Save Script"
        '
        'SaveASToolStripMenuItem
        '
        Me.SaveASToolStripMenuItem.Name = "SaveASToolStripMenuItem"
        Me.SaveASToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SaveASToolStripMenuItem.Text = "Save Script As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TimeComboBox1)
        Me.Panel3.Controls.Add(Me.RepeatTimes)
        Me.Panel3.Controls.Add(Me.Repeat_CheckBox)
        Me.Panel3.Controls.Add(Me.TimerText)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(3, 116)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(214, 53)
        Me.Panel3.TabIndex = 89
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(220, 383)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DelayBox4)
        Me.Controls.Add(Me.DelayBox3)
        Me.Controls.Add(Me.DelayBox2)
        Me.Controls.Add(Me.CBKb4)
        Me.Controls.Add(Me.CbDBL4)
        Me.Controls.Add(Me.CBKb3)
        Me.Controls.Add(Me.CbDBL3)
        Me.Controls.Add(Me.CBKb2)
        Me.Controls.Add(Me.CbDBL2)
        Me.Controls.Add(Me.CBKb1)
        Me.Controls.Add(Me.CbDBL1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.arm_button)
        Me.Controls.Add(Me.CoordBoxBT4)
        Me.Controls.Add(Me.CoordBoxBT3)
        Me.Controls.Add(Me.CoordBoxBT2)
        Me.Controls.Add(Me.CoordBoxBT1)
        Me.Controls.Add(Me.BuyTargetButton4)
        Me.Controls.Add(Me.BuyTargetButton3)
        Me.Controls.Add(Me.BuyTargetButton2)
        Me.Controls.Add(Me.Buy4Status)
        Me.Controls.Add(Me.Buy3Status)
        Me.Controls.Add(Me.Click4Enabled)
        Me.Controls.Add(Me.Buy1Status)
        Me.Controls.Add(Me.Click3Enabled)
        Me.Controls.Add(Me.Buy2Status)
        Me.Controls.Add(Me.Click2Enabled)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Click1Enabled)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.State_Label)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BuyTargetButton1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Mouse Clicker"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.RepeatTimes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents arm_button As System.Windows.Forms.Button
    Friend WithEvents CoordBoxBT2 As System.Windows.Forms.TextBox
    Friend WithEvents CoordBoxBT1 As System.Windows.Forms.TextBox
    Friend WithEvents BuyTargetButton2 As System.Windows.Forms.Button
    Friend WithEvents Buy1Status As System.Windows.Forms.Label
    Friend WithEvents Buy2Status As System.Windows.Forms.Label
    Friend WithEvents Click2Enabled As System.Windows.Forms.CheckBox
    Friend WithEvents Click1Enabled As System.Windows.Forms.CheckBox
    Friend WithEvents State_Label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BuyTargetButton1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Click3Enabled As System.Windows.Forms.CheckBox
    Friend WithEvents Buy3Status As System.Windows.Forms.Label
    Friend WithEvents BuyTargetButton3 As System.Windows.Forms.Button
    Friend WithEvents CoordBoxBT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Click4Enabled As System.Windows.Forms.CheckBox
    Friend WithEvents Buy4Status As System.Windows.Forms.Label
    Friend WithEvents BuyTargetButton4 As System.Windows.Forms.Button
    Friend WithEvents CoordBoxBT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DelayBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DelayBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DelayBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TimerText As System.Windows.Forms.TextBox
    Friend WithEvents Repeat_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RepeatTimes As System.Windows.Forms.NumericUpDown
    Friend WithEvents TimeComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStatus2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CbDBL1 As System.Windows.Forms.CheckBox
    Friend WithEvents CbDBL2 As System.Windows.Forms.CheckBox
    Friend WithEvents CbDBL3 As System.Windows.Forms.CheckBox
    Friend WithEvents CbDBL4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CBKb1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBKb2 As System.Windows.Forms.CheckBox
    Friend WithEvents CBKb3 As System.Windows.Forms.CheckBox
    Friend WithEvents CBKb4 As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LoadConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel3 As System.Windows.Forms.Panel


End Class
