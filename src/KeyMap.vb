' A popup placed next to the Pencil form. On load it places itself above or below Pencil, fades
' in, and copies Pencil's TopMost setting. The user can drag it by its body, and the drag handlers
' share isDrag, px and py. It fades out and closes from its exit button.
Imports System.Threading

Public Class KeyMap

#Region "Fields"

    Private Const CS_DROPSHADOW As Integer = &H20000 ' Class style that draws a shadow under the window.
    Private dragEnabled As Boolean = True
    Dim isDrag As Boolean
    Dim px As Integer
    Dim py As Integer

#End Region

#Region "Custom Methods"

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get

            ' Get the existing creation parameters.
            Dim _cp As CreateParams = MyBase.CreateParams

            ' Add our class style to the creation parameter.
            _cp.ClassStyle = _cp.ClassStyle Or CS_DROPSHADOW

            ' Return the created parameters.
            Return _cp
        End Get
    End Property

    Private Sub fadeOutBox(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        ' Opacity steps from 10/20 = 0.5 down to 0 in 11 steps of 20 ms, blocking the UI thread
        ' for about 220 ms.
        For startOpacity As Integer = 10 To 0 Step -1
            Me.Opacity = startOpacity / 20
            Thread.Sleep(20)
        Next
        DetailsTextBox.Visible = False
        Me.Close()
    End Sub

    Public Sub startPos()

        ' When Pencil's top is lower than this form's width, the form goes above Pencil with a 10
        ' px gap; otherwise it goes 10 px below Pencil's bottom edge.
        If Pencil.Location.Y > Me.Width Then
            Me.Location = New Point(Pencil.Location.X, Pencil.Location.Y - (Me.Height + 10))
        Else
            Me.Location = New Point(Pencil.Location.X, Pencil.Location.Y + Pencil.Height + 10)
        End If
    End Sub

    Private Sub fadeInBox(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        startPos()
        Me.Show()
        ' Opacity rises from 0 to 0.5, so the form stays half transparent; Refresh repaints each
        ' step because Sleep blocks painting.
        For startOpacity As Integer = 0 To 10
            Me.Opacity = startOpacity / 20
            Me.Refresh()

            Thread.Sleep(20)
        Next
        DetailsTextBox.Visible = True


        If Pencil.TopMost Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

#End Region


    Private Sub KeyMap_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If dragEnabled = True Then
            isDrag = True
            ' This stores the cursor's offset from the form's corner: Left 100 with the cursor at
            ' 130 gives px 30.
            px = Cursor.Position.X - Me.Left
            py = Cursor.Position.Y - Me.Top

        End If
    End Sub

    Private Sub KeyMap_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        isDrag = False
    End Sub

    Private Sub KeyMap_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If isDrag Then
            ' Keeping that offset makes the form follow the cursor: a cursor at X 200 gives Left
            ' 170.
            Me.Top = Cursor.Position.Y - py
            Me.Left = Cursor.Position.X - px
        End If
    End Sub

    Private Sub showKeyMaps(sender As System.Object, e As System.EventArgs) Handles SettingsButton.Click
        ' These are set before the modal ShowDialog call so the dialog opens with the keymap panel
        ' already shown.
        Settings.KeyMapPanel.Visible = True
        Settings.FirstButton.Text = "Define Keymap"
        Settings.ShowDialog()


    End Sub

End Class
