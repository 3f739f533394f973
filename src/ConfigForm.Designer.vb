<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigForm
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
        Me.components = New System.ComponentModel.Container
        Me.CancelButt = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxStartWindows = New System.Windows.Forms.CheckBox
        Me.AutoLoad = New System.Windows.Forms.CheckBox
        Me.TextBoxKey = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox_Loadfilename = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox_AutoArm = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'CancelButt
        '
        Me.CancelButt.Location = New System.Drawing.Point(130, 163)
        Me.CancelButt.Name = "CancelButt"
        Me.CancelButt.Size = New System.Drawing.Size(70, 26)
        Me.CancelButt.TabIndex = 2
        Me.CancelButt.Text = "Cancel"
        Me.CancelButt.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(39, 163)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(70, 26)
        Me.SaveButton.TabIndex = 3
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CheckBoxStartWindows
        '
        Me.CheckBoxStartWindows.AutoSize = True
        Me.CheckBoxStartWindows.Location = New System.Drawing.Point(11, 101)
        Me.CheckBoxStartWindows.Name = "CheckBoxStartWindows"
        Me.CheckBoxStartWindows.Size = New System.Drawing.Size(154, 17)
        Me.CheckBoxStartWindows.TabIndex = 5
        Me.CheckBoxStartWindows.Text = "Start when Windows Starts"
        Me.ToolTip1.SetToolTip(Me.CheckBoxStartWindows, "Enable MouseClicker to automatically start")
        Me.CheckBoxStartWindows.UseVisualStyleBackColor = True
        '
        'AutoLoad
        '
        Me.AutoLoad.AutoSize = True
        Me.AutoLoad.Location = New System.Drawing.Point(11, 36)
        Me.AutoLoad.Name = "AutoLoad"
        Me.AutoLoad.Size = New System.Drawing.Size(115, 17)
        Me.AutoLoad.TabIndex = 6
        Me.AutoLoad.Text = "Auto load script file"
        Me.AutoLoad.UseVisualStyleBackColor = True
        '
        'TextBoxKey
        '
        Me.TextBoxKey.Location = New System.Drawing.Point(11, 137)
        Me.TextBoxKey.Name = "TextBoxKey"
        Me.TextBoxKey.Size = New System.Drawing.Size(228, 20)
        Me.TextBoxKey.TabIndex = 12
        Me.TextBoxKey.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Registration Key:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 17)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(245, 13)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.toolvendor.example/Mouse-Clicker.html"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Please visit link below for usage instructions "
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox_Loadfilename
        '
        Me.TextBox_Loadfilename.Location = New System.Drawing.Point(11, 55)
        Me.TextBox_Loadfilename.Name = "TextBox_Loadfilename"
        Me.TextBox_Loadfilename.Size = New System.Drawing.Size(195, 20)
        Me.TextBox_Loadfilename.TabIndex = 17
        Me.TextBox_Loadfilename.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(222, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 19)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoArm
        '
        Me.CheckBox_AutoArm.AutoSize = True
        Me.CheckBox_AutoArm.Location = New System.Drawing.Point(11, 79)
        Me.CheckBox_AutoArm.Name = "CheckBox_AutoArm"
        Me.CheckBox_AutoArm.Size = New System.Drawing.Size(149, 17)
        Me.CheckBox_AutoArm.TabIndex = 19
        Me.CheckBox_AutoArm.Text = "Automaticaly Arm on Load"
        Me.CheckBox_AutoArm.UseVisualStyleBackColor = True
        '
        'ConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 199)
        Me.Controls.Add(Me.CheckBox_AutoArm)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox_Loadfilename)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxKey)
        Me.Controls.Add(Me.AutoLoad)
        Me.Controls.Add(Me.CheckBoxStartWindows)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CancelButt)
        Me.Name = "ConfigForm"
        Me.Text = "MouseClicker Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CancelButt As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxStartWindows As System.Windows.Forms.CheckBox
    Friend WithEvents AutoLoad As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox_Loadfilename As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoArm As System.Windows.Forms.CheckBox
End Class
