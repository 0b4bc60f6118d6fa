Imports System.Runtime.InteropServices
Imports System.Text

Partial Public Class Pencil
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region


#Region "Flush Memory"
    Public Sub FlushMemory()
        Try

            GC.Collect()
            GC.WaitForPendingFinalizers()

            ' With -1, -1, SetProcessWorkingSetSize trims as many pages as it can. Every process
            ' named Pencil is trimmed, not just this one. All errors are ignored.
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(Process.GetCurrentProcess().Handle, -1, -1)

                For Each item In Process.GetProcessesByName("Pencil")
                    SetProcessWorkingSetSize(item.Handle, -1, -1)
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Auto Adjust Miniview"
    Private Sub ClampToScreen()

        Dim workingSpace As Rectangle = SystemInformation.WorkingArea

        ' When the form would spill past the right edge of the work area, it flips to the left of
        ' the caret instead. Example: width 1920, form 300, X 1700 gives 2000 > 1920, so X becomes
        ' 1700 - 300 - 10 = 1390.
        If _caretLocation.X + Me.Width > workingSpace.Width Then
            _caretLocation.X = _caretLocation.X - Me.Width - 10
        End If

        ' The same flip applies vertically, placing the form above the caret with a 5-pixel gap.
        If _caretLocation.Y + Me.Height > workingSpace.Height Then
            _caretLocation.Y = _caretLocation.Y - Me.Height - 5
        End If

        Me.Left = _caretLocation.X
        Me.Top = _caretLocation.Y
    End Sub

    Public Sub setDefaultLocation()
        ' The form moves home, the primary screen's bottom-right corner, when it is not there.
        ' Example: 1920x1080 screen, form 300x100, gives home (1610, 920).
        If (Me.Location.X <> (Screen.PrimaryScreen.Bounds.Width - (Me.Width + 10)) = True) Or (Me.Location.Y <> Screen.PrimaryScreen.Bounds.Height - (Me.Height + 60)) = True Then _
        Me.Location = New Point(Screen.PrimaryScreen.Bounds.Width - (Me.Width + 10), Screen.PrimaryScreen.Bounds.Height - (Me.Height + 60))
    End Sub

    Private Sub UpdateCaretLocation()
        Try
            ' Reset first, so a failed lookup below never reuses the previous caret position.
            _caretLocation = New Point()
            GetCaretPosition()
            ' With no caret window the location stays (0,0), which means not found.
            If _caretInfo.hwndCaret = IntPtr.Zero Then Exit Sub

            ' These offsets are still in the caret window's client coordinates. ClientToScreen
            ' converts them next, so the order cannot be swapped.
            _caretLocation.X = _caretInfo.rcCaret.Left + 10
            _caretLocation.Y = _caretInfo.rcCaret.Bottom + 25

            ClientToScreen(_caretInfo.hwndCaret, _caretLocation)

        Catch
        End Try
    End Sub

    Public Sub GetCaretPosition()
        _caretInfo = New GUITHREADINFO()
        ' GetGUIThreadInfo requires cbSize to be set before the call. Passing thread 0 asks about
        ' the foreground thread.
        _caretInfo.cbSize = CUInt(Marshal.SizeOf(_caretInfo))
        GetGUIThreadInfo(0, _caretInfo)
    End Sub


    Private Function GetForegroundProcessName() As String
        Dim windowHandle As Integer = 0
        Dim windowTitle As New StringBuilder(256)
        windowHandle = CInt(GetForegroundWindow())
        Dim processId As UInteger

        ' A foreground window with no title yields an empty name, which autoAdjust treats like
        ' this app's own process.
        If GetWindowText(windowHandle, windowTitle, 256) > 0 Then
            GetWindowThreadProcessId(windowHandle, processId)
            Return Process.GetProcessById(CInt(processId)).ProcessName
        Else
            Return String.Empty
        End If

    End Function

    ' The foreground window's title, or empty text where the system cannot say.
    Private Function getForegroundWindowTitle() As String
        Dim windowTitle As New StringBuilder(256)
        Try
            GetWindowText(CInt(GetForegroundWindow()), windowTitle, 256)
        Catch ex As Exception
        End Try
        Return windowTitle.ToString()
    End Function

    Public Sub autoAdjust()
        Dim pName As String
        ' Skip when the mini window itself has focus, so it never follows its own caret.
        If GetForegroundWindow() = Me.Handle Then

            Exit Sub


        Else
            pName = GetForegroundProcessName()
        End If

        ' Any process whose name contains "pencil", or an untitled window, sends the form home
        ' instead of following the caret.
        If pName.ToLower.Contains("pencil") Or pName = String.Empty Then
            setDefaultLocation()
        Else
            UpdateCaretLocation()
            ClampToScreen()
        End If

    End Sub

#End Region

