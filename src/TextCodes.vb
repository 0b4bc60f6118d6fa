Module TextCodes
    ' The mode label in pass-through mode, and the space after a word.
    Public Const PassThroughMode As String = "全"
    Public Const Space As String = " "

    ' Yansaya: hal and ya joined by a zero width joiner.
    Public Const HalYa As String = "්ය"
    Public Const Yansaya As String = "්" & ChrW(&H200D) & "ය"
    ' Rakaransaya: hal and ra joined.
    Public Const HalRa As String = "්ර"
    Public Const Rakaransaya As String = "්" & ChrW(&H200D) & "ර"
    ' Ka and ssa joined.
    Public Const KaHalSsa As String = "ක්ෂ"
    Public Const KaSsaJoined As String = "ක්" & ChrW(&H200D) & "ෂ"
    ' Ja and nya become the letter gnya.
    Public Const JaHalNya As String = "ජ්ඤ"
    Public Const Gnya As String = "ඥ"
    ' Da and dha as touching letters.
    Public Const DaHalDha As String = "ද්ධ"
    Public Const DaDhaJoined As String = "ද්" & ChrW(&H200D) & "ධ"

    ' FM Abhaya: ra takes the u sign as its own glyph.
    Public Const FmRaU As String = "rq"
    Public Const FmRaUGlyph As String = "re"
    ' FM Abhaya: ra with the uu sign.
    Public Const FmRaUu As String = "rQ"
    Public Const FmRaUuGlyph As String = "rE"
    ' FM Abhaya: hal and ra become the rakaransaya sign.
    Public Const FmHalRa As String = "ar"
    Public Const FmRakaransaya As String = "%"

    ' SendKeys escape: % is typed, not read as Alt.
    Public Const Percent As String = "%"
    Public Const PercentEscaped As String = "{%}"
    ' SendKeys escape: ^ is typed, not read as Ctrl.
    Public Const Caret As String = "^"
    Public Const CaretEscaped As String = "{^}"
    ' SendKeys escape: + is typed, not read as Shift.
    Public Const Plus As String = "+"
    Public Const PlusEscaped As String = "{+}"
End Module
