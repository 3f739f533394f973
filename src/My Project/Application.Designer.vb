Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Form1 is the program's main window; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Mouse_Clicker.Form1
        End Sub

    End Class

End Namespace
