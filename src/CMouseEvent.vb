Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Moves the cursor and clicks the left mouse button through the Windows input API (user32.dll).
''' </summary>
Public Class CMouseEvent

    Private Const MOUSEEVENTF_LEFTDOWN As Integer = &H2
    Private Const MOUSEEVENTF_LEFTUP As Integer = &H4

    <DllImport("user32.dll")> _
    Private Shared Function SetCursorPos(ByVal X As Integer, ByVal Y As Integer) As Boolean
    End Function

    <DllImport("user32.dll")> _
    Private Shared Sub mouse_event(ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal dwData As Integer, ByVal dwExtraInfo As IntPtr)
    End Sub

    ''' <summary>
    ''' Absolute puts the cursor on the screen point (x, y); otherwise (x, y) is added to where the
    ''' cursor is.
    ''' </summary>
    Public Sub MoveTo(ByVal x As Integer, ByVal y As Integer, ByVal Absolute As Boolean)
        If Not Absolute Then
            x += Cursor.Position.X
            y += Cursor.Position.Y
        End If
        SetCursorPos(x, y)
    End Sub

    ''' <summary>
    ''' Presses and releases the left button where the cursor is. DoEvents lets a click on this
    ''' program's own window land before any keys that follow it, as Windows' input queue does.
    ''' </summary>
    Public Sub Click()
        mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, IntPtr.Zero)
        mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, IntPtr.Zero)
        Application.DoEvents()
    End Sub

End Class
