' Declares the designer half of a Windows Forms form: the controls, menus, tray icon and timers it
' wires up, plus the state fields, fonts and Win32 declarations the rest of the partial class
' uses. Settings fields are filled during construction from App.EmbeddedData at fixed offsets, and
' font family names come from App.StringTable. The Win32 functions locate the foreground window,
' its GUI thread and caret, and convert client coordinates to screen coordinates. Dispose releases
' the designer component container before the base form is disposed.
Imports System.Text
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Pencil
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are Friend WithEvents so handlers elsewhere in the partial class can attach with
    ''' Handles clauses; each field holds Nothing until the form's setup code assigns it, and
    ''' reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents miniviewU As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents pencilContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents closeOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents intelView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents label22 As System.Windows.Forms.Label
    Friend WithEvents optionsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Shadows is required because Visual Basic names are case-insensitive, so this field hides the
    ''' inherited Form.Close method; inside this class the name Close refers to the button, and
    ''' closing the form needs MyBase.Close().
    ''' </summary>
    Friend Shadows WithEvents close As System.Windows.Forms.Button
    Friend WithEvents wwwlink As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents homeLink As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents notice As System.Windows.Forms.NotifyIcon
    Friend WithEvents notifyMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents helpMenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents closingText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hideView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miniview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents keylogger As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents wordPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents word11 As System.Windows.Forms.Label
    Friend WithEvents word22 As System.Windows.Forms.Label
    Friend WithEvents word33 As System.Windows.Forms.Label
    Friend WithEvents word44 As System.Windows.Forms.Label
    Friend WithEvents word55 As System.Windows.Forms.Label
    Friend WithEvents word66 As System.Windows.Forms.Label
    Friend WithEvents mini As System.Windows.Forms.Panel
    Friend WithEvents secondPanel As System.Windows.Forms.Panel
    Friend WithEvents flowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents trayTimer As System.Windows.Forms.Timer
    Friend WithEvents miniTimer As System.Windows.Forms.Timer
    Friend WithEvents miniClose As System.Windows.Forms.Button
    Friend WithEvents tray As System.Windows.Forms.Panel
    Friend WithEvents mainPanel As System.Windows.Forms.Panel
    Friend WithEvents cancelTray As System.Windows.Forms.Button
    Friend WithEvents viewTray As System.Windows.Forms.Button
    Friend WithEvents trayClose As System.Windows.Forms.Button
    Friend WithEvents letterText As System.Windows.Forms.TextBox
    Friend WithEvents trayview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exitmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents autoStrt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents keysSetupMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents shareMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents showCorrectItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents extraMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlwaysOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents reportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents openSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exportXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clearT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents faultsTimer As System.Windows.Forms.Timer
    Friend WithEvents supportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtMain As System.Windows.Forms.TextBox
    Friend WithEvents modeIndicator As System.Windows.Forms.Label
    Friend WithEvents displaySecondary As System.Windows.Forms.TextBox
    Friend WithEvents displaySuggest As System.Windows.Forms.Label
    Friend WithEvents displayMain As System.Windows.Forms.Label
    Friend WithEvents hides As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard As System.Windows.Forms.Button
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents shc As System.Windows.Forms.Panel
    Friend WithEvents labelPanel As System.Windows.Forms.Panel
    Friend WithEvents labelQWERTY2 As System.Windows.Forms.Label
    Friend WithEvents labelPTK2 As System.Windows.Forms.Label
    Friend WithEvents labelADDHCHEH2 As System.Windows.Forms.Label
    Friend WithEvents labelQWERTY3 As System.Windows.Forms.Label
    Friend WithEvents labelKBDD2 As System.Windows.Forms.Label
    Friend WithEvents labelquestion2 As System.Windows.Forms.Label
    Friend WithEvents textView As System.Windows.Forms.TextBox
    Friend WithEvents translate_Text As System.Windows.Forms.Label
    Friend WithEvents language_Detected As System.Windows.Forms.Label
    Friend WithEvents language_DetectedByTranslate As System.Windows.Forms.Label
    Friend WithEvents turnOnOffIndicator As System.Windows.Forms.Label
    Friend WithEvents miniviewAutoSuggestButton As System.Windows.Forms.Button
    Friend WithEvents miniviewHistoryTimer As System.Windows.Forms.Timer
    Friend WithEvents _10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _30ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _70ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _90ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lockPositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Setting fields are initialized before the constructor body runs. Each Int32 becomes a
    ''' Boolean by comparing with zero, so any nonzero stored value gives True. The offsets are laid
    ''' out back to back: a ReadInt32 or ReadSingle is followed 4 bytes later by the next read, and
    ''' a ReadDouble 8 bytes later (7340 then 7348, 7396 then 7404), so inserting a value means
    ''' shifting every later offset.
    ''' </summary>
    Public encodeLetters As Boolean = App.EmbeddedData.ReadInt32(7336) <> 0
    Dim _pendingText As String
    Public lastOpacity As Double = App.EmbeddedData.ReadDouble(7340)
    Public wordSuggest As Boolean = App.EmbeddedData.ReadInt32(7348) <> 0
    Public t2State As Boolean = App.EmbeddedData.ReadInt32(7352) <> 0
    Public enterKey As Boolean = App.EmbeddedData.ReadInt32(7356) <> 0
    Dim _targetWindow As IntPtr
    Dim _entryPrefix As String
    Public autoPosition As Boolean = App.EmbeddedData.ReadInt32(7360) <> 0
    Dim _suggestionIndex As Integer = App.EmbeddedData.ReadInt32(7364)
    ''' <summary>
    ''' These word arrays stay Nothing until assigned, so code reading them must check for Nothing
    ''' first.
    ''' </summary>
    Public officeWordList() As String
    Public list() As String
    Public engList() As String
    Dim _lastIndex As Integer = App.EmbeddedData.ReadInt32(7368)
    Dim _dragEnabled As Boolean = App.EmbeddedData.ReadInt32(7372) <> 0
    Dim _isTyping As Boolean
    Dim _selectionStart As Integer = App.EmbeddedData.ReadInt32(7376)
    Dim _selectionLength As Integer = App.EmbeddedData.ReadInt32(7380)
    Public send As Boolean = App.EmbeddedData.ReadInt32(7384) <> 0
    Public lastLetter As String = ""
    Dim _dragOffsetX As Integer
    Dim _dragOffsetY As Integer
    Dim _isDragging As Boolean
    Dim _isLetterMode As Boolean = App.EmbeddedData.ReadInt32(7388) <> 0
    Public turnonoff As Integer = App.EmbeddedData.ReadInt32(7392)
    Dim _idleOpacity As Double = App.EmbeddedData.ReadDouble(7396)
    Dim _fontSizeStep As Integer = App.EmbeddedData.ReadInt32(7404)
    Dim _fontSizeMax As Integer = App.EmbeddedData.ReadInt32(7408)
    ''' <summary>
    ''' Each form instance creates its own tooltip, converter and Office helper at construction.
    ''' </summary>
    Dim _toolTip As New ToolTip()
    Dim _composedText As String

    Dim _converter As New ConvertSinglish

    Dim _office As New Office

    Public outputEncoding As Integer = App.EmbeddedData.ReadInt32(7412)

    ''' <summary>
    ''' The suggestion strings start as Nothing and the indexes start at 0 until code elsewhere in
    ''' the class sets them.
    ''' </summary>
    Dim _firstSuggestion As String
    Dim _secondSuggestion As String
    Dim _thirdSuggestion As String
    Dim _suggestionIndex2 As Integer
    Dim _wordStart As Integer
    Dim _wordEnd As Integer

    ''' <summary>
    ''' WithEvents lets handlers use a Handles clause on KeyboardHook; the instance exists from
    ''' construction.
    ''' </summary>
    Friend WithEvents KeyboardHook As New Keyboard

    Public numberOfWords As Integer

    ''' <summary>
    ''' Each font takes family, em size, style, unit and GDI charset in that order. CType turns the
    ''' stored integers into FontStyle and GraphicsUnit values, and CByte throws OverflowException
    ''' if the charset value is outside 0 to 255. The default and tertiary fonts share one family
    ''' string but read their own size, style, unit and charset.
    ''' </summary>
    Dim _defaultFont As New System.Drawing.Font(App.StringTable.ReadString(182), App.EmbeddedData.ReadSingle(7416), CType(App.EmbeddedData.ReadInt32(7420), FontStyle), CType(App.EmbeddedData.ReadInt32(7424), GraphicsUnit), CByte(App.EmbeddedData.ReadInt32(7428)))
    Dim _secondaryFont As New System.Drawing.Font(App.StringTable.ReadString(35297), App.EmbeddedData.ReadSingle(7432), CType(App.EmbeddedData.ReadInt32(7436), FontStyle), CType(App.EmbeddedData.ReadInt32(7440), GraphicsUnit), CByte(App.EmbeddedData.ReadInt32(7444)))

    Dim _tertiaryFont As New System.Drawing.Font(App.StringTable.ReadString(182), App.EmbeddedData.ReadSingle(7448), CType(App.EmbeddedData.ReadInt32(7452), FontStyle), CType(App.EmbeddedData.ReadInt32(7456), GraphicsUnit), CByte(App.EmbeddedData.ReadInt32(7460)))

    ''' <summary>
    ''' Both start as Nothing, so the first comparison with any non-null text finds a difference.
    ''' </summary>
    Dim _lastSinhalaText As String = Nothing
    Dim _lastEnglishText As String = Nothing

    ''' <summary>
    ''' Win32 window class style that gives a window a drop shadow when it is added to
    ''' CreateParams.ClassStyle.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' Standard Win32 identifier of the I-beam cursor; SetSystemCursor uses such an identifier to
    ''' choose which system cursor to replace.
    ''' </summary>
    Public Const IDC_IBEAM As Integer = 32513

    ''' <summary>
    ''' GUITHREADINFO and Point are value types, so these start zeroed; GetGUIThreadInfo and
    ''' ClientToScreen take them ByRef and write into them in place.
    ''' </summary>
    Dim _caretInfo As GUITHREADINFO
    Dim _caretLocation As Point

    Private Declare Function GetWindowTextA Lib "User32.dll" (ByVal hWnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer

    ''' <summary>
    ''' Under Win32, passing -1 for both sizes asks the system to trim the process working set; a
    ''' zero return means failure.
    ''' </summary>
    Public Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' Auto lets the runtime choose the ANSI or Unicode entry point; a zero handle means no window
    ''' matched.
    ''' </summary>
    Public Declare Auto Function FindWindow Lib "USER32.DLL" Alias "FindWindow" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Public Declare Auto Function SetForegroundWindow Lib "USER32.DLL" Alias "SetForegroundWindow" (ByVal hWnd As IntPtr) As Boolean

    Public Declare Function SetSystemCursor Lib "user32.dll" (ByVal hcur As Integer, ByVal id As Integer) As Integer

    ''' <summary>
    ''' Returns a cursor handle, or 0 if the file could not be loaded; SetSystemCursor takes
    ''' ownership of the handle it is given.
    ''' </summary>
    Declare Function LoadCursorFromFile Lib "user32.dll" Alias "LoadCursorFromFileA" (ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' The caller must create the StringBuilder with capacity of at least nMaxCount; the return
    ''' value is the number of characters copied, 0 when the window has no title or the call fails.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowText")> _
    Private Shared Function GetWindowText(ByVal hWnd As Integer, ByVal lpString As StringBuilder, ByVal nMaxCount As Integer) As Integer
    End Function

    ''' <summary>
    ''' Returns the thread that created the window and writes the owning process id into
    ''' lpdwProcessId; 0 means failure, and SetLastError lets Marshal.GetLastWin32Error report the
    ''' cause.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowThreadProcessId", SetLastError:=True)> _
    Private Shared Function GetWindowThreadProcessId(ByVal hWnd As Integer, ByRef lpdwProcessId As UInteger) As UInteger
    End Function

    ''' <summary>
    ''' Needs a thread id such as the one GetWindowThreadProcessId returns, or 0 for the foreground
    ''' thread. Win32 requires threadInfo's cbSize to be set to the structure size before the call,
    ''' otherwise it returns False. The caret rectangle it fills is in client coordinates of the
    ''' caret window.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetGUIThreadInfo")> _
    Public Shared Function GetGUIThreadInfo(ByVal tId As UInteger, ByRef threadInfo As GUITHREADINFO) As Boolean
    End Function

    ''' <summary>
    ''' Can return a zero handle when no window is in the foreground, for example while activation
    ''' is changing.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetForegroundWindow")> _
    Public Shared Function GetForegroundWindow() As IntPtr
    End Function

    ''' <summary>
    ''' Converts the point in place from hWnd's client coordinates to screen coordinates, which is
    ''' how a caret position from GetGUIThreadInfo becomes a place on screen.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ClientToScreen")> _
    Public Shared Function ClientToScreen(ByVal hWnd As IntPtr, ByRef position As Point) As Boolean
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing a component throws.
        Try
            ' Components are released only when disposing is True, not from the finalizer, where
            ' managed objects may already be collected; _components is Nothing when the designer
            ' added no components.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
