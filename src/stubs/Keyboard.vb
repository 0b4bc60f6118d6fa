' Stands in for the system-wide keyboard hook, which needs user32: it reports the characters
' typed in this program's own windows, with the window they were typed in.
Public Class Keyboard
    Implements IMessageFilter

    Private Const WM_CHAR As Integer = &H102

    Public Event KeyTyped(ByVal window As IntPtr, ByVal key As Char)

    Public Sub SetHook()
        Application.AddMessageFilter(Me)
    End Sub

    Public Sub DisposeHook()
        Application.RemoveMessageFilter(Me)
    End Sub

    ' The message still goes on to its window.
    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If m.Msg = WM_CHAR Then RaiseEvent KeyTyped(m.HWnd, ChrW(m.WParam.ToInt32()))
        Return False
    End Function
End Class
