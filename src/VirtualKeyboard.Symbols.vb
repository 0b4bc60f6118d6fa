' Handles the symbol keys and hover help for the on-screen keyboard form. Each symbol button's
' Click handler passes one character to InsertSymbol. InsertSymbol writes into RichTextBox1 only
' when the text ends in a double-quote marker, optionally followed by an apostrophe, and it
' replaces that marker with the symbol. One Click handler passes an empty string down the same
' path, so it only strips the marker. The MouseMove handlers send a key title and a description,
' mostly through ShowHelp, into KeyNameLabel and help, so the panel describes the key the pointer
' last crossed.
Partial Public Class VirtualKeyboard
    Inherits Form

    ''' <summary>
    ''' Reuses InsertSymbol with an empty symbol, so it deletes a trailing double quote. A trailing
    ''' double quote plus apostrophe becomes just the apostrophe, so ab"' becomes ab'. Empty text,
    ''' or text with neither ending, is left as it is.
    ''' </summary>
    Private Sub OnBackspaceClick2(sender As Object, e As System.EventArgs) Handles Button96.Click
		InsertSymbol("")
	End Sub
	''' <summary>
	''' The double quote acts as a placeholder that the symbol must replace. When the text ends in
	''' neither form of the placeholder, the click is silently ignored, so this method never appends
	''' a symbol to text that lacks it.
	''' </summary>
	Private Sub InsertSymbol(ByVal symbol As String)
		' Guards the indexing below: with empty text, Length - 1 would be -1 and ElementAt would
		' throw.
		If RichTextBox1.Text <> "" Then
			' First form: the placeholder is the very last character, so x" with the degree key
			' gives x°.
			If RichTextBox1.Text.ElementAt(RichTextBox1.Text.Length - 1) = """" Then
				' Cuts only the final character and leaves everything before the quote untouched,
				' so the symbol lands exactly where the quote was.
				RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.Length - 1, 1)
				RichTextBox1.Text &= symbol
			ElseIf RichTextBox1.Text.Length > 1 AndAlso (RichTextBox1.Text.ElementAt(RichTextBox1.Text.Length - 2) = """" And RichTextBox1.Text.ElementAt(RichTextBox1.Text.Length - 1) = "'") Then
				' Both characters are removed and the apostrophe is put back after the symbol, so
				' it stays last: x"' with the caret key becomes x^'.
				RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.Length - 2, 2)
				RichTextBox1.Text &= symbol & "'"
			End If
		End If
	End Sub

	''' <summary>
	''' Each symbol key below is a one-line Click handler bound through Handles, which requires the
	''' button fields to be declared WithEvents. The only difference between the keys is the
	''' character they pass.
	''' </summary>
	Private Sub Button175_Click(sender As Object, e As System.EventArgs) Handles Button175.Click
		InsertSymbol("°")
	End Sub

	Private Sub Button174_Click(sender As Object, e As System.EventArgs) Handles Button174.Click
		InsertSymbol("^")
	End Sub

	Private Sub Button173_Click(sender As Object, e As System.EventArgs) Handles Button173.Click
		InsertSymbol("|")
	End Sub

	Private Sub Button134_Click(sender As Object, e As System.EventArgs) Handles Button134.Click
		InsertSymbol("?")
	End Sub

	Private Sub Button172_Click(sender As Object, e As System.EventArgs) Handles Button172.Click
		InsertSymbol("~")
	End Sub

	Private Sub Button79_Click(sender As Object, e As System.EventArgs) Handles Button79.Click
		InsertSymbol("#")
	End Sub

	Private Sub Button17_Click(sender As Object, e As System.EventArgs) Handles Button17.Click
		InsertSymbol("&")
	End Sub

	Private Sub Button170_Click(sender As Object, e As System.EventArgs) Handles Button170.Click
		InsertSymbol("±")
	End Sub

	''' <summary>
	''' Passes the minus-plus sign, distinct from the plus-minus sign on Button170. Non-ASCII
	''' characters follow the same placeholder rules as plain ones.
	''' </summary>
	Private Sub Button9_Click(sender As Object, e As System.EventArgs) Handles Button9.Click
		InsertSymbol("∓")
	End Sub

	Private Sub Button19_Click(sender As Object, e As System.EventArgs) Handles Button19.Click
		InsertSymbol("*")
	End Sub

	Private Sub Button20_Click(sender As Object, e As System.EventArgs) Handles Button20.Click
		InsertSymbol("$")
	End Sub

	''' <summary>
	''' Currency signs take the same path as every other symbol, with no extra checks.
	''' </summary>
	Private Sub Button165_Click(sender As Object, e As System.EventArgs) Handles Button165.Click
		InsertSymbol("€")
	End Sub

	Private Sub Button139_Click(sender As Object, e As System.EventArgs) Handles Button139.Click
		InsertSymbol("{")
	End Sub

	Private Sub Button166_Click(sender As Object, e As System.EventArgs) Handles Button166.Click
		InsertSymbol("£")
	End Sub

	Private Sub Button168_Click(sender As Object, e As System.EventArgs) Handles Button168.Click
		InsertSymbol("¥")
	End Sub

	Private Sub Button169_Click(sender As Object, e As System.EventArgs) Handles Button169.Click
		InsertSymbol("}")
	End Sub

	''' <summary>
	''' Last symbol handler. As with every key above, pressing it changes nothing unless the text
	''' ends in the placeholder.
	''' </summary>
	Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
		InsertSymbol("_")
	End Sub

    ''' <summary>
    ''' Shared by most hover handlers: the title shown is the button's own Text, so changing a key's
    ''' caption in the designer changes its help title too. Both labels are overwritten on every
    ''' call and nothing here clears them, so the panel keeps the last hovered key's text.
    ''' </summary>
    Private Sub ShowHelp(ByVal button As Button, ByVal text As String)
        KeyNameLabel.Text = button.Text
        help.Text = text
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer travels over a button, so these handlers
    ''' rewrite the same two labels many times per hover. Each call is only two assignments, which
    ''' keeps that cheap.
    ''' </summary>
    Private Sub Button140_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button140.MouseMove
        ShowHelp(Button140, "Swaps between the comma and period (decimal marker) in the number value.")
    End Sub

    Private Sub Button110_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button110.MouseMove
        ShowHelp(Button110, "Decreases the number.")
    End Sub

    Private Sub Button116_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button116.MouseMove
        ShowHelp(Button116, "Adds an exclamation mark. Where applicable, applies a factorial.")
    End Sub

    Private Sub Button115_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button115.MouseMove
        ShowHelp(Button115, "Increases the number.")
    End Sub

    Private Sub Button117_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button117.MouseMove
        ShowHelp(Button117, "The sine function.")
    End Sub

    Private Sub Button120_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button120.MouseMove
        ShowHelp(Button120, "The hyperbolic sine function.")
    End Sub

    Private Sub Button121_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button121.MouseMove
        ShowHelp(Button121, "The cosine function.")
    End Sub

    Private Sub Button123_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button123.MouseMove
        ShowHelp(Button123, "The hyperbolic cosine function.")
    End Sub

    Private Sub Button108_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button108.MouseMove
        ShowHelp(Button108, "The tangent function.")
    End Sub

    Private Sub Button109_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button109.MouseMove
        ShowHelp(Button109, "The hyperbolic tangent function.")
    End Sub

    Private Sub Button102_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button102.MouseMove
        ShowHelp(Button102, "The square root function. Where applicable, applies a square root.")
    End Sub

    Private Sub Button100_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button100.MouseMove
        ShowHelp(Button100, "Calculates the natural logarithm.")
    End Sub

    Private Sub Button104_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button104.MouseMove
        ShowHelp(Button104, "Calculates the reciprocal. Where applicable, calculates the reciprocal.")
    End Sub

	Private Sub Button94_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button94.MouseMove
		ShowHelp(Button94, "Where applicable, squares the number.")
	End Sub

	Private Sub Button97_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button97.MouseMove
		ShowHelp(Button97, "Calculates the natural exponential function with the number as the exponent.")
	End Sub

    Private Sub Button149_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button149.MouseMove
        ShowHelp(Button149, "Finds the nth root. Where a fraction is applicable, calculates the reciprocal.")
    End Sub

    Private Sub Button162_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button162.MouseMove
		ShowHelp(Button162, "Adds a percent sign. Where applicable, divides a number by 100")
	End Sub

    Private Sub Button8_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        ShowHelp(Button8, "Multiplies the number by a power of ten, a factor of a thousand.")
    End Sub

    ''' <summary>
    ''' Unlike the ShowHelp handlers, this one sets a fixed title instead of the button's caption,
    ''' so the title does not follow later caption edits.
    ''' </summary>
    Private Sub Button13_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        help.Text = "Multiplies the number by a factor of a thousand."
        KeyNameLabel.Text = "Kilo"
    End Sub

    ''' <summary>
    ''' Same fixed-title pattern as Button13, so editing this key's caption will not change the
    ''' title the help panel shows for it.
    ''' </summary>
    Private Sub Button11_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseMove
        help.Text = "Multiplies the number by a factor of a hundred."
        KeyNameLabel.Text = "Hecto"
    End Sub

    Private Sub Button16_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button16.MouseMove
        ShowHelp(Button16, "Multiplies the number by a factor of a million.")
    End Sub

    Private Sub Button7_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseMove
        ShowHelp(Button7, "Multiplies the number by a factor of a billion.")
    End Sub

    ''' <summary>
    ''' The description is looked up by number from App.StringTable instead of written inline.
    ''' Whatever that lookup returns goes into help unchanged.
    ''' </summary>
    Private Sub Button48_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button48.MouseMove
        ShowHelp(Button48, App.StringTable.ReadString(41147))
    End Sub

    Private Sub Button45_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button45.MouseMove
        ShowHelp(Button45, "Multiplies the number by a factor of a trillion.")
    End Sub

    Private Sub Button2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        ShowHelp(Button2, "Multiplies the number by a factor of a quadrillion.")
    End Sub

    Private Sub Button180_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button180.MouseMove
        ShowHelp(Button180, "Multiplies the number by a factor of a quintillion.")
    End Sub

    Private Sub Button177_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button177.MouseMove
        ShowHelp(Button177, "Multiplies the number by a factor of a sextillion.")
    End Sub


    ''' <summary>
    ''' Another table lookup, handled the same way as Button48.
    ''' </summary>
    Private Sub Button126_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button126.MouseMove
        ShowHelp(Button126, App.StringTable.ReadString(41194))
    End Sub

    ''' <summary>
    ''' From here on every handler has the same shape. Adding a key means adding one handler that
    ''' names the same button in both the Handles clause and the ShowHelp call; a mismatch would
    ''' show one button's caption while hovering another.
    ''' </summary>
    Private Sub Button84_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button84.MouseMove
        ShowHelp(Button84, "Multiplies the number by a factor of a tredecillion.")
    End Sub

    Private Sub Button86_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button86.MouseMove
        ShowHelp(Button86, "Multiplies the number by a factor of a vigintillion.")
    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        ShowHelp(Button1, "Multiplies the number by a factor of a duovigintillion.")
    End Sub

    Private Sub Button85_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button85.MouseMove
        ShowHelp(Button85, "Multiplies the number by a factor of a segvigintillion.")
    End Sub

    Private Sub Button87_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button87.MouseMove
        ShowHelp(Button87, "Multiplies the number by a factor of a quinvigintillion.")
    End Sub

    Private Sub Button89_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button89.MouseMove
        ShowHelp(Button89, "Multiplies the number by a factor of an octovigintillion.")
    End Sub

    Private Sub Button90_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button90.MouseMove
        ShowHelp(Button90, "Multiplies the number by a factor of a newtrigintillion.")
    End Sub

    Private Sub Button178_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button178.MouseMove
        ShowHelp(Button178, "Multiplies the number by a factor of a trigintillion.")
    End Sub

    Private Sub Button4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        ShowHelp(Button4, "Multiplies the number by a factor of a duotrigintillion.")
    End Sub

    Private Sub Button6_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove
        ShowHelp(Button6, "Multiplies the number by a factor of a segtrigintillion.")
    End Sub

    Private Sub Button88_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button88.MouseMove
        ShowHelp(Button88, "Multiplies the number by a factor of a quintrigintillion.")
    End Sub

    Private Sub Button91_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button91.MouseMove
        ShowHelp(Button91, "Multiplies the number by a factor of an octrigintillion.")
    End Sub

    Private Sub Button92_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button92.MouseMove
        ShowHelp(Button92, "Multiplies the number by a factor of a novemtrigintillion.")
    End Sub

    Private Sub Button163_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button163.MouseMove
        ShowHelp(Button163, "Multiplies the number by a factor of a quadragintillion.")
    End Sub

    Private Sub Button68_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button68.MouseMove
        ShowHelp(Button68, "Multiplies the number by a factor of a decmtrgntntllion.")
    End Sub

    Private Sub Button71_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button71.MouseMove
        ShowHelp(Button71, "Multiplies the number by a factor of a vngntqdrgntntllion.")
    End Sub

    Private Sub Button69_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button69.MouseMove
        ShowHelp(Button69, "Multiplies the number by a factor of a begintrgntqdrgntntllion.")
    End Sub

    Private Sub Button70_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button70.MouseMove
        ShowHelp(Button70, "Multiplies the number by a factor of a quntrgntsxtntllion.")
    End Sub

    Private Sub Button72_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button72.MouseMove
        ShowHelp(Button72, "Multiplies the number by a factor of an octgntsxtntllion.")
    End Sub

    Private Sub Button73_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button73.MouseMove
        ShowHelp(Button73, "Multiplies the number by a factor of a novmgntsxtntllion.")
    End Sub

    Private Sub Button74_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button74.MouseMove
        ' Last hover handler. A key with no MouseMove handler here leaves whatever text the
        ' previous hover wrote.
        ShowHelp(Button74, "Multiplies the number by a factor of a googol.")
    End Sub


End Class
