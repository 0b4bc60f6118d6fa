<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsGrid = New System.Windows.Forms.PropertyGrid()
        Me.KeyMapPanel = New System.Windows.Forms.Panel()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.KeyMapPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SettingsGrid
        '
        Me.SettingsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsGrid.Name = "SettingsGrid"
        Me.SettingsGrid.TabIndex = 0
        '
        'KeyMapPanel
        '
        Me.KeyMapPanel.Controls.Add(Me.FirstButton)
        Me.KeyMapPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.KeyMapPanel.Name = "KeyMapPanel"
        Me.KeyMapPanel.Size = New System.Drawing.Size(320, 35)
        Me.KeyMapPanel.Visible = False
        '
        'FirstButton
        '
        Me.FirstButton.Location = New System.Drawing.Point(3, 3)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(120, 29)
        Me.FirstButton.TabIndex = 1
        '
        'Settings
        '
        Me.ClientSize = New System.Drawing.Size(320, 420)
        Me.Controls.Add(Me.SettingsGrid)
        Me.Controls.Add(Me.KeyMapPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Settings"
        Me.KeyMapPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SettingsGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents KeyMapPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
End Class
