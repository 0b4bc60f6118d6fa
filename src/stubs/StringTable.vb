' Stand-in for the program's hidden string table, which is not part of this project: every
' entry reads as empty text.
Namespace Global.App
    Friend Module StringTable
        Public Function ReadString(ByVal offset As Integer) As String
            Return ""
        End Function
    End Module
End Namespace
