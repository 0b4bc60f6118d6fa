<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeymapTips
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KeymapTips))
    Me.MainPanel = New System.Windows.Forms.Panel()
    Me.KeyLabel = New System.Windows.Forms.Label()
    Me.CloseButton = New System.Windows.Forms.Button()
    Me.HintTextBox = New System.Windows.Forms.TextBox()
    Me.FooterLabel = New System.Windows.Forms.Label()
    Me.MainPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'MainPanel
    '
    Me.MainPanel.BackColor = System.Drawing.Color.DarkGray
    Me.MainPanel.Controls.Add(Me.KeyLabel)
    Me.MainPanel.Controls.Add(Me.CloseButton)
    Me.MainPanel.Location = New System.Drawing.Point(0, 0)
    Me.MainPanel.Name = "MainPanel"
    Me.MainPanel.Size = New System.Drawing.Size(440, 35)
    Me.MainPanel.TabIndex = 0
    '
    'KeyLabel
    '
    Me.KeyLabel.AutoSize = True
    Me.KeyLabel.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KeyLabel.ForeColor = System.Drawing.Color.Black
    Me.KeyLabel.Location = New System.Drawing.Point(8, 8)
    Me.KeyLabel.Name = "KeyLabel"
    Me.KeyLabel.Size = New System.Drawing.Size(44, 16)
    Me.KeyLabel.TabIndex = 3
    Me.KeyLabel.Text = "Tips"
    '
    'CloseButton
    '
    Me.CloseButton.BackColor = System.Drawing.Color.DodgerBlue
    Me.CloseButton.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
    Me.CloseButton.FlatAppearance.BorderSize = 0
    Me.CloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
    Me.CloseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
    Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CloseButton.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CloseButton.ForeColor = System.Drawing.Color.White
    Me.CloseButton.Location = New System.Drawing.Point(403, 0)
    Me.CloseButton.Name = "CloseButton"
    Me.CloseButton.Size = New System.Drawing.Size(37, 35)
    Me.CloseButton.TabIndex = 2
    Me.CloseButton.Text = "X"
    Me.CloseButton.UseVisualStyleBackColor = False
    '
    'HintTextBox
    '
    Me.HintTextBox.BackColor = System.Drawing.Color.DarkSlateGray
    Me.HintTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.HintTextBox.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.HintTextBox.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HintTextBox.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.HintTextBox.HideSelection = False
    Me.HintTextBox.Location = New System.Drawing.Point(50, 41)
    Me.HintTextBox.Multiline = True
    Me.HintTextBox.Name = "HintTextBox"
    Me.HintTextBox.ReadOnly = True
    Me.HintTextBox.ShortcutsEnabled = False
    Me.HintTextBox.Size = New System.Drawing.Size(388, 235)
    Me.HintTextBox.TabIndex = 2
    Me.HintTextBox.Text = resources.GetString("TextBox1.Text")
    Me.HintTextBox.Visible = False
    '
    'FooterLabel
    '
    Me.FooterLabel.AutoSize = True
    Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
    Me.FooterLabel.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FooterLabel.ForeColor = System.Drawing.Color.Gainsboro
    Me.FooterLabel.Location = New System.Drawing.Point(10, 41)
    Me.FooterLabel.Name = "FooterLabel"
    Me.FooterLabel.Size = New System.Drawing.Size(37, 16)
    Me.FooterLabel.TabIndex = 1
    Me.FooterLabel.Text = "LOL"
    '
    'KeymapTips
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(440, 281)
    Me.Controls.Add(Me.HintTextBox)
    Me.Controls.Add(Me.MainPanel)
    Me.Controls.Add(Me.FooterLabel)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "KeymapTips"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "お勧めキーバインド"
    Me.TopMost = True
    Me.MainPanel.ResumeLayout(False)
    Me.MainPanel.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents MainPanel As System.Windows.Forms.Panel
  Friend WithEvents CloseButton As System.Windows.Forms.Button
  Friend WithEvents HintTextBox As System.Windows.Forms.TextBox
  Friend WithEvents FooterLabel As System.Windows.Forms.Label
  Friend WithEvents KeyLabel As System.Windows.Forms.Label
End Class