#Region "Applying Form Settings at Startup"

    Private Sub Pencil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Line i of each word list is the same word.
        engList = App.Resources2.EnglishWords.Split(ControlChars.Lf)
        list = App.Resources2.WordList.Split(ControlChars.Lf)
        officeWordList = App.Resources2.OfficeWordList.Split(ControlChars.Lf)
        KeyboardHook.SetHook()
        setProperties()
    End Sub

    Private Sub Pencil_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        My.Forms.OfficeWord.Show()
    End Sub

    ' TopMost follows the Always on Top item.
    Public Sub onTop()
        Me.TopMost = AlwaysOnTopToolStripMenuItem.Checked
    End Sub

    ' Dragging is allowed unless the position is locked.
    Public Sub dragWindow()
        _dragEnabled = Not lockPositionToolStripMenuItem.Checked
    End Sub

    Public Sub setProperties()
        If My.Settings.madeSettings Then
            setDefaultLocation()

            If My.Settings.systemTray = True Then
                Me.Show()


                ' This fade blocks the UI thread for 100 ms per step. A full fade of 0..100 takes
                ' about 10 seconds.
                For i = 0 To My.Settings.opacity
                    Opacity = i / 100
                    Refresh()
                    System.Threading.Thread.Sleep(100)
                Next

            End If

            ' The menu item names do not match the stored value: 100 checks _10, 90 checks _50,
            ' and so on. Any other value leaves the check marks unchanged.
            Select Case My.Settings.opacity
                Case 100
                    _10ToolStripMenuItem.Checked = True
                    _30ToolStripMenuItem.Checked = False
                    _50ToolStripMenuItem.Checked = False
                    _70ToolStripMenuItem.Checked = False
                    _90ToolStripMenuItem.Checked = False


                Case 90
                    _50ToolStripMenuItem.Checked = True
                    _70ToolStripMenuItem.Checked = False
                    _10ToolStripMenuItem.Checked = False
                    _30ToolStripMenuItem.Checked = False
                    _90ToolStripMenuItem.Checked = False

                Case 70
                    _30ToolStripMenuItem.Checked = True
                    _10ToolStripMenuItem.Checked = False
                    _50ToolStripMenuItem.Checked = False
                    _70ToolStripMenuItem.Checked = False
                    _90ToolStripMenuItem.Checked = False
                Case 50
                    _70ToolStripMenuItem.Checked = True
                    _30ToolStripMenuItem.Checked = False
                    _10ToolStripMenuItem.Checked = False
                    _50ToolStripMenuItem.Checked = False
                    _90ToolStripMenuItem.Checked = False
                Case 30
                    _90ToolStripMenuItem.Checked = True
                    _10ToolStripMenuItem.Checked = False
                    _30ToolStripMenuItem.Checked = False
                    _50ToolStripMenuItem.Checked = False
                    _70ToolStripMenuItem.Checked = False

            End Select

            ' The check mark is set before onTop and dragWindow run. They run in both branches.
            If My.Settings.ontop = True Then
                alwaysOntopToolStripMenuItem.Checked = True
                onTop()
            Else
                alwaysOntopToolStripMenuItem.Checked = False
                onTop()
            End If

            If My.Settings.lockPosition = True Then
                lockPositionToolStripMenuItem.Checked = True
                dragWindow()
            Else
                lockPositionToolStripMenuItem.Checked = False
                dragWindow()
            End If


        Else

            setDefaultLocation()

            If My.Settings.systemTray = True Then
                Me.Show()

                For i = 0 To 100
                    Me.Opacity = i / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next

            End If


            _90ToolStripMenuItem.Checked = True
            _10ToolStripMenuItem.Checked = False
            _30ToolStripMenuItem.Checked = False
            _50ToolStripMenuItem.Checked = False
            _70ToolStripMenuItem.Checked = False
            lockPositionToolStripMenuItem.Checked = True
            dragWindow()

            alwaysOntopToolStripMenuItem.Checked = True
            onTop()

        End If


        If My.Settings.wordSuggest = True Then
            wordSuggest = True
        Else
            wordSuggest = False
        End If

        If My.Settings.autoPosition = True Then
            autoPosition = True
        Else
            autoPosition = False
        End If

        ' Only 1..1000 ms is accepted. Anything else, including 0, falls back to 450 ms, because a
        ' Windows Forms timer rejects intervals below 1.
        If My.Settings.speed > 0 And My.Settings.speed < 1001 Then
            faultsTimer.Interval = My.Settings.speed
        Else
            faultsTimer.Interval = 450
        End If

        If My.Settings.encodeInLetters = True Then
            encodeLetters = True
        Else
            encodeLetters = False
        End If

        numberOfWords = My.Settings.numberOfWords


        _toolTip.SetToolTip(miniClose, "Minimize")

    End Sub

#End Region


