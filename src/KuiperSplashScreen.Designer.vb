<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KuiperSplashScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KuiperSplashScreen))
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.SplashScreenGIF = New System.Windows.Forms.PictureBox()
        CType(Me.SplashScreenGIF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.AutoSize = True
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ApplicationTitle.ForeColor = System.Drawing.Color.LightGray
        Me.ApplicationTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ApplicationTitle.Location = New System.Drawing.Point(9, 0)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(224, 39)
        Me.ApplicationTitle.TabIndex = 0
        Me.ApplicationTitle.Text = "Kuiper Studio"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.LightGray
        Me.VersionLabel.Location = New System.Drawing.Point(12, 39)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(135, 24)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "1.8 / Kuiper 1.2"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplashScreenGIF
        '
        Me.SplashScreenGIF.Image = CType(resources.GetObject("SplashScreenGIF.Image"), System.Drawing.Image)
        Me.SplashScreenGIF.Location = New System.Drawing.Point(-3, 56)
        Me.SplashScreenGIF.Name = "SplashScreenGIF"
        Me.SplashScreenGIF.Size = New System.Drawing.Size(522, 241)
        Me.SplashScreenGIF.TabIndex = 2
        Me.SplashScreenGIF.TabStop = False
        '
        'KuiperSplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(517, 297)
        Me.ControlBox = False
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.SplashScreenGIF)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KuiperSplashScreen"
        Me.Opacity = 0.95R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.SplashScreenGIF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ApplicationTitle As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents SplashScreenGIF As PictureBox
End Class
