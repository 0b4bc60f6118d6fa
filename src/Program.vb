Module Program
    ' The program starts with the bar.
    Sub Main()
        Application.Run(My.Forms.Pencil)
    End Sub
End Module
