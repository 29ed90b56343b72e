<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Source
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Source))
        Me.GPanel = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.DefLabel = New System.Windows.Forms.Label()
        Me.SourceDD = New Bunifu.Framework.UI.BunifuDropdown()
        Me.SLabel = New System.Windows.Forms.Label()
        Me.Sep1 = New Bunifu.Framework.UI.BunifuSeparator()
        Me.FadeInTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FadeOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SaveButton = New Bunifu.Framework.UI.BunifuThinButton2()
        Me.SourceBox = New Bunifu.Framework.UI.BunifuTextbox()
        Me.OLabel = New System.Windows.Forms.Label()
        Me.Sep2 = New Bunifu.Framework.UI.BunifuSeparator()
        Me.GPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GPanel
        '
        Me.GPanel.BackgroundImage = CType(resources.GetObject("GPanel.BackgroundImage"), System.Drawing.Image)
        Me.GPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GPanel.Controls.Add(Me.DefLabel)
        Me.GPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.GPanel.GradientBottomLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientBottomRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.GradientTopLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientTopRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.Location = New System.Drawing.Point(0, 0)
        Me.GPanel.Name = "GPanel"
        Me.GPanel.Quality = 10
        Me.GPanel.Size = New System.Drawing.Size(465, 45)
        Me.GPanel.TabIndex = 0
        '
        'DefLabel
        '
        Me.DefLabel.AutoSize = True
        Me.DefLabel.BackColor = System.Drawing.Color.Transparent
        Me.DefLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefLabel.ForeColor = System.Drawing.Color.White
        Me.DefLabel.Location = New System.Drawing.Point(191, 9)
        Me.DefLabel.Name = "DefLabel"
        Me.DefLabel.Size = New System.Drawing.Size(82, 24)
        Me.DefLabel.TabIndex = 2
        Me.DefLabel.Text = "Source"
        Me.DefLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SourceDD
        '
        Me.SourceDD.BackColor = System.Drawing.Color.Transparent
        Me.SourceDD.BorderRadius = 3
        Me.SourceDD.DisabledColor = System.Drawing.Color.Gray
        Me.SourceDD.ForeColor = System.Drawing.Color.White
        Me.SourceDD.Items = New String() {"Caltevex-mibelia Source", "Caltevex Source", "Custom Source"}
        Me.SourceDD.Location = New System.Drawing.Point(155, 108)
        Me.SourceDD.Name = "SourceDD"
        Me.SourceDD.NomalColor = System.Drawing.Color.Crimson
        Me.SourceDD.onHoverColor = System.Drawing.Color.PaleVioletRed
        Me.SourceDD.selectedIndex = 0
        Me.SourceDD.Size = New System.Drawing.Size(155, 35)
        Me.SourceDD.TabIndex = 1
        '
        'SLabel
        '
        Me.SLabel.AutoSize = True
        Me.SLabel.BackColor = System.Drawing.Color.Transparent
        Me.SLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLabel.ForeColor = System.Drawing.Color.Crimson
        Me.SLabel.Location = New System.Drawing.Point(208, 74)
        Me.SLabel.Name = "SLabel"
        Me.SLabel.Size = New System.Drawing.Size(49, 16)
        Me.SLabel.TabIndex = 3
        Me.SLabel.Text = "Source"
        Me.SLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sep1
        '
        Me.Sep1.BackColor = System.Drawing.Color.Transparent
        Me.Sep1.LineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Sep1.LineThickness = 1
        Me.Sep1.Location = New System.Drawing.Point(105, 79)
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(254, 35)
        Me.Sep1.TabIndex = 4
        Me.Sep1.Transparency = 255
        Me.Sep1.Vertical = False
        '
        'FadeInTimer
        '
        Me.FadeInTimer.Interval = 50
        '
        'FadeOutTimer
        '
        Me.FadeOutTimer.Interval = 50
        '
        'CheckTimer
        '
        '
        'SaveButton
        '
        Me.SaveButton.ActiveBorderThickness = 1
        Me.SaveButton.ActiveCornerRadius = 20
        Me.SaveButton.ActiveFillColor = System.Drawing.Color.Crimson
        Me.SaveButton.ActiveForecolor = System.Drawing.Color.White
        Me.SaveButton.ActiveLineColor = System.Drawing.Color.Crimson
        Me.SaveButton.BackColor = System.Drawing.Color.White
        Me.SaveButton.BackgroundImage = CType(resources.GetObject("SaveButton.BackgroundImage"), System.Drawing.Image)
        Me.SaveButton.ButtonText = "Save"
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Crimson
        Me.SaveButton.IdleBorderThickness = 1
        Me.SaveButton.IdleCornerRadius = 20
        Me.SaveButton.IdleFillColor = System.Drawing.Color.White
        Me.SaveButton.IdleForecolor = System.Drawing.Color.Crimson
        Me.SaveButton.IdleLineColor = System.Drawing.Color.Crimson
        Me.SaveButton.Location = New System.Drawing.Point(142, 246)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(181, 37)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SourceBox
        '
        Me.SourceBox.BackColor = System.Drawing.Color.White
        Me.SourceBox.BackgroundImage = CType(resources.GetObject("SourceBox.BackgroundImage"), System.Drawing.Image)
        Me.SourceBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SourceBox.ForeColor = System.Drawing.Color.Crimson
        Me.SourceBox.Icon = CType(resources.GetObject("SourceBox.Icon"), System.Drawing.Image)
        Me.SourceBox.Location = New System.Drawing.Point(115, 193)
        Me.SourceBox.Name = "SourceBox"
        Me.SourceBox.Size = New System.Drawing.Size(235, 32)
        Me.SourceBox.TabIndex = 6
        Me.SourceBox.text = "https://"
        Me.SourceBox.Visible = False
        '
        'OLabel
        '
        Me.OLabel.AutoSize = True
        Me.OLabel.BackColor = System.Drawing.Color.Transparent
        Me.OLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLabel.ForeColor = System.Drawing.Color.Crimson
        Me.OLabel.Location = New System.Drawing.Point(183, 160)
        Me.OLabel.Name = "OLabel"
        Me.OLabel.Size = New System.Drawing.Size(98, 16)
        Me.OLabel.TabIndex = 7
        Me.OLabel.Text = "Custom Source"
        Me.OLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OLabel.Visible = False
        '
        'Sep2
        '
        Me.Sep2.BackColor = System.Drawing.Color.Transparent
        Me.Sep2.LineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Sep2.LineThickness = 1
        Me.Sep2.Location = New System.Drawing.Point(88, 162)
        Me.Sep2.Name = "Sep2"
        Me.Sep2.Size = New System.Drawing.Size(289, 38)
        Me.Sep2.TabIndex = 8
        Me.Sep2.Transparency = 255
        Me.Sep2.Vertical = False
        Me.Sep2.Visible = False
        '
        'Source
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(465, 285)
        Me.Controls.Add(Me.SourceBox)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SLabel)
        Me.Controls.Add(Me.SourceDD)
        Me.Controls.Add(Me.GPanel)
        Me.Controls.Add(Me.Sep1)
        Me.Controls.Add(Me.OLabel)
        Me.Controls.Add(Me.Sep2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Source"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Source"
        Me.GPanel.ResumeLayout(False)
        Me.GPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GPanel As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents DefLabel As Label
    Friend WithEvents SourceDD As Bunifu.Framework.UI.BunifuDropdown
    Friend WithEvents SLabel As Label
    Friend WithEvents Sep1 As Bunifu.Framework.UI.BunifuSeparator
    Friend WithEvents FadeInTimer As Timer
    Friend WithEvents FadeOutTimer As Timer
    Friend WithEvents CheckTimer As Timer
    Friend WithEvents SaveButton As Bunifu.Framework.UI.BunifuThinButton2
    Friend WithEvents SourceBox As Bunifu.Framework.UI.BunifuTextbox
    Friend WithEvents OLabel As Label
    Friend WithEvents Sep2 As Bunifu.Framework.UI.BunifuSeparator
End Class
