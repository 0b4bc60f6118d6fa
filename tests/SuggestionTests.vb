''' <summary>
''' Drives the suggestion bar by typing text, firing a tick, then reading back its six word slots,
''' so each check follows the order Fresh, Type, Tick, assert.
''' </summary>
Public Class SuggestionTests

    ''' <summary>
    ''' Keeps only visible slots in their fixed order, so hidden slots drop out instead of counting
    ''' as empty strings.
    ''' </summary>
    Private Shared Function Slots(ByVal bar As Pencil) As String()
        Return {bar.word11, bar.word22, bar.word33, bar.word44, bar.word55, bar.word66}.Where(Function(slot) slot.Visible).Select(Function(slot) slot.Text).ToArray()
    End Function

    ' A typed prefix fills the first slots with the matching words, in list order, up to numberOfWords.
    <Fact>
    Public Sub PrefixFillsTheSlotsInListOrder()
        Dim bar = Fresh()
        Type(bar, "am")
        Tick(bar)
        Assert.Equal({"අම්ම", "අම්මා", "අම්මාගෙ", "අමතක", "අමාරුයි", "අඹ"}, Slots(bar))
    End Sub

    <Fact>
    Public Sub NoMatchHidesEverySlot()
        Dim bar = Fresh()
        Type(bar, "am")
        Tick(bar)
        Type(bar, "q")
        Tick(bar)
        Assert.Empty(Slots(bar))
    End Sub

    <Fact>
    Public Sub AsciiModeReadsTheFmList()
        Dim bar = Fresh()
        ' Switching to the ASCII setting before typing makes the slots show FM-encoded words.
        bar.outputEncoding = My.Settings.ASCII
        Type(bar, "kiri")
        Tick(bar)
        Assert.Equal({"lsrs", "lsrsn;a"}, Slots(bar))
    End Sub

    <Fact>
    Public Sub ShorterListHidesTheSlotsLeftOver()
        Dim bar = Fresh()
        Type(bar, "am")
        Tick(bar)
        Type(bar, "m")
        Tick(bar)
        ' Only three words match, so slots four to six stay hidden.
        Assert.Equal({"අම්ම", "අම්මා", "අම්මාගෙ"}, Slots(bar))
    End Sub

End Class
