Public Class WindowTests

    <Fact>
    Public Sub AboutShowsTheVersionBesideTheBar()
        Dim bar = Shown()
        ' With no room right of the bar, About sits to its left.
        bar.Location = New Point(Screen.PrimaryScreen.Bounds.Width - bar.Width, 100)
        Raise(bar.aboutItem, "OnClick", EventArgs.Empty)
        Dim about = My.Forms.About2
        Assert.Equal(GetType(Pencil).Assembly.GetName().Version.ToString(), about.VersionLabel.Text)
        Assert.Equal(New Point(bar.Left - about.Width - 5, 100), about.Location)
        about.Close()
    End Sub

    ' The key map sits above the bar where there is room, else below it.
    <Fact>
    Public Sub KeyMapDocksAboveOrBelowTheBar()
        Dim bar = Shown()
        For Each top In {600, 100}
            bar.Location = New Point(100, top)
            Raise(bar.keysSetupMenu, "OnClick", EventArgs.Empty)
            Dim keyMap = My.Forms.KeyMap
            Dim expected = If(top = 600, top - keyMap.Height - 10, top + bar.Height + 10)
            Assert.Equal(New Point(100, expected), keyMap.Location)
            keyMap.Close()
        Next
    End Sub

    <Fact>
    Public Sub TipsCopyTheBarsTopMost()
        Dim bar = Shown()
        For Each onTop In {False, True}
            bar.TopMost = onTop
            Raise(bar.helpMenu, "OnClick", EventArgs.Empty)
            Assert.Equal(onTop, My.Forms.KeymapTips.TopMost)
            My.Forms.KeymapTips.Close()
        Next
    End Sub

    ' The tutorial steps through its six slides, then ends in the settings window.
    <Fact>
    Public Sub TutorialStepsThroughSlidesToSettings()
        Dim bar = Shown()
        Raise(bar.helpItem, "OnClick", EventArgs.Empty)
        Dim tutorial = My.Forms.LearnPencil
        Dim slides = DirectCast(Field(tutorial, "_images"), Image())
        For Each slide In slides
            Raise(tutorial.Button1, "OnClick", EventArgs.Empty)
            For i = 1 To 3
                Raise(tutorial.Timer1, "OnTick", EventArgs.Empty)
            Next
            Assert.Same(slide, tutorial.Label1.Image)
        Next
        Assert.Equal("Finish", tutorial.Button1.Text)

        Dim settingsShown = False
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    settingsShown = My.Forms.Settings.Visible
                                    If settingsShown Then closer.Stop() : My.Forms.Settings.Close()
                                End Sub
        closer.Start()
        Raise(tutorial.Button1, "OnClick", EventArgs.Empty)
        ' Closing the settings window saved them: back to the defaults.
        My.Settings.Reset()
        Assert.True(settingsShown)
    End Sub

    ' A closed settings dialog keeps no owner, so after the key map that owned it closed,
    ' the tutorial's end opens it again.
    <Fact>
    Public Sub SettingsOpenAgainAfterTheKeyMapCloses()
        Dim bar = Shown()
        Dim opened = 0
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    If My.Forms.Settings.Visible Then opened += 1 : My.Forms.Settings.Close()
                                End Sub
        closer.Start()
        ' Others is clicked in a message loop of the program's kind, where a dialog takes the
        ' active window as its owner.
        Dim messageLoop As New ApplicationContext()
        bar.BeginInvoke(Sub()
                            Raise(bar.keysSetupMenu, "OnClick", EventArgs.Empty)
                            ' The click waits until the key map is on screen.
                            Dim painted = False
                            AddHandler My.Forms.KeyMap.SettingsButton.Paint, Sub() painted = True
                            Dim wait = Stopwatch.StartNew()
                            Do Until painted OrElse wait.ElapsedMilliseconds > 5000
                                Application.DoEvents()
                            Loop
                            Click(My.Forms.KeyMap.SettingsButton)
                            wait.Restart()
                            Do Until opened = 1 OrElse wait.ElapsedMilliseconds > 5000
                                Application.DoEvents()
                            Loop
                            My.Forms.KeyMap.Close()
                            messageLoop.ExitThread()
                        End Sub)
        Application.Run(messageLoop)

        Raise(bar.helpItem, "OnClick", EventArgs.Empty)
        SetField(My.Forms.LearnPencil, "imageindex", 6)
        Raise(My.Forms.LearnPencil.Button1, "OnClick", EventArgs.Empty)
        closer.Stop()
        My.Settings.Reset()
        Assert.Equal(2, opened)
    End Sub

End Class
