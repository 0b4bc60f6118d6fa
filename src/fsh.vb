' Flags of the program.
Module fsh
    Public checkMenu As Boolean
End Module
