Public Class ConvertSinglish

    ' Consonants: Singlish, Unicode, FM Abhaya code.
    Private Shared ReadOnly consonants As String(,) = {
        {"k", "ක", "l"}, {"kh", "ඛ", "L"}, {"g", "ග", "."}, {"gh", "ඝ", ">"}, {"ng", "ඟ", "`"},
        {"ch", "ච", "p"}, {"c", "ච", "p"}, {"chh", "ඡ", "P"}, {"j", "ජ", "c"}, {"jh", "ඣ", "C"},
        {"ny", "ඤ", "["}, {"t", "ට", "g"}, {"T", "ඨ", "G"}, {"th", "ත", ";"}, {"Th", "ථ", ":"},
        {"d", "ද", "o"}, {"dh", "ද", "o"}, {"D", "ඩ", "v"}, {"Dh", "ඪ", "V"}, {"n", "න", "k"},
        {"N", "ණ", "K"}, {"nd", "ඳ", "|"}, {"p", "ප", "m"}, {"ph", "ඵ", "M"}, {"f", "ෆ", "F"},
        {"b", "බ", "n"}, {"bh", "භ", "N"}, {"m", "ම", "u"}, {"mb", "ඹ", "U"}, {"y", "ය", "h"},
        {"r", "ර", "r"}, {"l", "ල", ","}, {"L", "ළ", "<"}, {"w", "ව", "j"}, {"v", "ව", "j"},
        {"s", "ස", "i"}, {"sh", "ශ", "Y"}, {"Sh", "ෂ", "I"}, {"h", "හ", "y"}}

    ' Vowels: Singlish, Unicode letter, Unicode sign, FM letter, FM sign before and after the consonant.
    Private Shared ReadOnly vowels As String(,) = {
        {"a", "අ", "", "w", "", ""}, {"aa", "ආ", "ා", "wd", "", "d"}, {"ae", "ඇ", "ැ", "we", "", "e"},
        {"aee", "ඈ", "ෑ", "wE", "", "E"}, {"i", "ඉ", "ි", "b", "", "s"}, {"ii", "ඊ", "ී", "B", "", "S"},
        {"u", "උ", "ු", "W", "", "q"}, {"uu", "ඌ", "ූ", "W!", "", "Q"}, {"e", "එ", "ෙ", "t", "f", ""},
        {"ee", "ඒ", "ේ", "ta", "f", "a"}, {"o", "ඔ", "ො", "T", "f", "d"}, {"oo", "ඕ", "ෝ", "T`", "f", "da"},
        {"ai", "ඓ", "ෛ", "ft", "ff", ""}, {"au", "ඖ", "ෞ", "T!", "f", "A"}}

    Public Function unicode(text As String) As String
        Return Convert(text, False)
    End Function

    ' Scans left to right, longest match first; fm picks the FM Abhaya codes.
    Friend Shared Function Convert(text As String, fm As Boolean) As String
        ' Row of the longest entry of the table that starts at position i, or -1.
        Dim find = Function(table As String(,), i As Integer) As Integer
                       Dim best = -1
                       For r = 0 To table.GetUpperBound(0)
                           Dim key = table(r, 0)
                           If String.CompareOrdinal(text, i, key, 0, key.Length) = 0 AndAlso
                               (best < 0 OrElse key.Length > table(best, 0).Length) Then best = r
                       Next
                       Return best
                   End Function

        Dim result As New System.Text.StringBuilder
        Dim pos = 0
        While pos < text.Length
            Dim c = find(consonants, pos)
            If text(pos) = "n"c AndAlso pos + 1 < text.Length AndAlso text(pos + 1) = "k"c Then
                ' n before k is the anusvara.
                result.Append(If(fm, "x", "ං"))
                pos += 1
            ElseIf c >= 0 Then
                pos += consonants(c, 0).Length
                Dim code = consonants(c, If(fm, 2, 1))
                Dim v = find(vowels, pos)
                If v < 0 Then
                    ' No vowel: the consonant takes the hal.
                    result.Append(code & If(fm, "a", "්"))
                Else
                    pos += vowels(v, 0).Length
                    result.Append(If(fm, vowels(v, 4) & code & vowels(v, 5), code & vowels(v, 2)))
                End If
            Else
                Dim v = find(vowels, pos)
                If v < 0 Then
                    result.Append(text(pos))
                    pos += 1
                Else
                    ' A vowel with no consonant before it is the independent letter.
                    result.Append(vowels(v, If(fm, 3, 1)))
                    pos += vowels(v, 0).Length
                End If
            End If
        End While
        Return result.ToString()
    End Function

End Class
