Partial Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BackPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents KeyButton013 As System.Windows.Forms.Button
    Friend WithEvents KeyButton024 As System.Windows.Forms.Button
    Friend WithEvents KeyButton034 As System.Windows.Forms.Button
    Friend WithEvents KeyButton043 As System.Windows.Forms.Button
    Friend WithEvents KeyButton053 As System.Windows.Forms.Button
    Friend WithEvents KeyButton063 As System.Windows.Forms.Button
    Friend WithEvents KeyButton073 As System.Windows.Forms.Button
    Friend WithEvents KeyButton082 As System.Windows.Forms.Button
    Friend WithEvents KeyButton092 As System.Windows.Forms.Button
    Friend WithEvents KeyButton104 As System.Windows.Forms.Button
    Friend WithEvents KeyButton112 As System.Windows.Forms.Button
    Friend WithEvents KeyButton12 As System.Windows.Forms.Button
    Friend WithEvents KeyButton134 As System.Windows.Forms.Button
    Friend WithEvents KeyButton143 As System.Windows.Forms.Button
    Friend WithEvents KeyButton15 As System.Windows.Forms.Button
    Friend WithEvents KeyButton162 As System.Windows.Forms.Button
    Friend WithEvents KeyButton173 As System.Windows.Forms.Button
End Class
