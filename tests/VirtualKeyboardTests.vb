Public Class VirtualKeyboardTests
    Implements IDisposable

    Private ReadOnly vk As VirtualKeyboard

    ' Opened from the bar's keyboard button, as the program opens it.
    Public Sub New()
        Raise(Shown().btnKeyboard, "OnClick", EventArgs.Empty)
        vk = My.Forms.VirtualKeyboard
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        vk.Close()
    End Sub

    ' A key typed into the box shows its Sinhala in the preview and reaches the bar's buffer.
    <Fact>
    Public Sub TypedKeyShowsPreviewAndReachesBar()
        My.Forms.Pencil.outputEncoding = My.Settings.Unicode
        vk.InputBox.Text = "amma"
        Assert.Equal("අම්ම", vk.PreviewLabel.Text)
        Assert.Equal("amma", My.Forms.Pencil.displaySecondary.Text)
    End Sub

    ' A symbol key fills a pending " placeholder, keeping a closing '; with none, nothing changes.
    <Theory>
    <InlineData("12""", "12°")>
    <InlineData("12""'", "12°'")>
    <InlineData("12", "12")>
    Public Sub SymbolKeyFillsPlaceholder(text As String, expected As String)
        vk.RichTextBox1.Text = text
        vk.Button175.PerformClick()
        Assert.Equal(expected, vk.RichTextBox1.Text)
    End Sub

    ' Backspace takes the last letter off, and leaves an empty box alone.
    <Theory>
    <InlineData("amma", "amm")>
    <InlineData("", "")>
    Public Sub BackspaceDeletesLastLetter(text As String, expected As String)
        vk.InputBox.Text = text
        vk.BackspaceButton.PerformClick()
        Assert.Equal(expected, vk.InputBox.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesBoxAndBar()
        vk.InputBox.Text = "amma"
        My.Forms.Pencil.txtMain.Text = "අම්ම"
        vk.ClearButton.PerformClick()
        Assert.Equal("", vk.InputBox.Text)
        Assert.Equal("", My.Forms.Pencil.displaySecondary.Text)
        Assert.Equal("", My.Forms.Pencil.modeIndicator.Text)
        Assert.Equal("", My.Forms.Pencil.txtMain.Text)
    End Sub

End Class
