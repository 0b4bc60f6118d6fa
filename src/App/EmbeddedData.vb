Namespace Global.App
    ''' <summary>
    ''' Numbers of the program's own layout and start values, one offset and its value a line in
    ''' the embedded file EmbeddedData.txt.
    ''' </summary>
    Friend Module EmbeddedData
        ''' <summary>
        ''' Nothing until the first Read loads it.
        ''' </summary>
        Private _values As Dictionary(Of Integer, String)

        Private Function Read(ByVal offset As Integer) As String
            If _values Is Nothing Then
                Dim values As New Dictionary(Of Integer, String)
                Using reader As New IO.StreamReader(GetType(EmbeddedData).Assembly.GetManifestResourceStream("App.EmbeddedData.txt"))
                    Do While reader.Peek() >= 0
                        ' Text before the first space is the offset, the next part the value; a
                        ' repeated offset keeps its last value.
                        Dim parts() As String = reader.ReadLine().Split(" "c)
                        values(CInt(parts(0))) = parts(1)
                    Loop
                End Using
                ' Set only after every line has parsed, so a failed load leaves it Nothing and the
                ' next call reads the file again.
                _values = values
            End If
            ' An offset missing from the file throws KeyNotFoundException.
            Return _values(offset)
        End Function

        Public Function ReadInt32(ByVal offset As Integer) As Integer
            Return Integer.Parse(Read(offset), Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function ReadSingle(ByVal offset As Integer) As Single
            ' Invariant culture makes "1.5" parse the same under any regional setting.
            Return Single.Parse(Read(offset), Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function ReadDouble(ByVal offset As Integer) As Double
            Return Double.Parse(Read(offset), Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module
End Namespace
