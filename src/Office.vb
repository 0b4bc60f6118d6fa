Partial Public Class Office
    ''' <summary>
    ''' Each tier name starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private businessTierName As String
    Private dataTierName As String
    Private userInterfaceTierName As String

    ' Singlish to the FM Abhaya (Wijesekara) codes.
    Public Function sinhala(text As String) As String
        Return ConvertSinglish.Convert(text, True)
    End Function
End Class
