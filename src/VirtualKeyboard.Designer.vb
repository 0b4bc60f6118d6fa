Partial Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitlePanel = New System.Windows.Forms.Panel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.InputBox = New System.Windows.Forms.TextBox()
        Me.PreviewLabel = New System.Windows.Forms.Label()
        Me.KeysPanel = New System.Windows.Forms.Panel()
        Me.MainPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.KeyLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.KeyButton01 = New System.Windows.Forms.Button()
        Me.KeyButton02 = New System.Windows.Forms.Button()
        Me.KeyButton03 = New System.Windows.Forms.Button()
        Me.KeyButton04 = New System.Windows.Forms.Button()
        Me.KeyButton05 = New System.Windows.Forms.Button()
        Me.KeyButton06 = New System.Windows.Forms.Button()
        Me.KeyButton07 = New System.Windows.Forms.Button()
        Me.KeyButton08 = New System.Windows.Forms.Button()
        Me.KeyButton09 = New System.Windows.Forms.Button()
        Me.KeyButton10 = New System.Windows.Forms.Button()
        Me.KeyButton11 = New System.Windows.Forms.Button()
        Me.KeyButton12 = New System.Windows.Forms.Button()
        Me.KeyButton13 = New System.Windows.Forms.Button()
        Me.KeyButton14 = New System.Windows.Forms.Button()
        Me.KeyButton15 = New System.Windows.Forms.Button()
        Me.KeyButton16 = New System.Windows.Forms.Button()
        Me.KeyButton17 = New System.Windows.Forms.Button()
        Me.KeyButton18 = New System.Windows.Forms.Button()
        Me.KeyButton19 = New System.Windows.Forms.Button()
        Me.KeyButton20 = New System.Windows.Forms.Button()
        Me.KeyButton21 = New System.Windows.Forms.Button()
        Me.KeyButton22 = New System.Windows.Forms.Button()
        Me.KeyButton23 = New System.Windows.Forms.Button()
        Me.KeyButton012 = New System.Windows.Forms.Button()
        Me.KeyButton013 = New System.Windows.Forms.Button()
        Me.KeyButton014 = New System.Windows.Forms.Button()
        Me.KeyButton022 = New System.Windows.Forms.Button()
        Me.KeyButton023 = New System.Windows.Forms.Button()
        Me.KeyButton024 = New System.Windows.Forms.Button()
        Me.KeyButton032 = New System.Windows.Forms.Button()
        Me.KeyButton033 = New System.Windows.Forms.Button()
        Me.KeyButton034 = New System.Windows.Forms.Button()
        Me.KeyButton042 = New System.Windows.Forms.Button()
        Me.KeyButton043 = New System.Windows.Forms.Button()
        Me.KeyButton044 = New System.Windows.Forms.Button()
        Me.KeyButton052 = New System.Windows.Forms.Button()
        Me.KeyButton053 = New System.Windows.Forms.Button()
        Me.KeyButton054 = New System.Windows.Forms.Button()
        Me.KeyButton062 = New System.Windows.Forms.Button()
        Me.KeyButton063 = New System.Windows.Forms.Button()
        Me.KeyButton064 = New System.Windows.Forms.Button()
        Me.KeyButton072 = New System.Windows.Forms.Button()
        Me.KeyButton073 = New System.Windows.Forms.Button()
        Me.KeyButton074 = New System.Windows.Forms.Button()
        Me.KeyButton082 = New System.Windows.Forms.Button()
        Me.KeyButton083 = New System.Windows.Forms.Button()
        Me.KeyButton084 = New System.Windows.Forms.Button()
        Me.KeyButton092 = New System.Windows.Forms.Button()
        Me.KeyButton093 = New System.Windows.Forms.Button()
        Me.KeyButton094 = New System.Windows.Forms.Button()
        Me.KeyButton102 = New System.Windows.Forms.Button()
        Me.KeyButton103 = New System.Windows.Forms.Button()
        Me.KeyButton104 = New System.Windows.Forms.Button()
        Me.KeyButton112 = New System.Windows.Forms.Button()
        Me.KeyButton113 = New System.Windows.Forms.Button()
        Me.KeyButton114 = New System.Windows.Forms.Button()
        Me.KeyButton122 = New System.Windows.Forms.Button()
        Me.KeyButton123 = New System.Windows.Forms.Button()
        Me.KeyButton124 = New System.Windows.Forms.Button()
        Me.KeyButton132 = New System.Windows.Forms.Button()
        Me.KeyPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.VirtualKey1 = New System.Windows.Forms.Button()
        Me.VirtualKey2 = New System.Windows.Forms.Button()
        Me.VirtualKey3 = New System.Windows.Forms.Button()
        Me.VirtualKey4 = New System.Windows.Forms.Button()
        Me.VirtualKey5 = New System.Windows.Forms.Button()
        Me.VirtualKey6 = New System.Windows.Forms.Button()
        Me.VirtualKey7 = New System.Windows.Forms.Button()
        Me.VirtualKey8 = New System.Windows.Forms.Button()
        Me.VirtualKey9 = New System.Windows.Forms.Button()
        Me.VirtualKey10 = New System.Windows.Forms.Button()
        Me.VirtualKey11 = New System.Windows.Forms.Button()
        Me.BackPanel = New System.Windows.Forms.Panel()
        Me.BackspaceButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.ButtonsPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.KeyNameLabel = New System.Windows.Forms.Label()
        Me.help = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TitlePanel
        '
        Me.TitlePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.CloseButton, Me.FirstLabel, Me.SecondLabel})
        Me.TitlePanel.Name = "TitlePanel"
        Me.TitlePanel.Size = New System.Drawing.Size(740, 24)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(716, 0)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(24, 24)
        Me.CloseButton.Text = "X"
        '
        'FirstLabel
        '
        Me.FirstLabel.Location = New System.Drawing.Point(4, 4)
        Me.FirstLabel.Name = "FirstLabel"
        Me.FirstLabel.AutoSize = True
        '
        'SecondLabel
        '
        Me.SecondLabel.Location = New System.Drawing.Point(350, 4)
        Me.SecondLabel.Name = "SecondLabel"
        Me.SecondLabel.AutoSize = True
        '
        'InputBox
        '
        Me.InputBox.Location = New System.Drawing.Point(4, 28)
        Me.InputBox.Name = "InputBox"
        Me.InputBox.Size = New System.Drawing.Size(732, 20)
        '
        'PreviewLabel
        '
        Me.PreviewLabel.Location = New System.Drawing.Point(4, 52)
        Me.PreviewLabel.Name = "PreviewLabel"
        Me.PreviewLabel.Size = New System.Drawing.Size(732, 30)
        '
        'KeysPanel
        '
        Me.KeysPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.MainPanel})
        Me.KeysPanel.Location = New System.Drawing.Point(0, 86)
        Me.KeysPanel.Name = "KeysPanel"
        Me.KeysPanel.Size = New System.Drawing.Size(740, 480)
        '
        'MainPanel
        '
        Me.MainPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.KeyLayoutPanel, Me.KeyPanel, Me.BackPanel, Me.ButtonsPanel, Me.KeyboardPanel})
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(740, 470)
        '
        'KeyLayoutPanel
        '
        Me.KeyLayoutPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.KeyButton01, Me.KeyButton02, Me.KeyButton03, Me.KeyButton04, Me.KeyButton05, Me.KeyButton06, Me.KeyButton07, Me.KeyButton08, Me.KeyButton09, Me.KeyButton10, Me.KeyButton11, Me.KeyButton12, Me.KeyButton13, Me.KeyButton14, Me.KeyButton15, Me.KeyButton16, Me.KeyButton17, Me.KeyButton18, Me.KeyButton19, Me.KeyButton20, Me.KeyButton21, Me.KeyButton22, Me.KeyButton23, Me.KeyButton012, Me.KeyButton013, Me.KeyButton014, Me.KeyButton022, Me.KeyButton023, Me.KeyButton024, Me.KeyButton032, Me.KeyButton033, Me.KeyButton034, Me.KeyButton042, Me.KeyButton043, Me.KeyButton044, Me.KeyButton052, Me.KeyButton053, Me.KeyButton054, Me.KeyButton062, Me.KeyButton063, Me.KeyButton064, Me.KeyButton072, Me.KeyButton073, Me.KeyButton074, Me.KeyButton082, Me.KeyButton083, Me.KeyButton084, Me.KeyButton092, Me.KeyButton093, Me.KeyButton094, Me.KeyButton102, Me.KeyButton103, Me.KeyButton104, Me.KeyButton112, Me.KeyButton113, Me.KeyButton114, Me.KeyButton122, Me.KeyButton123, Me.KeyButton124, Me.KeyButton132})
        Me.KeyLayoutPanel.Name = "KeyLayoutPanel"
        Me.KeyLayoutPanel.Size = New System.Drawing.Size(736, 136)
        '
        'KeyButton01
        '
        Me.KeyButton01.Name = "KeyButton01"
        Me.KeyButton01.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton01.Text = "a"
        '
        'KeyButton02
        '
        Me.KeyButton02.Name = "KeyButton02"
        Me.KeyButton02.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton02.Text = "aa"
        '
        'KeyButton03
        '
        Me.KeyButton03.Name = "KeyButton03"
        Me.KeyButton03.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton03.Text = "ae"
        '
        'KeyButton04
        '
        Me.KeyButton04.Name = "KeyButton04"
        Me.KeyButton04.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton04.Text = "aee"
        '
        'KeyButton05
        '
        Me.KeyButton05.Name = "KeyButton05"
        Me.KeyButton05.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton05.Text = "i"
        '
        'KeyButton06
        '
        Me.KeyButton06.Name = "KeyButton06"
        Me.KeyButton06.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton06.Text = "ii"
        '
        'KeyButton07
        '
        Me.KeyButton07.Name = "KeyButton07"
        Me.KeyButton07.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton07.Text = "u"
        '
        'KeyButton08
        '
        Me.KeyButton08.Name = "KeyButton08"
        Me.KeyButton08.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton08.Text = "uu"
        '
        'KeyButton09
        '
        Me.KeyButton09.Name = "KeyButton09"
        Me.KeyButton09.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton09.Text = "ru"
        '
        'KeyButton10
        '
        Me.KeyButton10.Name = "KeyButton10"
        Me.KeyButton10.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton10.Text = "ruu"
        '
        'KeyButton11
        '
        Me.KeyButton11.Name = "KeyButton11"
        Me.KeyButton11.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton11.Text = "lu"
        '
        'KeyButton12
        '
        Me.KeyButton12.Name = "KeyButton12"
        Me.KeyButton12.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton12.Text = "luu"
        '
        'KeyButton13
        '
        Me.KeyButton13.Name = "KeyButton13"
        Me.KeyButton13.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton13.Text = "e"
        '
        'KeyButton14
        '
        Me.KeyButton14.Name = "KeyButton14"
        Me.KeyButton14.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton14.Text = "ee"
        '
        'KeyButton15
        '
        Me.KeyButton15.Name = "KeyButton15"
        Me.KeyButton15.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton15.Text = "ai"
        '
        'KeyButton16
        '
        Me.KeyButton16.Name = "KeyButton16"
        Me.KeyButton16.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton16.Text = "o"
        '
        'KeyButton17
        '
        Me.KeyButton17.Name = "KeyButton17"
        Me.KeyButton17.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton17.Text = "oo"
        '
        'KeyButton18
        '
        Me.KeyButton18.Name = "KeyButton18"
        Me.KeyButton18.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton18.Text = "au"
        '
        'KeyButton19
        '
        Me.KeyButton19.Name = "KeyButton19"
        Me.KeyButton19.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton19.Text = "x"
        '
        'KeyButton20
        '
        Me.KeyButton20.Name = "KeyButton20"
        Me.KeyButton20.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton20.Text = "H"
        '
        'KeyButton21
        '
        Me.KeyButton21.Name = "KeyButton21"
        Me.KeyButton21.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton21.Text = "k"
        '
        'KeyButton22
        '
        Me.KeyButton22.Name = "KeyButton22"
        Me.KeyButton22.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton22.Text = "kh"
        '
        'KeyButton23
        '
        Me.KeyButton23.Name = "KeyButton23"
        Me.KeyButton23.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton23.Text = "g"
        '
        'KeyButton012
        '
        Me.KeyButton012.Name = "KeyButton012"
        Me.KeyButton012.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton012.Text = "gh"
        '
        'KeyButton013
        '
        Me.KeyButton013.Name = "KeyButton013"
        Me.KeyButton013.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton013.Text = "ng"
        '
        'KeyButton014
        '
        Me.KeyButton014.Name = "KeyButton014"
        Me.KeyButton014.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton014.Text = "ch"
        '
        'KeyButton022
        '
        Me.KeyButton022.Name = "KeyButton022"
        Me.KeyButton022.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton022.Text = "chh"
        '
        'KeyButton023
        '
        Me.KeyButton023.Name = "KeyButton023"
        Me.KeyButton023.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton023.Text = "j"
        '
        'KeyButton024
        '
        Me.KeyButton024.Name = "KeyButton024"
        Me.KeyButton024.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton024.Text = "jh"
        '
        'KeyButton032
        '
        Me.KeyButton032.Name = "KeyButton032"
        Me.KeyButton032.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton032.Text = "ny"
        '
        'KeyButton033
        '
        Me.KeyButton033.Name = "KeyButton033"
        Me.KeyButton033.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton033.Text = "gn"
        '
        'KeyButton034
        '
        Me.KeyButton034.Name = "KeyButton034"
        Me.KeyButton034.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton034.Text = "t"
        '
        'KeyButton042
        '
        Me.KeyButton042.Name = "KeyButton042"
        Me.KeyButton042.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton042.Text = "T"
        '
        'KeyButton043
        '
        Me.KeyButton043.Name = "KeyButton043"
        Me.KeyButton043.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton043.Text = "D"
        '
        'KeyButton044
        '
        Me.KeyButton044.Name = "KeyButton044"
        Me.KeyButton044.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton044.Text = "Dh"
        '
        'KeyButton052
        '
        Me.KeyButton052.Name = "KeyButton052"
        Me.KeyButton052.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton052.Text = "N"
        '
        'KeyButton053
        '
        Me.KeyButton053.Name = "KeyButton053"
        Me.KeyButton053.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton053.Text = "th"
        '
        'KeyButton054
        '
        Me.KeyButton054.Name = "KeyButton054"
        Me.KeyButton054.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton054.Text = "Th"
        '
        'KeyButton062
        '
        Me.KeyButton062.Name = "KeyButton062"
        Me.KeyButton062.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton062.Text = "d"
        '
        'KeyButton063
        '
        Me.KeyButton063.Name = "KeyButton063"
        Me.KeyButton063.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton063.Text = "dh"
        '
        'KeyButton064
        '
        Me.KeyButton064.Name = "KeyButton064"
        Me.KeyButton064.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton064.Text = "n"
        '
        'KeyButton072
        '
        Me.KeyButton072.Name = "KeyButton072"
        Me.KeyButton072.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton072.Text = "nd"
        '
        'KeyButton073
        '
        Me.KeyButton073.Name = "KeyButton073"
        Me.KeyButton073.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton073.Text = "p"
        '
        'KeyButton074
        '
        Me.KeyButton074.Name = "KeyButton074"
        Me.KeyButton074.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton074.Text = "ph"
        '
        'KeyButton082
        '
        Me.KeyButton082.Name = "KeyButton082"
        Me.KeyButton082.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton082.Text = "b"
        '
        'KeyButton083
        '
        Me.KeyButton083.Name = "KeyButton083"
        Me.KeyButton083.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton083.Text = "bh"
        '
        'KeyButton084
        '
        Me.KeyButton084.Name = "KeyButton084"
        Me.KeyButton084.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton084.Text = "m"
        '
        'KeyButton092
        '
        Me.KeyButton092.Name = "KeyButton092"
        Me.KeyButton092.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton092.Text = "mb"
        '
        'KeyButton093
        '
        Me.KeyButton093.Name = "KeyButton093"
        Me.KeyButton093.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton093.Text = "y"
        '
        'KeyButton094
        '
        Me.KeyButton094.Name = "KeyButton094"
        Me.KeyButton094.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton094.Text = "r"
        '
        'KeyButton102
        '
        Me.KeyButton102.Name = "KeyButton102"
        Me.KeyButton102.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton102.Text = "l"
        '
        'KeyButton103
        '
        Me.KeyButton103.Name = "KeyButton103"
        Me.KeyButton103.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton103.Text = "w"
        '
        'KeyButton104
        '
        Me.KeyButton104.Name = "KeyButton104"
        Me.KeyButton104.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton104.Text = "v"
        '
        'KeyButton112
        '
        Me.KeyButton112.Name = "KeyButton112"
        Me.KeyButton112.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton112.Text = "sh"
        '
        'KeyButton113
        '
        Me.KeyButton113.Name = "KeyButton113"
        Me.KeyButton113.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton113.Text = "Sh"
        '
        'KeyButton114
        '
        Me.KeyButton114.Name = "KeyButton114"
        Me.KeyButton114.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton114.Text = "s"
        '
        'KeyButton122
        '
        Me.KeyButton122.Name = "KeyButton122"
        Me.KeyButton122.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton122.Text = "h"
        '
        'KeyButton123
        '
        Me.KeyButton123.Name = "KeyButton123"
        Me.KeyButton123.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton123.Text = "L"
        '
        'KeyButton124
        '
        Me.KeyButton124.Name = "KeyButton124"
        Me.KeyButton124.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton124.Text = "f"
        '
        'KeyButton132
        '
        Me.KeyButton132.Name = "KeyButton132"
        Me.KeyButton132.Size = New System.Drawing.Size(40, 28)
        Me.KeyButton132.Text = "ksh"
        '
        'KeyPanel
        '
        Me.KeyPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.VirtualKey1, Me.VirtualKey2, Me.VirtualKey3, Me.VirtualKey4, Me.VirtualKey5, Me.VirtualKey6, Me.VirtualKey7, Me.VirtualKey8, Me.VirtualKey9, Me.VirtualKey10, Me.VirtualKey11})
        Me.KeyPanel.Name = "KeyPanel"
        Me.KeyPanel.Size = New System.Drawing.Size(520, 34)
        '
        'VirtualKey1
        '
        Me.VirtualKey1.Name = "VirtualKey1"
        Me.VirtualKey1.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey1.Text = "aa"
        '
        'VirtualKey2
        '
        Me.VirtualKey2.Name = "VirtualKey2"
        Me.VirtualKey2.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey2.Text = "ae"
        '
        'VirtualKey3
        '
        Me.VirtualKey3.Name = "VirtualKey3"
        Me.VirtualKey3.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey3.Text = "aee"
        '
        'VirtualKey4
        '
        Me.VirtualKey4.Name = "VirtualKey4"
        Me.VirtualKey4.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey4.Text = "i"
        '
        'VirtualKey5
        '
        Me.VirtualKey5.Name = "VirtualKey5"
        Me.VirtualKey5.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey5.Text = "ii"
        '
        'VirtualKey6
        '
        Me.VirtualKey6.Name = "VirtualKey6"
        Me.VirtualKey6.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey6.Text = "u"
        '
        'VirtualKey7
        '
        Me.VirtualKey7.Name = "VirtualKey7"
        Me.VirtualKey7.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey7.Text = "uu"
        '
        'VirtualKey8
        '
        Me.VirtualKey8.Name = "VirtualKey8"
        Me.VirtualKey8.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey8.Text = "e"
        '
        'VirtualKey9
        '
        Me.VirtualKey9.Name = "VirtualKey9"
        Me.VirtualKey9.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey9.Text = "ee"
        '
        'VirtualKey10
        '
        Me.VirtualKey10.Name = "VirtualKey10"
        Me.VirtualKey10.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey10.Text = "o"
        '
        'VirtualKey11
        '
        Me.VirtualKey11.Name = "VirtualKey11"
        Me.VirtualKey11.Size = New System.Drawing.Size(40, 28)
        Me.VirtualKey11.Text = "oo"
        '
        'BackPanel
        '
        Me.BackPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.BackspaceButton, Me.ClearButton})
        Me.BackPanel.Name = "BackPanel"
        Me.BackPanel.Size = New System.Drawing.Size(170, 34)
        '
        'BackspaceButton
        '
        Me.BackspaceButton.Name = "BackspaceButton"
        Me.BackspaceButton.Size = New System.Drawing.Size(80, 28)
        Me.BackspaceButton.Text = "Back"
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(86, 0)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(80, 28)
        Me.ClearButton.Text = "Clear"
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button96, Me.Button175, Me.Button174, Me.Button173, Me.Button134, Me.Button172, Me.Button79, Me.Button17, Me.Button170, Me.Button9, Me.Button19, Me.Button20, Me.Button165, Me.Button139, Me.Button166, Me.Button168, Me.Button169, Me.Button5, Me.Button140, Me.Button110, Me.Button116, Me.Button115, Me.Button117, Me.Button120, Me.Button121, Me.Button123, Me.Button108, Me.Button109, Me.Button102, Me.Button100, Me.Button104, Me.Button94, Me.Button97, Me.Button149, Me.Button162, Me.Button8, Me.Button13, Me.Button11, Me.Button16, Me.Button7, Me.Button48, Me.Button45, Me.Button2, Me.Button180, Me.Button177, Me.Button126, Me.Button84, Me.Button86, Me.Button1, Me.Button85, Me.Button87, Me.Button89, Me.Button90, Me.Button178, Me.Button4, Me.Button6, Me.Button88, Me.Button91, Me.Button92, Me.Button163, Me.Button68, Me.Button71, Me.Button69, Me.Button70, Me.Button72, Me.Button73, Me.Button74})
        Me.ButtonsPanel.Name = "ButtonsPanel"
        Me.ButtonsPanel.Size = New System.Drawing.Size(736, 186)
        '
        'Button96
        '
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(50, 25)
        Me.Button96.Text = "←"
        '
        'Button175
        '
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(50, 25)
        Me.Button175.Text = "°"
        '
        'Button174
        '
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(50, 25)
        Me.Button174.Text = "^"
        '
        'Button173
        '
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(50, 25)
        Me.Button173.Text = "|"
        '
        'Button134
        '
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(50, 25)
        Me.Button134.Text = "?"
        '
        'Button172
        '
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(50, 25)
        Me.Button172.Text = "~"
        '
        'Button79
        '
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(50, 25)
        Me.Button79.Text = "#"
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(50, 25)
        Me.Button17.Text = "&"
        '
        'Button170
        '
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(50, 25)
        Me.Button170.Text = "±"
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 25)
        Me.Button9.Text = "∓"
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(50, 25)
        Me.Button19.Text = "*"
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 25)
        Me.Button20.Text = "$"
        '
        'Button165
        '
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(50, 25)
        Me.Button165.Text = "€"
        '
        'Button139
        '
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(50, 25)
        Me.Button139.Text = "{"
        '
        'Button166
        '
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(50, 25)
        Me.Button166.Text = "£"
        '
        'Button168
        '
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(50, 25)
        Me.Button168.Text = "¥"
        '
        'Button169
        '
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(50, 25)
        Me.Button169.Text = "}"
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 25)
        Me.Button5.Text = "_"
        '
        'Button140
        '
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(50, 25)
        Me.Button140.Text = ",."
        '
        'Button110
        '
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(50, 25)
        Me.Button110.Text = "-"
        '
        'Button116
        '
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(50, 25)
        Me.Button116.Text = "!"
        '
        'Button115
        '
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(50, 25)
        Me.Button115.Text = "+"
        '
        'Button117
        '
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(50, 25)
        Me.Button117.Text = "sin"
        '
        'Button120
        '
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(50, 25)
        Me.Button120.Text = "sinh"
        '
        'Button121
        '
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(50, 25)
        Me.Button121.Text = "cos"
        '
        'Button123
        '
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(50, 25)
        Me.Button123.Text = "cosh"
        '
        'Button108
        '
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(50, 25)
        Me.Button108.Text = "tan"
        '
        'Button109
        '
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(50, 25)
        Me.Button109.Text = "tanh"
        '
        'Button102
        '
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(50, 25)
        Me.Button102.Text = "√"
        '
        'Button100
        '
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(50, 25)
        Me.Button100.Text = "ln"
        '
        'Button104
        '
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(50, 25)
        Me.Button104.Text = "1/x"
        '
        'Button94
        '
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(50, 25)
        Me.Button94.Text = "x²"
        '
        'Button97
        '
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(50, 25)
        Me.Button97.Text = "exp"
        '
        'Button149
        '
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(50, 25)
        Me.Button149.Text = "n√"
        '
        'Button162
        '
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(50, 25)
        Me.Button162.Text = "%"
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 25)
        Me.Button8.Text = "10ⁿ"
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(50, 25)
        Me.Button13.Text = "k"
        '
        'Button11
        '
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 25)
        Me.Button11.Text = "h"
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 25)
        Me.Button16.Text = "M"
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 25)
        Me.Button7.Text = "G"
        '
        'Button48
        '
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(50, 25)
        Me.Button48.Text = "?"
        '
        'Button45
        '
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(50, 25)
        Me.Button45.Text = "T"
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 25)
        Me.Button2.Text = "P"
        '
        'Button180
        '
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(50, 25)
        Me.Button180.Text = "E"
        '
        'Button177
        '
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(50, 25)
        Me.Button177.Text = "Z"
        '
        'Button126
        '
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(50, 25)
        Me.Button126.Text = "?"
        '
        'Button84
        '
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(50, 25)
        Me.Button84.Text = "Tdc"
        '
        'Button86
        '
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(50, 25)
        Me.Button86.Text = "Vg"
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 25)
        Me.Button1.Text = "DVg"
        '
        'Button85
        '
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(50, 25)
        Me.Button85.Text = "SgVg"
        '
        'Button87
        '
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(50, 25)
        Me.Button87.Text = "QnVg"
        '
        'Button89
        '
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(50, 25)
        Me.Button89.Text = "OcVg"
        '
        'Button90
        '
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(50, 25)
        Me.Button90.Text = "NwTg"
        '
        'Button178
        '
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(50, 25)
        Me.Button178.Text = "Tg"
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 25)
        Me.Button4.Text = "DTg"
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 25)
        Me.Button6.Text = "SgTg"
        '
        'Button88
        '
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(50, 25)
        Me.Button88.Text = "QnTg"
        '
        'Button91
        '
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(50, 25)
        Me.Button91.Text = "OcTg"
        '
        'Button92
        '
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(50, 25)
        Me.Button92.Text = "NvTg"
        '
        'Button163
        '
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(50, 25)
        Me.Button163.Text = "Qdg"
        '
        'Button68
        '
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(50, 25)
        Me.Button68.Text = "Dcm"
        '
        'Button71
        '
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(50, 25)
        Me.Button71.Text = "Vng"
        '
        'Button69
        '
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(50, 25)
        Me.Button69.Text = "Bgn"
        '
        'Button70
        '
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(50, 25)
        Me.Button70.Text = "Qnt"
        '
        'Button72
        '
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(50, 25)
        Me.Button72.Text = "Ocg"
        '
        'Button73
        '
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(50, 25)
        Me.Button73.Text = "Nvm"
        '
        'Button74
        '
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(50, 25)
        Me.Button74.Text = "googol"
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.RichTextBox1, Me.KeyNameLabel, Me.help})
        Me.KeyboardPanel.Name = "KeyboardPanel"
        Me.KeyboardPanel.Size = New System.Drawing.Size(736, 90)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(360, 86)
        '
        'KeyNameLabel
        '
        Me.KeyNameLabel.Location = New System.Drawing.Point(370, 4)
        Me.KeyNameLabel.Name = "KeyNameLabel"
        Me.KeyNameLabel.Size = New System.Drawing.Size(360, 20)
        '
        'help
        '
        Me.help.Location = New System.Drawing.Point(370, 28)
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(360, 56)
        '
        'VirtualKeyboard
        '
        Me.ClientSize = New System.Drawing.Size(740, 566)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TitlePanel, Me.InputBox, Me.PreviewLabel, Me.KeysPanel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "VirtualKeyboard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Keyboard"
        Me.ResumeLayout(False)
    End Sub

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
    Friend WithEvents TitlePanel As System.Windows.Forms.Panel
    Friend WithEvents PreviewLabel As System.Windows.Forms.Label
    Friend WithEvents KeysPanel As System.Windows.Forms.Panel
    Friend WithEvents VirtualKey1 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey2 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey3 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey4 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey5 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey6 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey7 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey8 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey9 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey10 As System.Windows.Forms.Button
    Friend WithEvents VirtualKey11 As System.Windows.Forms.Button
    Friend WithEvents BackspaceButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents KeyNameLabel As System.Windows.Forms.Label
    Friend WithEvents help As System.Windows.Forms.Label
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
