Partial Public Class Office
    ''' <summary>
    ''' Each tier name starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private businessTierName As String
    Private dataTierName As String
    Private userInterfaceTierName As String
End Class
