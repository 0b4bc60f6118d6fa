Partial Public Class Pencil
    Inherits Form

    '===== Main calculations ========
    Private Sub CommitSuggestion()

        ' This runs only while send is set, and UpdateLabelVisibility clears send when there is no
        ' input.
        If send Then
            ' The keys sent below come back through the hook; they are not read during this tick.
            _isTyping = True
            t2State = My.Settings.t2State
            send = My.Settings.send
            hideLabels()

            wordSuggest = My.Settings.wordSuggest
            ' The text to type is the converted preview followed by the last letter.
            _composedText = displaySuggest.Text & lastLetter

            'move to the page1 when search text box is clicked 
            If modeIndicator.Text = TextCodes.PassThroughMode Then
                t2State = My.Settings.searchbox
            Else
                If encodeLetters = True Then

                    Dim i As Integer
                    ' Erase the typed letters plus deleteNoOfTimes extra keys. For example, "amma
                    ' " trims to 4, and with a setting of 1 that sends 5 backspaces. SendWait
                    ' blocks until each key is handled, so the erasing finishes before the
                    ' converted text is sent.
                    For i = 1 To displayMain.Text.Trim().Length + My.Settings.deleteNoOfTimes
                        SendKeys.SendWait("{BACKSPACE}")
                    Next
                ElseIf _composedText.Contains("()") = True Then
                    Dim i As Integer
                    For i = 1 To displayMain.Text.Trim().Length + My.Settings.deleteNoOfTimes
                        SendKeys.SendWait("{BACKSPACE}")
                    Next
                Else
                    ' Without encoding or "()", only one character is erased.
                    SendKeys.Send("{BACKSPACE}")
                End If


                'The following inputs are replaced with FM Abhaya unicode codes

                'replace semi cons in FM Abhaya
                If outputEncoding = My.Settings.Unicode Then
                    ' In Unicode mode all five long forms are replaced every time, not only the
                    ' first match.
                    _composedText = _composedText.Replace(TextCodes.HalYa, TextCodes.Yansaya)
                    _composedText = _composedText.Replace(TextCodes.HalRa, TextCodes.Rakaransaya)
                    _composedText = _composedText.Replace(TextCodes.KaHalSsa, TextCodes.KaSsaJoined)
                    _composedText = _composedText.Replace(TextCodes.JaHalNya, TextCodes.Gnya)
                    _composedText = _composedText.Replace(TextCodes.DaHalDha, TextCodes.DaDhaJoined)

                ElseIf outputEncoding = My.Settings.ASCII Then

                    ' Because this is an ElseIf chain, only the first matching pattern is replaced
                    ' on each commit. Changing the order changes which replacement wins.
                    If _composedText.Contains("\oa") = True Then
                        _composedText = _composedText.Replace("\oa", "\oas")
                    ElseIf _composedText.Contains(TextCodes.HalYa) = True Then
                        _composedText = _composedText.Replace(TextCodes.HalYa, TextCodes.Yansaya)
                    ElseIf _composedText.Contains("QW") = True Then
                        _composedText = _composedText.Replace("QW", "Qh")
                    End If

                    'replace ra with the u or uu sign, or hal and ra, with fm Abhaya codes
                    If _composedText.Contains(TextCodes.FmRaU) = True Then
                        _composedText = _composedText.Replace(TextCodes.FmRaU, TextCodes.FmRaUGlyph)
                    ElseIf _composedText.Contains(TextCodes.FmRaUu) = True Then
                        _composedText = _composedText.Replace(TextCodes.FmRaUu, TextCodes.FmRaUuGlyph)
                    ElseIf _composedText.Contains(TextCodes.FmHalRa) = True Then
                        _composedText = _composedText.Replace(TextCodes.FmHalRa, TextCodes.FmRakaransaya)
                    End If

                    ' The same rule holds here: only the first match in this group is replaced.
                    If _composedText.Contains(TextCodes.Percent) = True Then
                        _composedText = _composedText.Replace(TextCodes.Percent, TextCodes.PercentEscaped)
                    ElseIf _composedText.Contains(TextCodes.Caret) = True Then
                        _composedText = _composedText.Replace(TextCodes.Caret, TextCodes.CaretEscaped)
                    ElseIf _composedText.Contains(TextCodes.Plus) = True Then
                        _composedText = _composedText.Replace(TextCodes.Plus, TextCodes.PlusEscaped)
                    End If

                    ' These replacements always run in ASCII mode, whatever the chains above
                    ' matched.
                    _composedText = _composedText.Replace(TextCodes.HalRa, TextCodes.Rakaransaya)
                    _composedText = _composedText.Replace(TextCodes.KaHalSsa, TextCodes.KaSsaJoined)
                    _composedText = _composedText.Replace(TextCodes.JaHalNya, TextCodes.Gnya)
                    _composedText = _composedText.Replace(TextCodes.DaHalDha, TextCodes.DaDhaJoined)
                End If
                'replace enter key with enter
                If enterKey = True Then
                    enterKey = My.Settings.enterKey
                    ' With the enter key, TextCodes.Space is stripped before sending. enterKey is then
                    ' reset from settings so this applies only once.
                    _composedText = _composedText.Replace(TextCodes.Space, "")
                End If

                ' SendKeys reads +, ^, %, ~, braces and parentheses as key codes, so each +, ^, %,
                ' ~ or brace that the fix-ups above left bare goes in braces; the ~ that ends the
                ' word is the enter key. Parentheses stay bare: Mono's SendKeys takes no escape
                ' for them and would lose the whole word.
                SendKeys.Send(System.Text.RegularExpressions.Regex.Replace(_composedText, "\{[%^+]\}|[+^%~{}](?!$)", Function(m) If(m.Length = 1, "{" & m.Value & "}", m.Value)))
                SendKeys.Flush()
                t2State = My.Settings.t2State
            End If

            'delete predictive words if new word is Typed
            If My.Settings.wordSuggest = True Then
                wordSuggest = My.Settings.deletePrediction
            Else
                wordSuggest = My.Settings.deletePrediction
            End If

            _composedText = ""
            displaySecondary.Text = ""
            displayMain.Text = ""
            labelPanel.Visible = My.Settings.hideCI
            displaySuggest.Text = ""

            Me.displaySecondary.Clear()
            Me.displaySuggest.Text = ""
            FlushMemory()
        End If

    End Sub

    'Encoding main calculations
    Private Sub ApplyFontAndConvert()
        ' With empty input the preview is left as it was.
        If displaySecondary.Text <> "" Then

            If modeIndicator.Text = TextCodes.PassThroughMode Then
                t2State = My.Settings.searchbox
                If displaySuggest.Font.FontFamily.Equals(_defaultFont.FontFamily) = False Then displaySuggest.Font = _defaultFont
                displaySuggest.Text = displaySecondary.Text & TextCodes.Space
            ElseIf outputEncoding = My.Settings.ASCII Then

                ' The font is set only when the family differs. The labels follow it only on such
                ' a switch.
                If displaySuggest.Font.FontFamily.Equals(_secondaryFont.FontFamily) = False Then
                    displaySuggest.Font = _secondaryFont
                    labelQWERTY2.Font = _secondaryFont
                    labelPTK2.Font = _secondaryFont
                    labelADDHCHEH2.Font = _secondaryFont
                    labelQWERTY3.Font = _secondaryFont
                    labelKBDD2.Font = _secondaryFont
                    labelquestion2.Font = _secondaryFont
                End If
                displaySuggest.Text = _office.sinhala(displaySecondary.Text)
            ElseIf outputEncoding = My.Settings.Unicode Then
                If displaySuggest.Font.FontFamily.Equals(_tertiaryFont.FontFamily) = False Then
                    displaySuggest.Font = _tertiaryFont
                    labelQWERTY2.Font = _tertiaryFont
                    labelPTK2.Font = _tertiaryFont
                    labelADDHCHEH2.Font = _tertiaryFont
                    labelQWERTY3.Font = _tertiaryFont
                    labelKBDD2.Font = _tertiaryFont
                    labelquestion2.Font = _tertiaryFont
                End If

                displaySuggest.Text = _converter.unicode(displaySecondary.Text)
            End If
        End If

    End Sub

    'Keys typed in the bar's box
    Private Sub OnKeyTyped(ByVal window As IntPtr, ByVal key As Char) Handles KeyboardHook.KeyTyped
        If _isTyping Or window <> txtMain.Handle Then Exit Sub
        If key = " "c Or key = ControlChars.Cr Then
            ' Space or enter ends the word, and CommitSuggestion types it on the next tick.
            If displaySecondary.Text <> "" Then
                ApplyFontAndConvert()
                enterKey = key = ControlChars.Cr
                lastLetter = If(enterKey, "~", " ")
                displayMain.Text &= key
                send = True
            End If
        ElseIf key = ControlChars.Back Then
            If displaySecondary.Text <> "" Then
                displaySecondary.Text = displaySecondary.Text.Remove(displaySecondary.Text.Length - 1)
                displayMain.Text = displayMain.Text.Remove(displayMain.Text.Length - 1)
            End If
        ElseIf Not Char.IsControl(key) Then
            displaySecondary.Text &= key
            displayMain.Text &= key
        End If
    End Sub

    ' Hides the labels in labelPanel.
    Private Sub hideLabels()
        For Each label As Control In labelPanel.Controls
            label.Visible = False
        Next
    End Sub

    'After calculation
    Private Sub UpdateLabelVisibility()
        If displaySecondary.Text = "" Or displaySecondary.Text = TextCodes.Space Then
            If labelPanel.Visible = True Then
                hideLabels()
                labelPanel.Visible = False
            End If
            send = False
        ElseIf displaySecondary.Text = "" And labelPanel.Visible = True Then
            labelPanel.Visible = False
        End If
    End Sub

End Class
