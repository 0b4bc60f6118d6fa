' Reaches the bar as the program builds it, and the members it keeps to itself.
Module Bar
    Private Const Members As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic

    ' The bar on screen, as the program shows it, without its splash.
    Function Shown() As Pencil
        Dim bar = My.Forms.Pencil
        If Not bar.Visible Then
            bar.Show()
            Application.DoEvents()
            My.Forms.OfficeWord.Close()
        End If
        Return bar
    End Function

    ' Calls a method the type keeps to itself, such as a control's OnClick or a timer's OnTick.
    Sub Raise(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(name, Members).Invoke(target, args)
    End Sub

    Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, Members).GetValue(target)
    End Function

    Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, Members).SetValue(target, value)
    End Sub

    ' Keys typed in the bar's box, as the hook reports them.
    Sub Type(ByVal bar As Pencil, ByVal keys As String)
        For Each key In keys
            bar.KeyboardHook.PreFilterMessage(Message.Create(bar.txtMain.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero))
        Next
    End Sub

    ' A click as a person makes it, which also makes the control's window the active one.
    Sub Click(ByVal control As Control)
        Dim spot = control.PointToScreen(New Point(5, 5))
        Process.Start("xdotool", $"mousemove {spot.X} {spot.Y} click 1").WaitForExit()
    End Sub

    ' Keys typed into the bar's box as a person types them: a click gives it the keyboard.
    Sub TypeInBox(ByVal bar As Pencil, ByVal keys As String)
        Click(bar.txtMain)
        Dim wait = Stopwatch.StartNew()
        Do Until bar.txtMain.Focused OrElse wait.ElapsedMilliseconds > 5000
            Application.DoEvents()
        Loop
        SendKeys.SendWait(keys)
    End Sub

    Sub Tick(ByVal bar As Pencil)
        Raise(bar.miniTimer, "OnTick", EventArgs.Empty)
        Application.DoEvents()
    End Sub

    ' An empty buffer and box, in Unicode mode with the saved settings.
    Function Fresh() As Pencil
        Dim bar = Shown()
        My.Settings.Reload()
        bar.outputEncoding = My.Settings.Unicode
        bar.modeIndicator.Text = "අ"
        bar.displaySecondary.Text = ""
        bar.displayMain.Text = ""
        bar.txtMain.Text = ""
        bar.send = False
        Tick(bar)
        Return bar
    End Function
End Module
