Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Reflection

Public Class About2
    Private Const CS_DROPSHADOW = &H20000

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            'add shadow
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private Sub WebsiteLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://project.example/pencil/")
        Catch ex As Exception
            MessageBox.Show("No browser detected - Go to my software's page manually", "Oops")
        End Try
    End Sub

    'help translate pc
    Private Sub ProjectLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ProjectLink.LinkClicked
        Try
            System.Diagnostics.Process.Start("mailto:translations@mail.example?Subject=Pencil in your language")
        Catch ex As Exception
            MessageBox.Show("No mail program detected - Write to translations@mail.example manually", "Oops")
        End Try

    End Sub

    '////////////////////////////////////////////////////////////////////////////
    '                               positionner l'about---------------------

    'place the label in a proper position to your desktop
    Private Function GetTargetTop() As Integer
        Dim targetYPosition As Integer


        ' Top-align with Pencil when the primary screen has room below it; otherwise
        ' align the bottoms. Example: height 1080, Y 900 leaves 180 < 316, so the bottoms line up.
        If Screen.PrimaryScreen.Bounds.Height - Pencil.Location.Y > Me.Height Then
            targetYPosition = Pencil.Location.Y
        Else
            targetYPosition = Pencil.Location.Y + Pencil.Height - Me.Height

        End If

        Return targetYPosition
    End Function

    'this is the form load event handler procedure
    Private Sub About2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'get "secondary" screen to screen available
        ' Not enough room right of Pencil, so sit 5 px to its left. Example: width 1920,
        ' X 1500, width 300 leaves 120 < 512, so X = 1500 - 517 = 983.
        If (Screen.PrimaryScreen.Bounds.Width - (Pencil.Location.X + Pencil.Width) < Width) Then
            Me.Location = New Point(Pencil.Location.X - (Width + 5), GetTargetTop())
        Else
            Me.Location = New Point(Pencil.Location.X + Pencil.Width + 5, GetTargetTop())
        End If

        'show version number (that appear also in the assemblyinfo)
        VersionLabel.Text = Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()

        ' Shown here so the fade is visible. The loop blocks the UI thread, so Refresh repaints
        ' each step.
        Me.Show()
        Dim fade_with_time As Integer = 0
        ' 11 steps take opacity from 0 to 1.0, about 110 ms.
        Do
            Me.Opacity = fade_with_time / 10
            Me.Refresh()
            Thread.Sleep(10)
            fade_with_time = fade_with_time + 1
        Loop Until fade_with_time > 10

    End Sub

    'this is the form mouse click event handler procedure
    'if the form is clicked, then the form should close
    Private Sub About2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

        'fade transition
        Dim fade_off As Integer = 10
        ' Reverse of the fade-in: 1.0 down to 0, then close.
        Do
            Me.Opacity = fade_off / 10
            Me.Refresh()
            Thread.Sleep(10)
            fade_off = fade_off - 1
        Loop Until fade_off < 0

        Me.Close()
    End Sub


    Private Sub SiteButton_Click(sender As Object, e As System.EventArgs) Handles SiteButton.Click
        Try
            System.Diagnostics.Process.Start("http://wiki.project.example/wiki/Pencil")
        Catch ex As Exception
            MessageBox.Show("No browser detected - Go to my software's page manually", "Oops")
        End Try
    End Sub
End Class
