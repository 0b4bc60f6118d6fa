Public Class ConverterTests

    <Theory>
    <InlineData("amma", "අම්ම")>
    <InlineData("kiri", "කිරි")>
    <InlineData("gedara", "ගෙදර")>
    <InlineData("lankaawa", "ලංකාව")>
    <InlineData("shrii", "ශ්රී")>
    Public Sub UnicodeConvertsWords(singlish As String, expected As String)
        Assert.Equal(expected, New ConvertSinglish().unicode(singlish))
    End Sub

    <Theory>
    <InlineData("amma", "wuau")>
    <InlineData("kiri", "lsrs")>
    <InlineData("gedara", "f.or")>
    <InlineData("lankaawa", ",xldj")>
    <InlineData("shrii", "YarS")>
    Public Sub FmConvertsWords(singlish As String, expected As String)
        Assert.Equal(expected, New Office().sinhala(singlish))
    End Sub

    ' A bare consonant takes the hal.
    <Fact>
    Public Sub BareConsonantTakesHal()
        Assert.Equal("ක්", New ConvertSinglish().unicode("k"))
        Assert.Equal("la", New Office().sinhala("k"))
    End Sub

    ' A vowel at the start of a word or after a vowel is the independent letter.
    <Theory>
    <InlineData("ae", "ඇ", "we")>
    <InlineData("kiu", "කිඋ", "lsW")>
    Public Sub VowelWithoutConsonantIsIndependent(singlish As String, unicode As String, fm As String)
        Assert.Equal(unicode, New ConvertSinglish().unicode(singlish))
        Assert.Equal(fm, New Office().sinhala(singlish))
    End Sub

    ' The longest match wins, for consonants and for vowels.
    <Theory>
    <InlineData("kha", "ඛ", "L")>
    <InlineData("kaa", "කා", "ld")>
    Public Sub LongestMatchWins(singlish As String, unicode As String, fm As String)
        Assert.Equal(unicode, New ConvertSinglish().unicode(singlish))
        Assert.Equal(fm, New Office().sinhala(singlish))
    End Sub

    ' Digits, punctuation, spaces, line breaks and capitals with no rule pass through.
    <Fact>
    Public Sub UnknownCharactersPassThrough()
        Dim singlish = "ka 1," & vbCrLf & "Xa"
        Assert.Equal("ක 1," & vbCrLf & "Xඅ", New ConvertSinglish().unicode(singlish))
        Assert.Equal("l 1," & vbCrLf & "Xw", New Office().sinhala(singlish))
    End Sub

    ' FM writes the kombuva before the consonant, with the rest of the sign after it.
    <Fact>
    Public Sub FmKombuvaGoesBeforeConsonant()
        Assert.Equal("fld", New Office().sinhala("ko"))
    End Sub

End Class
