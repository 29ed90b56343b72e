<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Load))
        Me.GPanel = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.PBar = New Bunifu.Framework.UI.BunifuCircleProgressbar()
        Me.VerLabel = New System.Windows.Forms.Label()
        Me.DefLabel = New System.Windows.Forms.Label()
        Me.Sep1 = New Bunifu.Framework.UI.BunifuSeparator()
        Me.PTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FadeInTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FadeOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GPanel
        '
        Me.GPanel.BackgroundImage = CType(resources.GetObject("GPanel.BackgroundImage"), System.Drawing.Image)
        Me.GPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GPanel.Controls.Add(Me.PBar)
        Me.GPanel.Controls.Add(Me.VerLabel)
        Me.GPanel.Controls.Add(Me.DefLabel)
        Me.GPanel.Controls.Add(Me.Sep1)
        Me.GPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GPanel.GradientBottomLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientBottomRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.GradientTopLeft = System.Drawing.Color.SpringGreen
        Me.GPanel.GradientTopRight = System.Drawing.Color.RoyalBlue
        Me.GPanel.Location = New System.Drawing.Point(0, 0)
        Me.GPanel.Name = "GPanel"
        Me.GPanel.Quality = 10
        Me.GPanel.Size = New System.Drawing.Size(495, 275)
        Me.GPanel.TabIndex = 0
        '
        'PBar
        '
        Me.PBar.animated = True
        Me.PBar.animationIterval = 5
        Me.PBar.animationSpeed = 100
        Me.PBar.BackColor = System.Drawing.Color.Transparent
        Me.PBar.BackgroundImage = CType(resources.GetObject("PBar.BackgroundImage"), System.Drawing.Image)
        Me.PBar.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBar.ForeColor = System.Drawing.Color.White
        Me.PBar.LabelVisible = True
        Me.PBar.LineProgressThickness = 10
        Me.PBar.LineThickness = 5
        Me.PBar.Location = New System.Drawing.Point(142, 59)
        Me.PBar.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.PBar.MaxValue = 100
        Me.PBar.Name = "PBar"
        Me.PBar.ProgressBackColor = System.Drawing.Color.White
        Me.PBar.ProgressColor = System.Drawing.Color.Crimson
        Me.PBar.Size = New System.Drawing.Size(211, 211)
        Me.PBar.TabIndex = 2
        Me.PBar.Value = 0
        '
        'VerLabel
        '
        Me.VerLabel.AutoSize = True
        Me.VerLabel.BackColor = System.Drawing.Color.Transparent
        Me.VerLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerLabel.ForeColor = System.Drawing.Color.White
        Me.VerLabel.Location = New System.Drawing.Point(3, 250)
        Me.VerLabel.Name = "VerLabel"
        Me.VerLabel.Size = New System.Drawing.Size(34, 16)
        Me.VerLabel.TabIndex = 0
        Me.VerLabel.Text = "Ver. "
        Me.VerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefLabel
        '
        Me.DefLabel.AutoSize = True
        Me.DefLabel.BackColor = System.Drawing.Color.Transparent
        Me.DefLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefLabel.ForeColor = System.Drawing.Color.White
        Me.DefLabel.Location = New System.Drawing.Point(197, 4)
        Me.DefLabel.Name = "DefLabel"
        Me.DefLabel.Size = New System.Drawing.Size(100, 24)
        Me.DefLabel.TabIndex = 0
        Me.DefLabel.Text = "Caltevex-mibelia"
        Me.DefLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sep1
        '
        Me.Sep1.BackColor = System.Drawing.Color.Transparent
        Me.Sep1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sep1.LineThickness = 2
        Me.Sep1.Location = New System.Drawing.Point(86, 17)
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(322, 35)
        Me.Sep1.TabIndex = 1
        Me.Sep1.Transparency = 255
        Me.Sep1.Vertical = False
        '
        'PTimer
        '
        '
        'FadeInTimer
        '
        Me.FadeInTimer.Interval = 50
        '
        'FadeOutTimer
        '
        Me.FadeOutTimer.Interval = 50
        '
        'Load
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(495, 275)
        Me.Controls.Add(Me.GPanel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Load"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Load"
        Me.GPanel.ResumeLayout(False)
        Me.GPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GPanel As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents DefLabel As Label
    Friend WithEvents Sep1 As Bunifu.Framework.UI.BunifuSeparator
    Friend WithEvents PTimer As Timer
    Friend WithEvents FadeInTimer As Timer
    Friend WithEvents FadeOutTimer As Timer
    Friend WithEvents PBar As Bunifu.Framework.UI.BunifuCircleProgressbar
    Friend WithEvents VerLabel As Label
End Class
