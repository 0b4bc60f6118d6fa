''' <summary>
''' A borderless, drop-shadowed walkthrough window that the user drags by its body and steps through
''' six slide images. Each button click resets targetX and starts the timer. Timer ticks slide
''' Label1 out, swap in the next image and advance imageindex. After the last slide, the next click
''' fades the window out, closes it and opens Settings modally. Fades block the UI thread with
''' Thread.Sleep.
''' </summary>
Public Class LearnPencil
    Private dragEnabled As Boolean = True, dragging As Boolean, dragx As Integer, dragy As Integer
    ''' <summary>
    ''' Win32 class style that asks the window manager for a drop shadow; it is OR-ed into the class
    ''' style in CreateParams.
    ''' </summary>
    Private Const CS_DROPSHADOW = &H20000
    Private targetX As Integer = 0, imageindex As Integer = 0

    Private _images As Image() = New Image() _
    {
       App.Resources2.slide2,
       App.Resources2.slide3,
       App.Resources2.slide4,
       App.Resources2.slide5,
       App.Resources2.slide6,
       App.Resources2.slide7
    }

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private Sub LearnPencil_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If dragging = True Then
            Me.Top() = (Windows.Forms.Cursor.Position.Y - dragy)
            Me.Left() = (Windows.Forms.Cursor.Position.X - dragx)
        End If
    End Sub

    Private Sub LearnPencil_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        dragging = False
    End Sub

    Private Sub LearnPencil_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If dragEnabled = True Then
            dragging = True
            ' Offset from the form's top-left corner to the cursor, kept constant by MouseMove so
            ' the form follows without jumping.
            dragx = (Windows.Forms.Cursor.Position.X - Me.Left())
            dragy = (Windows.Forms.Cursor.Position.Y - Me.Top())
        End If
    End Sub

    ''' <summary>
    ''' Show the form and fade it in.
    ''' </summary>
    Private Sub LearnPencil_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Show()
        ' Opacity climbs 0 to 0.8 in 41 steps of 0.02, about 410 ms of sleeping before Load
        ' returns.
        For i As Integer = 0 To 800 Step 20
            Opacity = i / 1000
            Me.Refresh()
            Threading.Thread.Sleep(10)
        Next

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If imageindex < _images.Length Then
            targetX = 0
            Timer1.Start()
        Else
            For j As Integer = 1000 To 0 Step -20
                Opacity = j / 1000
                Threading.Thread.Sleep(30)
            Next
            Me.Close()
            Me.Visible = False
            Settings.ShowDialog()

        End If
        ' imageindex only grows in the later tick, so with six slides this fires on the click
        ' where it is still 5.
        If imageindex = _images.Length - 1 Then Button1.Text = "Finish"
    End Sub

    ''' <summary>
    ''' Two phases. While targetX is 0 the slide steps 200 px right until past 0, then the next
    ''' image is loaded at 510 with 550 as target. From -7 that runs 193, swap, 510, 710.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' After the second phase (X 710, target 550) neither branch matches, so ticks do nothing
        ' until the next click resets targetX.
        If Label1.Location.X < targetX Then
            Label1.Location = New Point(Label1.Location.X + 200, Label1.Location.Y)
        ElseIf targetX = 0 And Label1.Location.X > targetX Then
            Timer1.Stop()
            Label1.Image = _images(imageindex)
            Label1.Location = New Point(510, Label1.Location.Y)
            targetX = 550
            Timer1.Start()
            imageindex += 1
        End If
    End Sub
End Class
