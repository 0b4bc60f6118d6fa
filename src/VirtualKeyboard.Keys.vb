' Runs a pop-up key window whose buttons append text to InputBox, while every change to that text
' is converted into PreviewLabel and copied back to Pencil.displaySecondary. Load fades the window
' in, copies Pencil's TopMost setting, loads Pencil.displaySecondary's text into InputBox and
' picks the preview font by Pencil.outputEncoding. CloseButton fades the window out and closes it.
' Pressing on TitlePanel or KeysPanel while _isDragEnabled is True records the pointer offset,
' later moves recompute Left and Top from it, and release clears _isDragging. The handlers of both
' panels share those drag fields.
Partial Public Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields of this keyboard window. _dragOffsetX holds the horizontal pointer offset during a
    ''' drag, and _dragOffsetY holds the vertical one. officeFont and unicodeFont must be assigned
    ''' before Load, because FadeIn applies one of them to the preview.
    ''' </summary>
    Friend WithEvents InputBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    ''' <summary>
    ''' Traced: i starts at 0, so the first pass sets Opacity to 0 / 25 = 0, sleeps 10 ms and makes
    ''' i 5. Loop Until i &lt; 25 is then already met, so the body runs exactly once and the window
    ''' goes straight to fully transparent before Close.
    ''' </summary>
    Private Sub FadeOut(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Dim i As Integer = 0
        Do
            Me.Opacity = i / 25
            Threading.Thread.Sleep(10)
            i = i + 5
        Loop Until i < 25
        Me.Close()
    End Sub

    ''' <summary>
    ''' Windows Forms reads CreateParams when the window handle is created, so the style is in place
    ''' from the first show. ORing onto the base value keeps every class style the base Form already
    ''' set.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' 0x200 is the Win32 CS_NOCLOSE class style. It removes Close from the window menu and
            ' disables the title-bar close box, so the window is meant to be closed with
            ' CloseButton.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Traced: i takes 0, 5, 10, 15, 20 and 25, giving Opacity 0, 0.2, 0.4, 0.6, 0.8 and 1.0. After
    ''' the 25 pass i becomes 30 and Loop Until i &gt; 25 is met, so the window ends fully opaque
    ''' after six steps and about 30 ms of sleeping, all on the UI thread inside Load.
    ''' </summary>
    Private Sub FadeIn(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Do
            Me.Opacity = i / 25
            ' Refresh forces an immediate paint at each step, because the thread sleeps between
            ' steps instead of returning to the message loop.
            Me.Refresh()
            Threading.Thread.Sleep(5)
            i = i + 5
        Loop Until i > 25
        ' TopMost is copied from Pencil only here at Load, so a later change to Pencil.TopMost
        ' does not reach an open keyboard through this code. Any value other than True gives
        ' False.
        If Pencil.TopMost = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

        InputBox.Focus()
        ' This assignment raises TextChanged, so SyncTextToConverted runs here first. It sets a
        ' preview and writes the same text back to Pencil.displaySecondary.
        InputBox.Text = Pencil.displaySecondary.Text
        ' Runs after that TextChanged pass. It sets the preview font; the preview text it sets is
        ' the same the handler wrote, as both pick the converter by Pencil.outputEncoding alike.
        If Pencil.outputEncoding = 0 Then
            ' The font pairs with the converter. outputEncoding 0 pairs officeFont with
            ' _office.sinhala output, and any other value, not just 1, pairs unicodeFont with
            ' _singlishConverter.unicode. SyncTextToConverted sets only the text, not the font.
            PreviewLabel.Font = officeFont
            ' If Pencil.displaySecondary.Text already equals InputBox.Text, the assignment above
            ' raises no TextChanged, so in that case this line is what gives the preview its first
            ' text.
            PreviewLabel.Text = _office.sinhala(InputBox.Text)
        Else
            PreviewLabel.Font = unicodeFont
            PreviewLabel.Text = _singlishConverter.unicode(InputBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' A drag starts only while _isDragEnabled is True. The pointer's offset from the form's
    ''' top-left corner is stored in screen coordinates. For example, with Left = 100 and the
    ''' pointer at X = 130, _dragOffsetX is 30.
    ''' </summary>
    Private Sub StartDragFromPointer(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitlePanel.MouseDown
        If _isDragEnabled = True Then
            _isDragging = True
            _dragOffsetX = Cursor.Position.X - Me.Left
            _dragOffsetY = Cursor.Position.Y - Me.Top
        End If
    End Sub

    ''' <summary>
    ''' Handles moves over TitlePanel. While _isDragging is True, each move places the form so the
    ''' pointer keeps the offset taken at MouseDown. For example, with _dragOffsetX = 30 and the
    ''' pointer now at X = 250, Left becomes 220.
    ''' </summary>
    Private Sub DragFormAndClearLabels(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitlePanel.MouseMove

        If _isDragging = True Then
            Me.Top = Cursor.Position.Y - _dragOffsetY
            Me.Left = Cursor.Position.X - _dragOffsetX

        End If
        ' Both labels are blanked on every move over TitlePanel, whether or not a drag is running,
        ' so merely passing the pointer across the title strip empties them.
        FirstLabel.Text = ""
        SecondLabel.Text = ""
    End Sub

    ''' <summary>
    ''' _isDragging is cleared unconditionally, so a release ends a drag even if _isDragEnabled
    ''' became False mid-drag.
    ''' </summary>
    Private Sub EndDragFromPointer(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitlePanel.MouseUp
        _isDragging = False
    End Sub

    ''' <summary>
    ''' Uses the same position arithmetic as the TitlePanel move handler, but for KeysPanel and
    ''' without blanking the labels. Both panels read the same _isDragging and offsets.
    ''' </summary>
    Private Sub DragForm(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeysPanel.MouseMove
        If _isDragging = True Then
            Me.Top = Cursor.Position.Y - _dragOffsetY
            Me.Left = Cursor.Position.X - _dragOffsetX
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the TitlePanel release; a MouseUp on either panel resets the shared _isDragging
    ''' flag.
    ''' </summary>
    Private Sub EndDragFromSurface(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeysPanel.MouseUp
        _isDragging = False
    End Sub

    ''' <summary>
    ''' Uses the same start logic as StartDragFromPointer, so nothing is recorded while
    ''' _isDragEnabled is False and later moves leave the form in place. The offsets come from
    ''' Cursor.Position in screen coordinates rather than from e, whose coordinates are relative to
    ''' the panel.
    ''' </summary>
    Private Sub StartDragFromSurface(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeysPanel.MouseDown
        If _isDragEnabled = True Then
            _isDragging = True
            _dragOffsetX = Cursor.Position.X - Me.Left
            _dragOffsetY = Cursor.Position.Y - Me.Top
        End If
    End Sub

    ''' <summary>
    ''' Runs on every InputBox change: typing, each AppendKey handler and the load-time assignment
    ''' in FadeIn. The whole text is reconverted each time. outputEncoding 0 selects _office.sinhala
    ''' and any other value selects _singlishConverter.unicode, the same choice FadeIn makes.
    ''' </summary>
    Private Sub SyncTextToConverted(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputBox.TextChanged
        If Pencil.outputEncoding = 0 Then
            PreviewLabel.Text = _office.sinhala(InputBox.Text)
        Else
            PreviewLabel.Text = _singlishConverter.unicode(InputBox.Text)
        End If
        ' The raw, unconverted text is written back, so Pencil.displaySecondary matches InputBox
        ' after every change. Reopening the keyboard reloads it through FadeIn.
        Pencil.displaySecondary.Text = InputBox.Text

    End Sub

    ''' <summary>
    ''' Every AppendKey handler follows this pattern: it reads one entry from App.StringTable by a
    ''' fixed number and appends it at the end of InputBox, whatever the caret or selection.
    ''' AppendText also leaves the caret at the end. The append raises TextChanged, so
    ''' SyncTextToConverted refreshes the preview and Pencil.displaySecondary with no extra call
    ''' here.
    ''' </summary>
    Private Sub AppendKey01(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton01.Click
        InputBox.AppendText(App.StringTable.ReadString(40649))
    End Sub

    Private Sub AppendKey02(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton02.Click
        InputBox.AppendText(App.StringTable.ReadString(40652))
    End Sub

    Private Sub AppendKey03(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton03.Click
        InputBox.AppendText(App.StringTable.ReadString(40657))
    End Sub

    Private Sub AppendKey04(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton04.Click
        InputBox.AppendText(App.StringTable.ReadString(40662))
    End Sub

    Private Sub AppendKey05(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton05.Click
        ' The table numbers do not rise in key order. This key reads 19952 between neighbours in
        ' the 40000s, so each handler's number has to be checked on its own when a key is
        ' remapped.
        InputBox.AppendText(App.StringTable.ReadString(19952))
    End Sub

    Private Sub AppendKey06(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton06.Click
        InputBox.AppendText(App.StringTable.ReadString(40669))
    End Sub

    Private Sub AppendKey07(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton07.Click
        InputBox.AppendText(App.StringTable.ReadString(19514))
    End Sub

    Private Sub AppendKey08(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton08.Click
        InputBox.AppendText(App.StringTable.ReadString(40674))
    End Sub

    Private Sub AppendKey09(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton09.Click
        InputBox.AppendText(App.StringTable.ReadString(40679))
    End Sub

    Private Sub AppendKey10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton10.Click
        InputBox.AppendText(App.StringTable.ReadString(40686))
    End Sub

    Private Sub AppendKey11(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton11.Click
        InputBox.AppendText(App.StringTable.ReadString(40695))
    End Sub

    Private Sub AppendKey12(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton12.Click
        InputBox.AppendText(App.StringTable.ReadString(40702))
    End Sub

    Private Sub AppendKey13(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton13.Click
        InputBox.AppendText(App.StringTable.ReadString(40711))
    End Sub

    Private Sub AppendKey14(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton14.Click
        InputBox.AppendText(App.StringTable.ReadString(40714))
    End Sub

    Private Sub AppendKey15(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton15.Click
        InputBox.AppendText(App.StringTable.ReadString(40719))
    End Sub

    Private Sub AppendKey16(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton16.Click
        InputBox.AppendText(App.StringTable.ReadString(23486))
    End Sub

    Private Sub AppendKey17(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton17.Click
        InputBox.AppendText(App.StringTable.ReadString(40724))
    End Sub

    Private Sub AppendKey18(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton18.Click
        InputBox.AppendText(App.StringTable.ReadString(40729))
    End Sub

    Private Sub AppendKey19(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton19.Click
        ' Keys 19 and 20 read 1370 and 1376, the lowest numbers here. Changing what a key types
        ' means changing only the number passed in that key's handler.
        InputBox.AppendText(App.StringTable.ReadString(1370))
    End Sub

    Private Sub AppendKey20(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton20.Click
        InputBox.AppendText(App.StringTable.ReadString(1376))
    End Sub

    Private Sub AppendKey21(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton21.Click
        InputBox.AppendText(App.StringTable.ReadString(24185))
    End Sub

    Private Sub AppendKey22(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton22.Click
        InputBox.AppendText(App.StringTable.ReadString(40734))
    End Sub

    Private Sub AppendKey23(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton23.Click
        InputBox.AppendText(App.StringTable.ReadString(30608))
    End Sub

    ''' <summary>
    ''' From here on, handler numbers and button names differ: AppendKey24 handles KeyButton012,
    ''' AppendKey25 handles KeyButton013, and so on. The Handles clause, not the method name,
    ''' decides which button a handler serves, so find a key by its button name when editing it.
    ''' </summary>
    Private Sub AppendKey24(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton012.Click
        InputBox.AppendText(App.StringTable.ReadString(40741))
    End Sub

    Private Sub AppendKey25(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton013.Click
        InputBox.AppendText(App.StringTable.ReadString(40748))
    End Sub

    Private Sub AppendKey26(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton014.Click
        InputBox.AppendText(App.StringTable.ReadString(27216))
    End Sub

    Private Sub AppendKey27(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton022.Click
        InputBox.AppendText(App.StringTable.ReadString(40753))
    End Sub

    Private Sub AppendKey28(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton023.Click
        InputBox.AppendText(App.StringTable.ReadString(40760))
    End Sub

    Private Sub AppendKey29(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton024.Click
        InputBox.AppendText(App.StringTable.ReadString(40765))
    End Sub

    Private Sub AppendKey30(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton032.Click
        InputBox.AppendText(App.StringTable.ReadString(40772))
    End Sub

    Private Sub AppendKey31(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton033.Click
        InputBox.AppendText(App.StringTable.ReadString(40777))
    End Sub

    Private Sub AppendKey32(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton034.Click
        InputBox.AppendText(App.StringTable.ReadString(40782))
    End Sub

    Private Sub AppendKey33(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton042.Click
        InputBox.AppendText(App.StringTable.ReadString(40787))
    End Sub

    Private Sub AppendKey34(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton043.Click
        InputBox.AppendText(App.StringTable.ReadString(40792))
    End Sub

    Private Sub AppendKey35(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton044.Click
        InputBox.AppendText(App.StringTable.ReadString(40799))
    End Sub

    ''' <summary>
    ''' KeyButton052 reads 22560, another entry outside the run of 40000-range numbers around it.
    ''' </summary>
    Private Sub AppendKey36(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton052.Click
        InputBox.AppendText(App.StringTable.ReadString(22560))
    End Sub

    Private Sub AppendKey37(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton053.Click
        InputBox.AppendText(App.StringTable.ReadString(40804))
    End Sub

    Private Sub AppendKey38(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton054.Click
        InputBox.AppendText(App.StringTable.ReadString(40815))
    End Sub

    Private Sub AppendKey39(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton062.Click
        InputBox.AppendText(App.StringTable.ReadString(40820))
    End Sub

    Private Sub AppendKey40(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton063.Click
        InputBox.AppendText(App.StringTable.ReadString(40827))
    End Sub

    Private Sub AppendKey41(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton064.Click
        InputBox.AppendText(App.StringTable.ReadString(17948))
    End Sub

    Private Sub AppendKey42(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton072.Click
        InputBox.AppendText(App.StringTable.ReadString(40832))
    End Sub

    Private Sub AppendKey43(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton073.Click
        InputBox.AppendText(App.StringTable.ReadString(25273))
    End Sub

    Private Sub AppendKey44(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton074.Click
        InputBox.AppendText(App.StringTable.ReadString(40841))
    End Sub

    ''' <summary>
    ''' KeyButton082 reads 24439. Like every key, it appends the entry as it stands, with no space
    ''' or separator added.
    ''' </summary>
    Private Sub AppendKey45(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton082.Click
        InputBox.AppendText(App.StringTable.ReadString(24439))
    End Sub

    Private Sub AppendKey46(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton083.Click
        InputBox.AppendText(App.StringTable.ReadString(40846))
    End Sub

    Private Sub AppendKey47(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton084.Click
        InputBox.AppendText(App.StringTable.ReadString(40853))
    End Sub

    Private Sub AppendKey48(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton092.Click
        InputBox.AppendText(App.StringTable.ReadString(40860))
    End Sub

    Private Sub AppendKey49(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton093.Click
        InputBox.AppendText(App.StringTable.ReadString(40867))
    End Sub

    Private Sub AppendKey50(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton094.Click
        InputBox.AppendText(App.StringTable.ReadString(40876))
    End Sub

    Private Sub AppendKey51(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton102.Click
        InputBox.AppendText(App.StringTable.ReadString(26661))
    End Sub

    Private Sub AppendKey52(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton103.Click
        InputBox.AppendText(App.StringTable.ReadString(40883))
    End Sub

    Private Sub AppendKey53(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton104.Click
        InputBox.AppendText(App.StringTable.ReadString(27046))
    End Sub

    Private Sub AppendKey54(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton112.Click
        InputBox.AppendText(App.StringTable.ReadString(40888))
    End Sub

    Private Sub AppendKey55(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton113.Click
        InputBox.AppendText(App.StringTable.ReadString(40893))
    End Sub

    Private Sub AppendKey56(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton114.Click
        InputBox.AppendText(App.StringTable.ReadString(40900))
    End Sub

    Private Sub AppendKey57(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton122.Click
        InputBox.AppendText(App.StringTable.ReadString(40907))
    End Sub

    Private Sub AppendKey58(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton123.Click
        InputBox.AppendText(App.StringTable.ReadString(40912))
    End Sub

    Private Sub AppendKey59(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton124.Click
        InputBox.AppendText(App.StringTable.ReadString(40917))
    End Sub

    ''' <summary>
    ''' This last handler serves KeyButton132. Each key carries its own table number in its own
    ''' handler, so adding a key means adding a handler like this one, with a Handles clause naming
    ''' the new button.
    ''' </summary>
    Private Sub AppendKey60(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyButton132.Click
        InputBox.AppendText(App.StringTable.ReadString(40922))
    End Sub
End Class
