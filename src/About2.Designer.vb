<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About2))
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel()
        Me.ProjectLink = New System.Windows.Forms.LinkLabel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.SiteButton = New System.Windows.Forms.Button()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.AuthorLabel = New System.Windows.Forms.Label()
        Me.LicenseLabel = New System.Windows.Forms.Label()
        Me.HighlightLabel = New System.Windows.Forms.Label()
        Me.ProductLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.BackColor = System.Drawing.Color.Transparent
        Me.WebsiteLink.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteLink.LinkColor = System.Drawing.Color.LightSeaGreen
        Me.WebsiteLink.Location = New System.Drawing.Point(327, 41)
        Me.WebsiteLink.Name = "LinkLabel1"
        Me.WebsiteLink.Size = New System.Drawing.Size(166, 15)
        Me.WebsiteLink.TabIndex = 2
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "http://www.sourceforge.net"
        '
        'ProjectLink
        '
        Me.ProjectLink.AutoSize = True
        Me.ProjectLink.BackColor = System.Drawing.Color.Transparent
        Me.ProjectLink.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectLink.LinkColor = System.Drawing.Color.LightSeaGreen
        Me.ProjectLink.Location = New System.Drawing.Point(337, 56)
        Me.ProjectLink.Name = "LinkLabel2"
        Me.ProjectLink.Size = New System.Drawing.Size(153, 15)
        Me.ProjectLink.TabIndex = 4
        Me.ProjectLink.TabStop = True
        Me.ProjectLink.Text = "contact@mail.example"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.LightGray
        Me.TitleLabel.Location = New System.Drawing.Point(43, 41)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(285, 15)
        Me.TitleLabel.TabIndex = 44
        Me.TitleLabel.Text = "Free & Open Source Computer Development Suite"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.Silver
        Me.VersionLabel.Location = New System.Drawing.Point(301, 87)
        Me.VersionLabel.Name = "Label2"
        Me.VersionLabel.Size = New System.Drawing.Size(47, 15)
        Me.VersionLabel.TabIndex = 43
        '
        'SiteButton
        '
        Me.SiteButton.BackColor = System.Drawing.Color.Transparent
        Me.SiteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SiteButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SiteButton.FlatAppearance.BorderSize = 0
        Me.SiteButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SiteButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SiteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteButton.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiteButton.ForeColor = System.Drawing.Color.Silver
        Me.SiteButton.Location = New System.Drawing.Point(185, 261)
        Me.SiteButton.Name = "Button1"
        Me.SiteButton.Size = New System.Drawing.Size(101, 26)
        Me.SiteButton.TabIndex = 18
        Me.SiteButton.Text = "Close"
        Me.SiteButton.UseVisualStyleBackColor = True
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.LightGray
        Me.DescriptionLabel.Location = New System.Drawing.Point(51, 153)
        Me.DescriptionLabel.Name = "Label3"
        Me.DescriptionLabel.Size = New System.Drawing.Size(269, 15)
        Me.DescriptionLabel.TabIndex = 45
        Me.DescriptionLabel.Text = "help translate this software in your language"
        '
        'AuthorLabel
        '
        Me.AuthorLabel.AutoSize = True
        Me.AuthorLabel.BackColor = System.Drawing.Color.Transparent
        Me.AuthorLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthorLabel.ForeColor = System.Drawing.Color.LightGray
        Me.AuthorLabel.Location = New System.Drawing.Point(175, 172)
        Me.AuthorLabel.Name = "Label4"
        Me.AuthorLabel.Size = New System.Drawing.Size(130, 15)
        Me.AuthorLabel.TabIndex = 47
        Me.AuthorLabel.Text = "translator@mail.example"
        '
        'LicenseLabel
        '
        Me.LicenseLabel.AutoSize = True
        Me.LicenseLabel.BackColor = System.Drawing.Color.Transparent
        Me.LicenseLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseLabel.ForeColor = System.Drawing.Color.LightGray
        Me.LicenseLabel.Location = New System.Drawing.Point(24, 87)
        Me.LicenseLabel.Name = "Label5"
        Me.LicenseLabel.Size = New System.Drawing.Size(296, 15)
        Me.LicenseLabel.TabIndex = 48
        Me.LicenseLabel.Text = "Version 1.1 (compatible Windows,Linux,Mac)"
        '
        'HighlightLabel
        '
        Me.HighlightLabel.AutoSize = True
        Me.HighlightLabel.BackColor = System.Drawing.Color.Transparent
        Me.HighlightLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighlightLabel.ForeColor = System.Drawing.Color.Gold
        Me.HighlightLabel.Location = New System.Drawing.Point(109, 114)
        Me.HighlightLabel.Name = "Label6"
        Me.HighlightLabel.Size = New System.Drawing.Size(194, 15)
        Me.HighlightLabel.TabIndex = 49
        Me.HighlightLabel.Text = "Creator   :     Jordan SAMPLE"
        '
        'ProductLabel
        '
        Me.ProductLabel.AutoSize = True
        Me.ProductLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProductLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductLabel.ForeColor = System.Drawing.Color.White
        Me.ProductLabel.Location = New System.Drawing.Point(205, 192)
        Me.ProductLabel.Name = "Label7"
        Me.ProductLabel.Size = New System.Drawing.Size(99, 15)
        Me.ProductLabel.TabIndex = 50
        Me.ProductLabel.Text = "Buy me a coffee"
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Silver
        Me.NoteLabel.Location = New System.Drawing.Point(283, 213)
        Me.NoteLabel.Name = "Label8"
        Me.NoteLabel.Size = New System.Drawing.Size(189, 15)
        Me.NoteLabel.TabIndex = 51
        Me.NoteLabel.Text = "https://en.bitcoin.it/wiki/Donate"
        '
        'About2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImage = Global.App.Resources2.about1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(512, 316)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.ProductLabel)
        Me.Controls.Add(Me.HighlightLabel)
        Me.Controls.Add(Me.LicenseLabel)
        Me.Controls.Add(Me.AuthorLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.SiteButton)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ProjectLink)
        Me.Controls.Add(Me.WebsiteLink)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "pencilsC"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ProjectLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents SiteButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents AuthorLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseLabel As System.Windows.Forms.Label
    Friend WithEvents HighlightLabel As System.Windows.Forms.Label
    Friend WithEvents ProductLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
End Class
