<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.GPanel = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.SourceButton = New Bunifu.Framework.UI.BunifuImageButton()
        Me.ExitButton = New Bunifu.Framework.UI.BunifuImageButton()
        Me.VerLabel = New System.Windows.Forms.Label()
        Me.DefLabel = New System.Windows.Forms.Label()
        Me.FadeOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FadeInTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sep1 = New Bunifu.Framework.UI.BunifuSeparator()
        Me.DLButton = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.PBar = New Bunifu.Framework.UI.BunifuProgressBar()
        Me.ProgressBox = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.SourceTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GPanel.SuspendLayout()
        CType(Me.SourceButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GPanel
        '
        Me.GPanel.BackgroundImage = CType(resources.GetObject("GPanel.BackgroundImage"), System.Drawing.Image)
        Me.GPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GPanel.Controls.Add(Me.SourceButton)
        Me.GPanel.Controls.Add(Me.ExitButton)
        Me.GPanel.Controls.Add(Me.VerLabel)
        Me.GPanel.Controls.Add(Me.DefLabel)
        Me.GPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.GPanel.GradientBottomLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientBottomRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.GradientTopLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientTopRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.Location = New System.Drawing.Point(0, 0)
        Me.GPanel.Name = "GPanel"
        Me.GPanel.Quality = 10
        Me.GPanel.Size = New System.Drawing.Size(575, 45)
        Me.GPanel.TabIndex = 0
        '
        'SourceButton
        '
        Me.SourceButton.BackColor = System.Drawing.Color.Transparent
        Me.SourceButton.Image = CType(resources.GetObject("SourceButton.Image"), System.Drawing.Image)
        Me.SourceButton.ImageActive = Nothing
        Me.SourceButton.Location = New System.Drawing.Point(3, 3)
        Me.SourceButton.Name = "SourceButton"
        Me.SourceButton.Size = New System.Drawing.Size(30, 30)
        Me.SourceButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SourceButton.TabIndex = 1
        Me.SourceButton.TabStop = False
        Me.SourceButton.Zoom = 10
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Image = CType(resources.GetObject("ExitButton.Image"), System.Drawing.Image)
        Me.ExitButton.ImageActive = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(542, 3)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(30, 30)
        Me.ExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.TabStop = False
        Me.ExitButton.Zoom = 10
        '
        'VerLabel
        '
        Me.VerLabel.AutoSize = True
        Me.VerLabel.BackColor = System.Drawing.Color.Transparent
        Me.VerLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerLabel.ForeColor = System.Drawing.Color.White
        Me.VerLabel.Location = New System.Drawing.Point(343, 15)
        Me.VerLabel.Name = "VerLabel"
        Me.VerLabel.Size = New System.Drawing.Size(34, 16)
        Me.VerLabel.TabIndex = 2
        Me.VerLabel.Text = "Ver. "
        Me.VerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefLabel
        '
        Me.DefLabel.AutoSize = True
        Me.DefLabel.BackColor = System.Drawing.Color.Transparent
        Me.DefLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefLabel.ForeColor = System.Drawing.Color.White
        Me.DefLabel.Location = New System.Drawing.Point(237, 9)
        Me.DefLabel.Name = "DefLabel"
        Me.DefLabel.Size = New System.Drawing.Size(100, 24)
        Me.DefLabel.TabIndex = 1
        Me.DefLabel.Text = "Caltevex-mibelia"
        Me.DefLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FadeOutTimer
        '
        Me.FadeOutTimer.Interval = 50
        '
        'FadeInTimer
        '
        Me.FadeInTimer.Interval = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(201, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Download?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sep1
        '
        Me.Sep1.BackColor = System.Drawing.Color.Transparent
        Me.Sep1.LineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Sep1.LineThickness = 2
        Me.Sep1.Location = New System.Drawing.Point(120, 86)
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(334, 35)
        Me.Sep1.TabIndex = 2
        Me.Sep1.Transparency = 255
        Me.Sep1.Vertical = False
        '
        'DLButton
        '
        Me.DLButton.Activecolor = System.Drawing.Color.Crimson
        Me.DLButton.BackColor = System.Drawing.Color.Crimson
        Me.DLButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DLButton.BorderRadius = 0
        Me.DLButton.ButtonText = "Download"
        Me.DLButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DLButton.DisabledColor = System.Drawing.Color.Gray
        Me.DLButton.Iconcolor = System.Drawing.Color.Transparent
        Me.DLButton.Iconimage = CType(resources.GetObject("DLButton.Iconimage"), System.Drawing.Image)
        Me.DLButton.Iconimage_right = Nothing
        Me.DLButton.Iconimage_right_Selected = Nothing
        Me.DLButton.Iconimage_Selected = Nothing
        Me.DLButton.IconMarginLeft = 0
        Me.DLButton.IconMarginRight = 0
        Me.DLButton.IconRightVisible = True
        Me.DLButton.IconRightZoom = 0R
        Me.DLButton.IconVisible = True
        Me.DLButton.IconZoom = 90.0R
        Me.DLButton.IsTab = False
        Me.DLButton.Location = New System.Drawing.Point(167, 165)
        Me.DLButton.Name = "DLButton"
        Me.DLButton.Normalcolor = System.Drawing.Color.Crimson
        Me.DLButton.OnHovercolor = System.Drawing.Color.PaleVioletRed
        Me.DLButton.OnHoverTextColor = System.Drawing.Color.Gray
        Me.DLButton.selected = False
        Me.DLButton.Size = New System.Drawing.Size(241, 48)
        Me.DLButton.TabIndex = 3
        Me.DLButton.Text = "Download"
        Me.DLButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DLButton.Textcolor = System.Drawing.Color.White
        Me.DLButton.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PBar
        '
        Me.PBar.BackColor = System.Drawing.Color.Gainsboro
        Me.PBar.BorderRadius = 5
        Me.PBar.Location = New System.Drawing.Point(82, 268)
        Me.PBar.MaximumValue = 100
        Me.PBar.Name = "PBar"
        Me.PBar.ProgressColor = System.Drawing.Color.Crimson
        Me.PBar.Size = New System.Drawing.Size(410, 10)
        Me.PBar.TabIndex = 4
        Me.PBar.Value = 0
        '
        'ProgressBox
        '
        Me.ProgressBox.BackColor = System.Drawing.Color.White
        Me.ProgressBox.BorderColor = System.Drawing.Color.Crimson
        Me.ProgressBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProgressBox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBox.ForeColor = System.Drawing.Color.Crimson
        Me.ProgressBox.Location = New System.Drawing.Point(136, 290)
        Me.ProgressBox.Multiline = True
        Me.ProgressBox.Name = "ProgressBox"
        Me.ProgressBox.Size = New System.Drawing.Size(303, 40)
        Me.ProgressBox.TabIndex = 5
        Me.ProgressBox.Text = "Ready!"
        Me.ProgressBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SourceTimer
        '
        Me.SourceTimer.Interval = 50
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(575, 355)
        Me.Controls.Add(Me.ProgressBox)
        Me.Controls.Add(Me.PBar)
        Me.Controls.Add(Me.DLButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Sep1)
        Me.Controls.Add(Me.GPanel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.GPanel.ResumeLayout(False)
        Me.GPanel.PerformLayout()
        CType(Me.SourceButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GPanel As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents DefLabel As Label
    Friend WithEvents VerLabel As Label
    Friend WithEvents FadeOutTimer As Timer
    Friend WithEvents FadeInTimer As Timer
    Friend WithEvents ExitButton As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents SourceButton As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Sep1 As Bunifu.Framework.UI.BunifuSeparator
    Friend WithEvents DLButton As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents PBar As Bunifu.Framework.UI.BunifuProgressBar
    Friend WithEvents ProgressBox As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents SourceTimer As Timer
End Class
