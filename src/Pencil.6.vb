Option Strict On

Partial Public Class Pencil
    Inherits System.Windows.Forms.Form


    Private Sub SuggestWords()
        If tBody.Text <> "" And tMode.Text <> App.StringTable.ReadString(15640) Then
            ' officeWordList and list are read with the same index as engList, so all three arrays
            ' must line up entry for entry and be at least as long as engList.
            For i As Integer = 0 To engList.Length - 1
                ' Newlines become spaces before every comparison, so a line break in the typed
                ' text matches like a space.
                tBody.Text = tBody.Text.Replace(vbLf, " ")
                If engList(i).Contains(tBody.Text) Then
                    If engList(i).Length >= tBody.Text.Length Then

                        ' The match test is strict: the entry's first (typed length + 2)
                        ' characters, once trimmed, must equal the typed text exactly, so Contains
                        ' above is only a coarse filter.
                        _lastWindowTitle = engList(i).Substring(0, tBody.Text.Length + 2)
                        _lastWindowTitle = _lastWindowTitle.Trim
                        If _lastWindowTitle.Equals(tBody.Text) Then
                            ' check picks the source for the shown word: 0 reads officeWordList,
                            ' any other value reads list.
                            If check = 0 Then
                                ' Matches fill the slots w1 to w6 in order. A numberOfWords above
                                ' 6 fills no more than six slots, and a value below 1 never stops
                                ' the scan early.
                                Select Case _suggestionIndex
                                    Case 0
                                        w1.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w1.Visible = True
                                        Exit Select
                                    Case 1
                                        w2.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w2.Visible = True
                                        Exit Select
                                    Case 2
                                        w3.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w3.Visible = True
                                        Exit Select
                                    Case 3
                                        w4.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w4.Visible = True
                                        Exit Select
                                    Case 4
                                        w5.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w5.Visible = True
                                        Exit Select
                                    Case 5
                                        w6.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        w6.Visible = True
                                        Exit Select
                                End Select
                            Else
                                Select Case _suggestionIndex
                                    Case 0
                                        w1.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w1.Visible = True
                                        Exit Select
                                    Case 1
                                        w2.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w2.Visible = True
                                        Exit Select
                                    Case 2
                                        w3.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w3.Visible = True
                                        Exit Select
                                    Case 3
                                        w4.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w4.Visible = True
                                        Exit Select
                                    Case 4
                                        w5.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w5.Visible = True
                                        Exit Select
                                    Case 5
                                        w6.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        w6.Visible = True
                                        Exit Select
                                End Select
                            End If

                            ' Once numberOfWords matches are shown, the index goes back to 0 and
                            ' the scan stops.
                            _suggestionIndex += 1
                            If _suggestionIndex = numberOfWords Then
                                _suggestionIndex = 0
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
            ' The argument is the number of slots filled, except after the early stop, where the
            ' index was already reset and 0 is passed.
            sortWord(_suggestionIndex)
            _suggestionIndex = 0
            _lastWindowTitle = ""
        End If
    End Sub
    ''' <summary>
    ''' Any exception in a step ends this tick with no message and skips the steps after it. The
    ''' next tick starts again from the first step.
    ''' </summary>
    Private Sub OnUpdateTick(sender As Object, e As EventArgs) Handles predictTimer.Tick
        Try
            UpdateLabelVisibility()
            CommitSuggestion()
            If wordSuggest Then
                SuggestWords()
            End If
            ApplyFontAndConvert()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnToggleChanged(sender As Object, e As EventArgs) Handles positionTimer.Tick

        ' Automatic placement runs only when turnonoff is exactly 1. The menu flag is updated on
        ' every tick either way.
        If turnonoff = 1 Then
            ApplyAutoPosition()
        End If
        UpdateMenuCheck()
    End Sub

    Private Sub UpdateMenuCheck()
        If getForegroundWindowTitle() = Me.Text Or getForegroundWindowTitle() = My.Forms.ShortcutKeys.Text Or getForegroundWindowTitle() = My.Forms.VirtualKeyboard.Text Or getForegroundWindowTitle() = My.Forms.KeyRecorder.Text Or getForegroundWindowTitle() = My.Forms.AppearanceSettings.Text Or getForegroundWindowTitle() = My.Forms.Settings.Text Or getForegroundWindowTitle() = My.Forms.KeyboardSettings.Text Then
            If fsh.checkMenu Then
                fsh.checkMenu = False
            End If
        Else
            If fsh.checkMenu Then
                fsh.checkMenu = False
            End If
        End If
    End Sub
    Private Sub ApplyAutoPosition()
        If autoPosition Then
            setDefaultLocation()
        Else
            ' With autoPosition and t2State both off, the form is never moved here.
            If t2State Then
                ' The comparison is case-sensitive, so only "caps" and "Caps" count, not "CAPS".
                If tBody.Text = "" Or tBody.Text = "caps" Or tBody.Text = "Caps" Then
                    setDefaultLocation()
                Else
                    UpdateCaretLocation()
                    ' A caret at (0,0) is treated as not found.
                    If _caretLocation.X > 0 Or _caretLocation.Y > 0 Then
                        If getForegroundWindowTitle() = My.Forms.KeyboardSettings.Text Then
                            autoAdjust()
                        End If
                    Else
                        ' If one of this program's own windows has focus, the form goes back to
                        ' its default place only when tBar is empty.
                        If getForegroundWindowTitle() = Me.Text Or getForegroundWindowTitle() = My.Forms.ShortcutKeys.Text Or getForegroundWindowTitle() = My.Forms.VirtualKeyboard.Text Or getForegroundWindowTitle() = My.Forms.KeyRecorder.Text Or getForegroundWindowTitle() = My.Forms.AppearanceSettings.Text Or getForegroundWindowTitle() = My.Forms.Settings.Text Or getForegroundWindowTitle() = My.Forms.KeyboardSettings.Text Then
                            If tBar.Text = "" Then
                                setDefaultLocation()
                            End If
                        Else
                            setDefaultLocation()
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub OnToggleDropDown(sender As Object, e As EventArgs) Handles hides.Click
        If shc.Visible Then
            shc.Visible = False
            hides.Image = App.Resources2.downArrow
        Else
            shc.Visible = True
            hides.Image = App.Resources2.upArrow

        End If
        ' Focus goes back to txtMain so typing can continue after the click.
        txtMain.Focus()
    End Sub

    Private Sub ShowKeyboardBeside()
        txtMain.Focus()
        ' The keyboard goes 20 px to the right of the form unless it would not fit before the
        ' primary screen's right edge. For example, with a 1920 screen, X 1500, width 300 and a
        ' keyboard 400 wide, only 120 px are free, so X = 1500 - 420 = 1080.
        If (Screen.PrimaryScreen.Bounds.Width - (Me.Location.X + Me.Width)) < My.Forms.VirtualKeyboard.Width Then
            My.Forms.VirtualKeyboard.Location = New Point((Me.Location.X - (My.Forms.VirtualKeyboard.Width + 20)), GetKeyboardTop())
        Else
            My.Forms.VirtualKeyboard.Location = New Point(Me.Location.X + Me.Width + 20, GetKeyboardTop())
        End If
        My.Forms.VirtualKeyboard.Show()
    End Sub

    Private Sub OnKeyboardButtonClick(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboardBeside()
    End Sub

    Private Function GetKeyboardTop() As Integer
        Dim top As Integer
        ' Tops are aligned when the keyboard fits below the form's top; otherwise bottoms are
        ' aligned. For example, with height 1080, Y 800, form 200 and keyboard 350, top = 800 +
        ' 200 - 350 = 650.
        If (Screen.PrimaryScreen.Bounds.Height - Me.Location.Y) > My.Forms.VirtualKeyboard.Height Then
            top = Me.Location.Y
        Else
            top = Me.Location.Y + Me.Height - My.Forms.VirtualKeyboard.Height
        End If
        Return top
    End Function

    Private Function GetSettingsTop() As Integer
        Dim top As Integer
        If (Screen.PrimaryScreen.Bounds.Height - Me.Location.Y) > My.Forms.Settings.Height Then
            top = Me.Location.Y
        Else
            top = Me.Location.Y + Me.Height - My.Forms.Settings.Height
        End If
        Return top
    End Function

    Private Sub OnSettingsButtonClick(sender As Object, e As EventArgs) Handles btnSettings.Click
        txtMain.Focus()
        ' This opens KeyboardSettings where it last was. Only ShowSettingsBeside moves the
        ' Settings form.
        My.Forms.KeyboardSettings.Show()
    End Sub

    Private Sub ShowSettingsBeside()
        txtMain.Focus()
        If (Screen.PrimaryScreen.Bounds.Width - (Me.Location.X + Me.Width)) < My.Forms.Settings.Width Then
            My.Forms.Settings.Location = New Point(Me.Location.X - (My.Forms.Settings.Width + 20), GetSettingsTop())
        Else
            My.Forms.Settings.Location = New Point(Me.Location.X + Me.Width + 20, GetSettingsTop())

        End If
        My.Forms.Settings.Show()
    End Sub
End Class
