' A tool window with a drop shadow that fades in when loaded and fades out before closing. The
' mouse-down, move and up handlers share the grab offset and the drag flag, so the form can be
' dragged by its client area.
Imports System.Threading

Public Class KeymapTips

#Region "Class member"

  ''' <summary>
  ''' Window class style bit, ORed into CreateParams so the form is created with a drop shadow.
  ''' </summary>
  Private Const CS_DROPSHADOW As Integer = &H20000

  Protected Overrides ReadOnly Property CreateParams As CreateParams
    Get
      Dim cp As CreateParams = MyBase.CreateParams
      cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
      Return cp
    End Get
  End Property

#Region "Event handlers"

  Sub New()

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()

    ' InitializeComponent() 呼び出しの後で初期化を追加します。

  End Sub

  Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
    ' Steps opacity from 255/255 down to 128/255, about half, with 1 ms pauses, synchronously
    ' inside the click handler.
    For i As Integer = 255 To 128 Step -1
      Me.Opacity = i / 255
      Threading.Thread.Sleep(1)
    Next
    HintTextBox.Visible = False
    Me.Close()
  End Sub

  Private _isDragged As Boolean
  Private _dragEnabled As Boolean = True
  Private _baseX As Integer
  Private _baseY As Integer

  Private Sub KeymapTips_MouseDown(sender As Object, e As MouseEventArgs) Handles _
    Me.MouseDown

    If _dragEnabled Then
      _isDragged = True
      ' Cursor offset from the form's corner. For example, cursor X 500 and Left 420 give 80, so
      ' moving the cursor to 600 sets Left to 520.
      _baseX = Cursor.Position.X - Me.Left
      _baseY = Cursor.Position.Y - Me.Top
    End If
  End Sub

  Private Sub KeymapTips_MouseUp(sender As Object, e As MouseEventArgs) Handles _
    Me.MouseUp

    _isDragged = False
  End Sub

  Private Sub KeymapTips_MouseMove(sender As Object, e As MouseEventArgs) Handles _
    Me.MouseMove

    If _isDragged Then
      Me.Top = Cursor.Position.Y - _baseY
      Me.Left = Cursor.Position.X - _baseX
    End If
  End Sub

  Private Sub KeymapTips_Load(sender As Object, e As EventArgs) Handles _
        Me.Load

    ' Showing the form within Load makes it visible while the fade-in runs.
    Me.Show()

    For i As Integer = 128 To 255
      Me.Opacity = i / 255
      Refresh()
      Threading.Thread.Sleep(1)
    Next
    HintTextBox.Visible = True

    ' TopMost copies Pencil's setting once, at load only.
    If Pencil.TopMost = True Then
      Me.TopMost = True
    Else
      Me.TopMost = False
    End If

  End Sub

#End Region

#End Region

End Class
