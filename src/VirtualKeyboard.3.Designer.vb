Partial Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyButton01 As System.Windows.Forms.Button
    Friend WithEvents KeyButton023 As System.Windows.Forms.Button
    Friend WithEvents KeyButton03 As System.Windows.Forms.Button
    Friend WithEvents KeyButton04 As System.Windows.Forms.Button
    Friend WithEvents KeyButton054 As System.Windows.Forms.Button
    Friend WithEvents KeyButton062 As System.Windows.Forms.Button
    Friend WithEvents KeyButton074 As System.Windows.Forms.Button
    Friend WithEvents KeyButton083 As System.Windows.Forms.Button
    Friend WithEvents KeyButton093 As System.Windows.Forms.Button
    Friend WithEvents KeyButton102 As System.Windows.Forms.Button
    Friend WithEvents KeyButton11 As System.Windows.Forms.Button
    Friend WithEvents KeyPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents KeyButton124 As System.Windows.Forms.Button
    Friend WithEvents KeyButton132 As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents KeyButton14 As System.Windows.Forms.Button
    Friend WithEvents KeyButton154 As System.Windows.Forms.Button
    Friend WithEvents KeyButton163 As System.Windows.Forms.Button
    Friend WithEvents KeyButton174 As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents KeyButton18 As System.Windows.Forms.Button
    Friend WithEvents KeyButton193 As System.Windows.Forms.Button
End Class
