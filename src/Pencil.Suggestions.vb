' Drives the form's word suggestions and its placement from two timers. Each miniTimer tick runs
' UpdateLabelVisibility, CommitSuggestion, SuggestWords when wordSuggest is set, then
' ApplyFontAndConvert; the _isTyping flag makes a tick that arrives during a commit return at
' once. SuggestWords and clearSlotsFrom share _suggestionIndex, which counts the slots filled in
' one scan and goes back to zero afterwards. Each trayTimer tick can move the form to the caret or
' to its default place. The keyboard button opens the virtual keyboard beside this form, on
' whichever side of the primary screen has room.
Option Strict On

Partial Public Class Pencil
    Inherits System.Windows.Forms.Form


    Private Sub SuggestWords()
        ' The scan runs only when displaySecondary has text and modeIndicator does not show string
        ' 15640; otherwise the slots and _suggestionIndex are left as they are.
        If displaySecondary.Text <> "" And modeIndicator.Text <> App.StringTable.ReadString(15640) Then
            For i As Integer = 0 To engList.Length - 1
                ' Line feeds become spaces, so text spread over several lines is compared as one
                ' line; the change is written back to the control itself.
                displaySecondary.Text = displaySecondary.Text.Replace(vbLf, " ")
                ' The same index i later picks the shown word from officeWordList or list, so
                ' those arrays are read in step with engList.
                If engList(i).Contains(displaySecondary.Text) Then
                    ' Substring below would throw if the entry were shorter than the typed text.
                    If engList(i).Length >= displaySecondary.Text.Length Then

                        ' The match test is strict: the entry must begin with the typed text, so
                        ' Contains above is only a coarse filter.
                        _entryPrefix = engList(i).Substring(0, displaySecondary.Text.Length)
                        _entryPrefix = _entryPrefix.Trim
                        ' Example: typed "ca" and entry "cat" give prefix "ca", which matches.
                        ' Typed "ca " gives prefix "ca " from "ca t", trimmed to "ca", which does
                        ' not equal "ca ", so typed text ending in a space never matches.
                        If _entryPrefix.Equals(displaySecondary.Text) Then
                            ' outputEncoding picks the source for the shown word: 0 reads
                            ' officeWordList, any other value reads list.
                            If outputEncoding = 0 Then
                                ' _suggestionIndex is the next free slot: 0 fills word11 and 5
                                ' fills word66, and any value above 5 fills nothing.
                                Select Case _suggestionIndex
                                    Case 0
                                        word11.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word11.Visible = True
                                        Exit Select
                                    Case 1
                                        word22.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word22.Visible = True
                                        Exit Select
                                    Case 2
                                        word33.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word33.Visible = True
                                        Exit Select
                                    Case 3
                                        word44.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word44.Visible = True
                                        Exit Select
                                    Case 4
                                        word55.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word55.Visible = True
                                        Exit Select
                                    Case 5
                                        word66.Text = App.StringTable.ReadString(35054) & stripInvisibleCharacters(officeWordList(i))
                                        word66.Visible = True
                                        Exit Select
                                End Select
                            Else
                                ' This branch puts string 35065 in front of the word, where the
                                ' other branch uses 35054.
                                Select Case _suggestionIndex
                                    Case 0
                                        word11.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word11.Visible = True
                                        Exit Select
                                    Case 1
                                        word22.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word22.Visible = True
                                        Exit Select
                                    Case 2
                                        word33.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word33.Visible = True
                                        Exit Select
                                    Case 3
                                        word44.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word44.Visible = True
                                        Exit Select
                                    Case 4
                                        word55.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word55.Visible = True
                                        Exit Select
                                    Case 5
                                        word66.Text = App.StringTable.ReadString(35065) & stripInvisibleCharacters(list(i))
                                        word66.Visible = True
                                        Exit Select
                                End Select
                            End If

                            ' Once numberOfWords matches are shown, the scan stops.
                            _suggestionIndex += 1
                            ' The test is for equality. If numberOfWords is 0 or above 6, the scan
                            ' runs through all of engList, and matches past the sixth still raise
                            ' the count without showing anything.
                            If _suggestionIndex = numberOfWords Then
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
            ' The argument is the number of slots filled.
            clearSlotsFrom(_suggestionIndex)
            ' The early exit above also reaches this reset, so the next call starts again at
            ' word11.
            _suggestionIndex = 0
            _entryPrefix = ""
        End If
    End Sub
    ' Slots past count are emptied and hidden, so no older word stays showing.
    Private Sub clearSlotsFrom(ByVal count As Integer)
        ' The array order fixes the slot numbers: index 0 is word11 and 5 is word66, as in the
        ' Select Case of SuggestWords.
        Dim slots() As Label = {word11, word22, word33, word44, word55, word66}
        ' With count 2, word33 through word66 are cleared. Count 0 clears all six, and 6 or more
        ' clears none.
        For i As Integer = count To slots.Length - 1
            slots(i).Text = ""
            slots(i).Visible = False
        Next
    End Sub

    ' Line ends and other control characters of the word lists come off.
    Private Function stripInvisibleCharacters(ByVal text As String) As String
        ' Carriage returns, line feeds and tabs count as control characters, so "cat" followed by
        ' CR LF comes back as "cat". Spaces are kept.
        Return String.Concat(text.Where(Function(c) Not Char.IsControl(c)))
    End Function

    ''' <summary>
    ''' An exception in any step skips the remaining steps of that tick.
    ''' </summary>
    Private Sub OnUpdateTick(sender As Object, e As EventArgs) Handles miniTimer.Tick
        ' SendWait lets this timer tick while the commit types; that tick leaves the commit alone.
        If _isTyping Then Exit Sub
        ' The early return sits before Try, so a re-entered tick never runs this Finally and
        ' cannot clear _isTyping while the outer commit is still running.
        Try
            UpdateLabelVisibility()
            CommitSuggestion()
            If wordSuggest Then
                SuggestWords()
            End If
            ApplyFontAndConvert()
        Catch ex As Exception
            ' The next tick's suggestions start from the first slot again.
            _suggestionIndex = 0
        Finally
            ' This runs after an exception too, so a failed tick never leaves later ticks
            ' returning early.
            _isTyping = False
        End Try
    End Sub

    Private Sub OnPositionTick(sender As Object, e As EventArgs) Handles trayTimer.Tick

        ' Positioning runs only when turnonoff is exactly 1, but UpdateMenuCheck runs on every
        ' tick.
        If turnonoff = 1 Then
            ApplyAutoPosition()
        End If
        UpdateMenuCheck()
    End Sub

    Private Sub UpdateMenuCheck()
        ' The foreground title is compared with this form and four other forms of the program, and
        ' getForegroundWindowTitle is called again for each comparison.
        If getForegroundWindowTitle() = Me.Text Or getForegroundWindowTitle() = My.Forms.KeyMap.Text Or getForegroundWindowTitle() = My.Forms.VirtualKeyboard.Text Or getForegroundWindowTitle() = My.Forms.KeymapTips.Text Or getForegroundWindowTitle() = My.Forms.Settings.Text Then
            If fsh.checkMenu Then
                fsh.checkMenu = False
            End If
        Else
            If fsh.checkMenu Then
                fsh.checkMenu = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' autoPosition forces the default place. Otherwise, with t2State set, displaySecondary that is
    ''' empty or reads only caps gives the default place, and a caret found away from 0,0 moves the
    ''' form with autoAdjust. When t2State is false, nothing moves.
    ''' </summary>
    Private Sub ApplyAutoPosition()
        If autoPosition Then
            setDefaultLocation()
        Else
            If t2State Then
                If displaySecondary.Text = "" Or displaySecondary.Text = "caps" Or displaySecondary.Text = "Caps" Then
                    setDefaultLocation()
                Else
                    UpdateCaretLocation()
                    ' A caret location of 0,0 is taken to mean no caret was found.
                    If _caretLocation.X > 0 Or _caretLocation.Y > 0 Then
                        ' The form is not moved while the Settings window is in front.
                        If getForegroundWindowTitle() <> My.Forms.Settings.Text Then
                            autoAdjust()
                        End If
                    Else
                        ' If one of this program's own windows has focus, the form goes back to
                        ' its default place only when txtMain is empty.
                        If getForegroundWindowTitle() = Me.Text Or getForegroundWindowTitle() = My.Forms.KeyMap.Text Or getForegroundWindowTitle() = My.Forms.VirtualKeyboard.Text Or getForegroundWindowTitle() = My.Forms.KeymapTips.Text Or getForegroundWindowTitle() = My.Forms.Settings.Text Then
                            If txtMain.Text = "" Then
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
    ''' <summary>
    ''' The arrow shows down while shc is hidden and up while it is shown. Focus goes back to
    ''' txtMain so typing continues there.
    ''' </summary>
    Private Sub OnToggleDropDown(sender As Object, e As EventArgs) Handles hides.Click
        If shc.Visible Then
            shc.Visible = False
            hides.Image = App.Resources2.downArrow
        Else
            shc.Visible = True
            hides.Image = App.Resources2.upArrow

        End If
        txtMain.Focus()
    End Sub

    Private Sub ShowKeyboardBeside()
        txtMain.Focus()
        ' Only the primary screen's width is checked. Example: on a 1920-wide screen, a form at X
        ' 1500 that is 300 wide leaves 120, so a 600-wide keyboard goes to X 1500 - 620 = 880.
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
        ' Tops are aligned when the keyboard fits below the form's top edge, otherwise bottoms are
        ' aligned. Example: screen height 1080, form at Y 800 with height 200, keyboard height
        ' 400: 280 is not above 400, so top = 800 + 200 - 400 = 600.
        If (Screen.PrimaryScreen.Bounds.Height - Me.Location.Y) > My.Forms.VirtualKeyboard.Height Then
            top = Me.Location.Y
        Else
            top = Me.Location.Y + Me.Height - My.Forms.VirtualKeyboard.Height
        End If
        Return top
    End Function

    Private Function GetSettingsTop() As Integer
        Dim top As Integer
        ' The same rule as GetKeyboardTop, using the Settings window's height.
        If (Screen.PrimaryScreen.Bounds.Height - Me.Location.Y) > My.Forms.Settings.Height Then
            top = Me.Location.Y
        Else
            top = Me.Location.Y + Me.Height - My.Forms.Settings.Height
        End If
        Return top
    End Function

    ''' <summary>
    ''' Unlike the keyboard button, this shows Settings without moving it beside the form.
    ''' </summary>
    Private Sub OnSettingsButtonClick(sender As Object, e As EventArgs) Handles btnSettings.Click
        txtMain.Focus()
        My.Forms.Settings.Show()
    End Sub

    Private Sub ShowSettingsBeside()
        txtMain.Focus()
        ' The same side choice and 20-pixel gap as ShowKeyboardBeside, using the Settings window's
        ' width.
        If (Screen.PrimaryScreen.Bounds.Width - (Me.Location.X + Me.Width)) < My.Forms.Settings.Width Then
            My.Forms.Settings.Location = New Point(Me.Location.X - (My.Forms.Settings.Width + 20), GetSettingsTop())
        Else
            My.Forms.Settings.Location = New Point(Me.Location.X + Me.Width + 20, GetSettingsTop())

        End If
        My.Forms.Settings.Show()
    End Sub
End Class
