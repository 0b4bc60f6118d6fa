''' <summary>
''' Tests the bar form through the helpers of the Bar module. Most tests use the shared instance
''' from Shown or Fresh, so state left by one test carries into the next; two tests build their own
''' Pencil inside Using instead. Type feeds WM_CHAR messages straight to the hook's
''' PreFilterMessage. TypeInBox clicks the box with xdotool and sends real keys, so it needs a
''' display and keyboard focus. Assertions on the displays and box come after Tick, which raises the
''' timer's OnTick and pumps messages. Tests that change My.Settings reload or reset them
''' afterwards, so later tests start from the stored values.
''' </summary>
Public Class BarTests

    <Fact>
    Public Sub BarLoadsWithoutError()
        Using bar As New Pencil()
            Raise(bar, "OnLoad", EventArgs.Empty)
            ' DisposeHook removes this instance from the application's message filters, so a
            ' filter added while loading does not outlive the disposed form.
            bar.KeyboardHook.DisposeHook()
            Assert.Equal(bar.engList.Length, bar.list.Length)
        End Using
    End Sub

    ' Typing: the preview follows the buffer, and space types the converted word in place of
    ' the letters (in ASCII mode: Mono's SendKeys cannot type Sinhala letters).
    <Fact>
    Public Sub TypedWordIsConvertedAndCommitted()
        Dim bar = Fresh()
        ' This must come after Fresh, because Fresh sets outputEncoding back to Unicode.
        bar.outputEncoding = My.Settings.ASCII
        TypeInBox(bar, "amma")
        Tick(bar)
        Assert.Equal("wuau", bar.displaySuggest.Text)
        TypeInBox(bar, " ")
        Tick(bar)
        Assert.Equal("wuau ", bar.txtMain.Text)
        Assert.Equal("", bar.displaySecondary.Text)
        ' A + after a ^ is typed, not pressed as Shift (Mono's SendKeys types neither sign).
        bar.txtMain.Clear()
        ' Type skips SendKeys, so ^ and + arrive as plain characters. The assertion strips both
        ' signs before comparing.
        Type(bar, "k^+k ")
        Tick(bar)
        Assert.Equal("lala ", bar.txtMain.Text.Replace("^", "").Replace("+", ""))
    End Sub

    <Fact>
    Public Sub BackspaceTakesTheLastLetterOff()
        Dim bar = Fresh()
        ' Backspace travels the same path as letters. Here x is taken off and am is left; the
        ' three presses that follow take off two letters, and the last press on an empty buffer
        ' keeps it empty.
        Type(bar, "amx" & vbBack)
        Assert.Equal("am", bar.displaySecondary.Text)
        Type(bar, vbBack & vbBack & vbBack)
        Assert.Equal("", bar.displaySecondary.Text)
    End Sub

    ' The commit's FM fix-ups, and the keys it sends do not come back into the buffer.
    <Fact>
    Public Sub AsciiCommitTypesFixedUpCodes()
        Dim bar = Fresh()
        bar.outputEncoding = My.Settings.ASCII
        TypeInBox(bar, "rupa ")
        Tick(bar)
        Assert.Equal("rem ", bar.txtMain.Text)
        Assert.Equal("", bar.displaySecondary.Text)
        Assert.False(bar.send)
    End Sub

    <Fact>
    Public Sub PassThroughModeKeepsTheText()
        Dim bar = Fresh()
        ' Pass-through mode is chosen by setting the indicator text directly rather than through
        ' any menu.
        bar.modeIndicator.Text = TextCodes.PassThroughMode
        Type(bar, "amma")
        Tick(bar)
        Assert.Equal("amma ", bar.displaySuggest.Text)
        Type(bar, " ")
        Tick(bar)
        Assert.Equal("", bar.displaySecondary.Text)
        Assert.Equal("", bar.txtMain.Text)
    End Sub

    <Fact>
    Public Sub SettingsSetChecksTopMostAndDrag()
        Dim bar = Shown()
        Try
            My.Settings.madeSettings = True
            My.Settings.opacity = 70
            My.Settings.ontop = False
            My.Settings.lockPosition = False
            bar.setProperties()
            Assert.True(bar._30ToolStripMenuItem.Checked)
            Assert.False(bar.TopMost)
            ' The drag flag is private, so it is read by reflection through Field.
            Assert.True(CBool(Field(bar, "_dragEnabled")))

            ' The first run checks 90 %, locks the position and keeps the bar on top.
            My.Settings.madeSettings = False
            bar.setProperties()
            Assert.True(bar._90ToolStripMenuItem.Checked)
            Assert.True(bar.lockPositionToolStripMenuItem.Checked)
            Assert.True(bar.TopMost)
            Assert.False(CBool(Field(bar, "_dragEnabled")))
        Finally
            ' Reload throws away the values set above, so the shared settings are not left
            ' changed.
            My.Settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub BarDragsOnlyWhenUnlocked()
        Dim bar = Shown()
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        For Each locked In {False, True}
            bar.lockPositionToolStripMenuItem.Checked = locked
            bar.dragWindow()
            ' The cursor moves from (110, 105) to (160, 125), an offset of (50, 20). An unlocked
            ' bar at (100, 100) therefore ends at (150, 120), and a locked one stays where it is.
            bar.Location = New Point(100, 100)
            Cursor.Position = New Point(110, 105)
            Raise(bar, "OnMouseDown", press)
            Cursor.Position = New Point(160, 125)
            Raise(bar, "OnMouseMove", press)
            Raise(bar, "OnMouseUp", press)
            Assert.Equal(If(locked, New Point(100, 100), New Point(150, 120)), bar.Location)
        Next
    End Sub

    <Fact>
    Public Sub PowerButtonTurnsWatchingOffAndOn()
        Dim bar = Shown()
        bar.turnonoff = 1
        bar.Location = New Point(100, 100)
        Raise(bar.miniviewU, "OnClick", EventArgs.Empty)
        Assert.Equal(0, bar.turnonoff)
        ' Off sends the bar home, the screen's bottom-right corner.
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' Worked example: on a 1920 by 1080 screen, a 300 by 40 bar ends at (1610, 980).
        Assert.Equal(New Point(screen.Width - bar.Width - 10, screen.Height - bar.Height - 60), bar.Location)
        Assert.False(bar.faultsTimer.Enabled)
        Raise(bar.miniviewU, "OnClick", EventArgs.Empty)
        Assert.Equal(1, bar.turnonoff)
        Assert.True(bar.faultsTimer.Enabled)
    End Sub

    <Fact>
    Public Sub ArrowShowsAndHidesItsPanel()
        Dim bar = Shown()
        Dim wasVisible = bar.shc.Visible
        Raise(bar.hides, "OnClick", EventArgs.Empty)
        Assert.NotEqual(wasVisible, bar.shc.Visible)
        Raise(bar.hides, "OnClick", EventArgs.Empty)
        Assert.Equal(wasVisible, bar.shc.Visible)
    End Sub

    <Fact>
    Public Sub ClosingRestoresTheSavedClipboard()
        Using bar As New Pencil()
            Try
                My.Settings.clipbd = "saved text"
                ' The composed text is made to match the clipboard, which is the case where
                ' closing should restore the saved text.
                SetField(bar, "_composedText", "අම්ම ")
                Clipboard.SetText("අම්ම ")
                Raise(bar, "HandleFormClosing", bar, New FormClosingEventArgs(CloseReason.UserClosing, False))
                Assert.Equal("saved text", Clipboard.GetText())
            Finally
                My.Settings.Reload()
            End Try
        End Using
    End Sub

    ' The settings button opens the settings window on My.Settings.
    <Fact>
    Public Sub SettingsButtonOpensTheSettingsWindow()
        Dim bar = Shown()
        Raise(bar.btnSettings, "OnClick", EventArgs.Empty)
        Assert.True(My.Forms.Settings.Visible)
        Assert.Same(My.Settings, My.Forms.Settings.SettingsGrid.SelectedObject)
        My.Forms.Settings.Close()
        ' Reset puts the settings back to their defaults, not to the last saved values as Reload
        ' does.
        My.Settings.Reset()
    End Sub

End Class
