' The Win32 structure that GetGUIThreadInfo fills.
Public Structure GUITHREADINFO
    ''' <summary>
    ''' Must hold the structure's byte size before the call; GetCaretPosition sets it from
    ''' Marshal.SizeOf.
    ''' </summary>
    Public cbSize As UInteger
    Public flags As UInteger
    Public hwndActive As IntPtr
    Public hwndFocus As IntPtr
    Public hwndCapture As IntPtr
    Public hwndMenuOwner As IntPtr
    Public hwndMoveSize As IntPtr
    Public hwndCaret As IntPtr
    ''' <summary>
    ''' Caret bounds in the caret window's client coordinates.
    ''' </summary>
    Public rcCaret As RECT
End Structure

Public Structure RECT
    Public Left As Integer
    Public Top As Integer
    Public Right As Integer
    Public Bottom As Integer
End Structure
