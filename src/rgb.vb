Module rgb
    ' The mode label in pass-through mode, and the space after a word.
    Public Const 全 As String = "全"
    Public Const Space As String = " "

    ' Yansaya: hal and ya joined by a zero width joiner.
    Public Const long1 As String = "්ය"
    Public Const hal1 As String = "්" & ChrW(&H200D) & "ය"
    ' Rakaransaya: hal and ra joined.
    Public Const long2 As String = "්ර"
    Public Const hal2 As String = "්" & ChrW(&H200D) & "ර"
    ' Ka and ssa joined.
    Public Const long3 As String = "ක්ෂ"
    Public Const hal3 As String = "ක්" & ChrW(&H200D) & "ෂ"
    ' Ja and nya become the letter gnya.
    Public Const long4 As String = "ජ්ඤ"
    Public Const hal4 As String = "ඥ"
    ' Da and dha as touching letters.
    Public Const long5 As String = "ද්ධ"
    Public Const hal5 As String = "ද්" & ChrW(&H200D) & "ධ"

    ' FM Abhaya: ra takes the u sign as its own glyph.
    Public Const bk As String = "rq"
    Public Const dk As String = "re"
    ' FM Abhaya: ra with the uu sign.
    Public Const bkv As String = "rQ"
    Public Const dkv As String = "rE"
    ' FM Abhaya: hal and ra become the rakaransaya sign.
    Public Const famu As String = "ar"
    Public Const fabha As String = "%"

    ' SendKeys escape: % is typed, not read as Alt.
    Public Const f As String = "%"
    Public Const f2 As String = "{%}"
    ' SendKeys escape: ^ is typed, not read as Ctrl.
    Public Const famuu As String = "^"
    Public Const ababa As String = "{^}"
    ' SendKeys escape: + is typed, not read as Shift.
    Public Const fmu As String = "+"
    Public Const fmuu1 As String = "{+}"
End Module