#Region "Window"
    Private Sub StartDrag(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown, mini.MouseDown, secondPanel.MouseDown
        If _dragEnabled Then
            _isDragging = True
            _dragOffsetX = Cursor.Position.X - Me.Left
            _dragOffsetY = Cursor.Position.Y - Me.Top
        End If
    End Sub

    Private Sub DragBar(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove, mini.MouseMove, secondPanel.MouseMove
        If _isDragging Then
            Me.Top = Cursor.Position.Y - _dragOffsetY
            Me.Left = Cursor.Position.X - _dragOffsetX
        End If
    End Sub

    Private Sub EndDrag(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp, mini.MouseUp, secondPanel.MouseUp
        _isDragging = False
    End Sub

    Private Sub OnAlwaysOnTopClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        onTop()
    End Sub

    Private Sub OnLockPositionClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lockPositionToolStripMenuItem.Click
        dragWindow()
    End Sub

    Private Sub OnPowerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles miniviewU.Click
        translatorStatus()
    End Sub

    Private Sub OnOptionsClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles optionsMenu.Click
        ShowSettingsBeside()
    End Sub

    Private Sub OnAboutClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles aboutItem.Click, AboutToolStripMenuItem.Click
        My.Forms.About2.Show()
    End Sub

    Private Sub OnHelpClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpItem.Click, helpMenuView.Click
        My.Forms.LearnPencil.Show()
    End Sub

    Private Sub OnKeysSetupClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles keysSetupMenu.Click
        My.Forms.KeyMap.Show()
    End Sub

    Private Sub OnReportHelpClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpMenu.Click
        My.Forms.KeymapTips.Show()
    End Sub

    ' Close All ends the program through HandleFormClosing.
    Private Sub OnCloseAllClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeOption.Click, closingText.Click
        MyBase.Close()
    End Sub
#End Region

#Region "Miniview ON/OFF"
    Public Sub translatorStatus()
        textView.Text = ""
        language_Detected.Text = ""
        language_DetectedByTranslate.Text = ""
        My.Forms.VirtualKeyboard.InputBox.Clear()


        turnOnOffIndicator.Visible = False

        ' turnonoff 1 means clipboard watching is running. Each call flips it.
        If turnonoff = 1 Then
            turnonoff = 0
            miniviewU.Image = App.Resources2.miniviewOn
            _toolTip.SetToolTip(miniviewU, "On")

            Me.setDefaultLocation()
            faultsTimer.Stop()

            If My.Forms.VirtualKeyboard.Visible Then _
        My.Forms.VirtualKeyboard.Close()

            miniviewAutoSuggestButton.Enabled = True

            If My.Settings.ibeam = True Then
                Try


                    ' Turning off loads the .cur cursor, while turning on loads the animated .ani
                    ' one, both in place of the system I-beam. A file that does not load
                    ' gives no cursor, and the message below says so.
                    Dim cursorPath As String = Application.StartupPath & "\pencil.cur"
                    Dim cursorHandle As Integer = LoadCursorFromFile(cursorPath)
                    If cursorHandle = 0 Then Throw New IO.FileNotFoundException(cursorPath)
                    SetSystemCursor(cursorHandle, IDC_IBEAM)

                Catch ex As Exception
                    MessageBox.Show("Can't find the mouse cursor file in your Pencil directory.")
                End Try
            End If
        Else
            turnonoff = 1
            miniviewU.Image = App.Resources2.miniviewOff
            _toolTip.SetToolTip(miniviewU, "Off")

            faultsTimer.Start() 'Auto Checking Clip Timer checks the clipboard
            If translate_Text.Text = "Translating...." = True Then miniviewAutoSuggestButton.Enabled = True

            If My.Settings.autoPosition Then autoPosition = True


            If My.Settings.ibeam = True Then
                Try


                    Dim cursorPath As String = Application.StartupPath & "\pencil.ani"
                    Dim cursorHandle As Integer = LoadCursorFromFile(cursorPath)
                    If cursorHandle = 0 Then Throw New IO.FileNotFoundException(cursorPath)
                    SetSystemCursor(cursorHandle, IDC_IBEAM)
                Catch ex As Exception
                    MessageBox.Show("Can't find the mouse cursor file in your Pencil directory.")

                End Try
            End If

        End If
    End Sub

#End Region



    Private Sub HandleFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notice.Visible = False
        Try

            ' The saved clipboard is restored only if the clipboard still holds this form's
            ' composed text, so a later copy by the user is kept, and only if one was saved.
            If My.Computer.Clipboard.GetText = _composedText And My.Settings.clipbd <> "" Then
                My.Computer.Clipboard.SetText(My.Settings.clipbd)
            End If


            ' Timers stop before the hook is disposed, so no tick runs against a released hook.
            faultsTimer.Stop()
            miniviewHistoryTimer.Stop()

            KeyboardHook.DisposeHook()

            ' The system cursor is reset to the .cur file whether or not watching was on.
            Dim path As String = Application.StartupPath & "\pencil.cur"
            SetSystemCursor(LoadCursorFromFile(path), 32631)

        Catch ex As Exception

        End Try



    End Sub


End Class
