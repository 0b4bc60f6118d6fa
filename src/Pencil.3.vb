Partial Public Class Pencil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new control to a field
    ''' moves those handlers from the old instance to the new one. Controls that are only added to
    ''' Controls and never assigned here get no Handles events.
    ''' </summary>
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This field shadows the inherited Form.ContextMenu property, so inside this class the name
    ''' ContextMenu means this strip, not the base property.
    ''' </summary>
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MouseLabel As System.Windows.Forms.Label
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents MenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents MenuItemSix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSeven As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemNine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEleven As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwelve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThirteen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MouseLabelTwo As System.Windows.Forms.Label
    Friend WithEvents ItemsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents StatusLabelOne As System.Windows.Forms.Label
    Friend WithEvents StatusLabelTwo As System.Windows.Forms.Label
    Friend WithEvents StatusLabelThree As System.Windows.Forms.Label
    Friend WithEvents StatusLabelFour As System.Windows.Forms.Label
    Friend WithEvents StatusLabelFive As System.Windows.Forms.Label
#End Region

End Class
