Partial Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyButton012 As Button
    Friend WithEvents KeyButton02 As Button
    Friend WithEvents KeyButton032 As Button
    Friend WithEvents KeyButton044 As Button
    Friend WithEvents KeyButton05 As Button
    Friend WithEvents KeyboardPanel As Panel
    Friend WithEvents KeyButton064 As Button
    Friend WithEvents KeyButton072 As Button
    Friend WithEvents KeyButton084 As Button
    Friend WithEvents KeyButton094 As Button
    Friend WithEvents KeyButton10 As Button
    Friend WithEvents KeyButton114 As Button
    Friend WithEvents KeyButton122 As Button
    Friend WithEvents KeyButton13 As Button
    Friend WithEvents KeyButton142 As Button
    Friend WithEvents KeyButton153 As Button
    Friend WithEvents KeyButton164 As Button
    Friend WithEvents KeyButton172 As Button
    Friend WithEvents KeyButton183 As Button
    Friend WithEvents KeyButton192 As Button
    Friend WithEvents KeyButton202 As Button
    Friend WithEvents KeyButton21 As Button
    Friend WithEvents KeyButton22 As Button
    Friend WithEvents KeyButton23 As Button
    Friend WithEvents StatusLabel1 As Label
    Friend WithEvents StatusLabel2 As Label
    Friend WithEvents StatusLabel3 As Label
    Friend WithEvents StatusLabel4 As Label
End Class
