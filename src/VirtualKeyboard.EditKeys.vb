' Shows help text for eleven on-screen keys as the pointer moves over them, and edits the form's
' InputBox through a Backspace and a Clear button. The key handlers all call ShowHelp with their
' own control and a string-table entry. Backspace trims the end of InputBox.Text. Clear empties
' InputBox and three controls on Pencil, which this form reaches directly, so the two share that
' state.
Partial Public Class VirtualKeyboard
    Inherits Form

    ''' <summary>
    ''' Wired to MouseMove, not Click, so this runs on every pointer movement over the key. Each of
    ''' the eleven key handlers passes its own control and a string-table entry to ShowHelp.
    ''' </summary>
    Private Sub OnVirtualKey1MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey1.MouseMove
        ' The text is read from App.StringTable again on each mouse movement; nothing here caches
        ' it.
        ShowHelp(VirtualKey1, App.StringTable.ReadString(41420))
    End Sub

    Private Sub OnVirtualKey2MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey2.MouseMove
        ShowHelp(VirtualKey2, App.StringTable.ReadString(41431))
    End Sub

    Private Sub OnVirtualKey3MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey3.MouseMove
        ShowHelp(VirtualKey3, App.StringTable.ReadString(41440))
    End Sub

    Private Sub OnVirtualKey4MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey4.MouseMove
        ShowHelp(VirtualKey4, App.StringTable.ReadString(41449))
    End Sub

    Private Sub OnVirtualKey5MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey5.MouseMove
        ShowHelp(VirtualKey5, App.StringTable.ReadString(41458))
    End Sub

    Private Sub OnVirtualKey6MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey6.MouseMove
        ShowHelp(VirtualKey6, App.StringTable.ReadString(41473))
    End Sub

    Private Sub OnVirtualKey7MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey7.MouseMove
        ShowHelp(VirtualKey7, App.StringTable.ReadString(41484))
    End Sub

    Private Sub OnVirtualKey8MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey8.MouseMove
        ShowHelp(VirtualKey8, App.StringTable.ReadString(41495))
    End Sub

    Private Sub OnVirtualKey9MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey9.MouseMove
        ShowHelp(VirtualKey9, App.StringTable.ReadString(41504))
    End Sub

    Private Sub OnVirtualKey10MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey10.MouseMove
        ShowHelp(VirtualKey10, App.StringTable.ReadString(41513))
    End Sub

    Private Sub OnVirtualKey11MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VirtualKey11.MouseMove
        ShowHelp(VirtualKey11, App.StringTable.ReadString(41522))
    End Sub

    Private Sub OnBackspaceClick(ByVal sender As Object, ByVal e As EventArgs) Handles BackspaceButton.Click
        ' Non-empty text gives 1 and empty text gives 0. That is compared with the Int32 stored at
        ' 16884, which yields 1 or 0 again, and that result must equal the Int32 at 16888 for the
        ' trim to run.
        If If(If(InputBox.Text <> "", 1, 0) = App.EmbeddedData.ReadInt32(16884), 1, 0) = App.EmbeddedData.ReadInt32(16888) Then
            ' String.Remove(start, count) starts at Length minus the Int32 at 16892 and removes
            ' the Int32 at 16896 characters; a start below zero or a range past the end raises
            ' ArgumentOutOfRangeException.
            InputBox.Text = InputBox.Text.Remove(InputBox.Text.Length - App.EmbeddedData.ReadInt32(16892), App.EmbeddedData.ReadInt32(16896))
        End If
    End Sub

    ''' <summary>
    ''' There is no guard, so this runs the same whether or not anything holds text, and it never
    ''' reads the old values.
    ''' </summary>
    Private Sub OnClearClick(ByVal sender As Object, ByVal e As EventArgs) Handles ClearButton.Click
        ' This box and the bar's typed buffer, mode label and input box are all emptied.
        InputBox.Text = ""
        Pencil.displaySecondary.Text = ""
        Pencil.modeIndicator.Text = ""
        Pencil.txtMain.Text = ""
    End Sub

End Class
