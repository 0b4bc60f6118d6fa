''' <summary>
''' Fades the form in from fully transparent when it loads, and fades it out the same way before
''' closing it when Button1 is clicked.
''' </summary>
Public Class OfficeWord
    Private Sub OfficeWord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is shown before Load finishes so the fade-in is visible.
        Me.Show()
        For x = 0 To 10
            Me.Opacity = x / 10
            ' Sleep blocks the UI thread, so each step is repainted here explicitly.
            Me.Refresh()
            System.Threading.Thread.Sleep(15)
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For x = 10 To 0 Step -1
            Me.Opacity = x / 10
            System.Threading.Thread.Sleep(15)
        Next
        Me.Close()
    End Sub
End Class
