Partial Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyButton014 As System.Windows.Forms.Button
    Friend WithEvents KeyLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents KeyButton022 As System.Windows.Forms.Button
    Friend WithEvents KeyButton033 As System.Windows.Forms.Button
    Friend WithEvents KeyButton042 As System.Windows.Forms.Button
    Friend WithEvents KeyButton052 As System.Windows.Forms.Button
    Friend WithEvents KeyButton06 As System.Windows.Forms.Button
    Friend WithEvents KeyButton07 As System.Windows.Forms.Button
    Friend WithEvents KeyButton08 As System.Windows.Forms.Button
    Friend WithEvents KeyButton09 As System.Windows.Forms.Button
    Friend WithEvents KeyButton103 As System.Windows.Forms.Button
    Friend WithEvents KeyButton113 As System.Windows.Forms.Button
    Friend WithEvents KeyButton123 As System.Windows.Forms.Button
    Friend WithEvents KeyButton133 As System.Windows.Forms.Button
    Friend WithEvents KeyButton144 As System.Windows.Forms.Button
    Friend WithEvents KeyButton152 As System.Windows.Forms.Button
    Friend WithEvents KeyButton16 As System.Windows.Forms.Button
    Friend WithEvents KeyButton17 As System.Windows.Forms.Button
    Friend WithEvents KeyButton182 As System.Windows.Forms.Button
    Friend WithEvents KeyButton19 As System.Windows.Forms.Button
    Friend WithEvents KeyButton20 As System.Windows.Forms.Button
End Class
