<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KuiperOpenFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KuiperOpenFile))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FileLocationBox = New System.Windows.Forms.TextBox()
        Me.OpenFileButton = New System.Windows.Forms.PictureBox()
        Me.OFBLabel = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BBLabel = New System.Windows.Forms.Label()
        Me.BrowseButton = New System.Windows.Forms.PictureBox()
        Me.WindowControlBox.SuspendLayout()
        CType(Me.OpenFileButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WindowControlBox
        '
        Me.WindowControlBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WindowControlBox.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.WindowControlBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseWindow, Me.MinimizeWindow, Me.WindowLabel})
        Me.WindowControlBox.Location = New System.Drawing.Point(0, 0)
        Me.WindowControlBox.Name = "WindowControlBox"
        Me.WindowControlBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.WindowControlBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WindowControlBox.Size = New System.Drawing.Size(396, 25)
        Me.WindowControlBox.TabIndex = 1
        Me.WindowControlBox.Text = "Pencere denetim kutusu"
        '
        'CloseWindow
        '
        Me.CloseWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseWindow.Image = My.Resources.Resources.Close
        Me.CloseWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseWindow.Name = "CloseWindow"
        Me.CloseWindow.Size = New System.Drawing.Size(23, 22)
        Me.CloseWindow.Text = "Kapat"
        '
        'MinimizeWindow
        '
        Me.MinimizeWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MinimizeWindow.Image = My.Resources.Resources.Minimize
        Me.MinimizeWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MinimizeWindow.Name = "MinimizeWindow"
        Me.MinimizeWindow.Size = New System.Drawing.Size(23, 22)
        Me.MinimizeWindow.Text = "Küçült"
        '
        'WindowLabel
        '
        Me.WindowLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.WindowLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.WindowLabel.ForeColor = System.Drawing.Color.LightGray
        Me.WindowLabel.Image = My.Resources.Resources.Kuiper_Studio_Logo
        Me.WindowLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.WindowLabel.Name = "WindowLabel"
        Me.WindowLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WindowLabel.Size = New System.Drawing.Size(87, 22)
        Me.WindowLabel.Text = "Kuiper Studio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Dosya Konumu:"
        '
        'FileLocationBox
        '
        Me.FileLocationBox.BackColor = System.Drawing.Color.Gray
        Me.FileLocationBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FileLocationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FileLocationBox.ForeColor = System.Drawing.Color.LightGray
        Me.FileLocationBox.Location = New System.Drawing.Point(15, 59)
        Me.FileLocationBox.Name = "FileLocationBox"
        Me.FileLocationBox.Size = New System.Drawing.Size(369, 17)
        Me.FileLocationBox.TabIndex = 3
        '
        'OpenFileButton
        '
        Me.OpenFileButton.Image = My.Resources.Resources.Button
        Me.OpenFileButton.Location = New System.Drawing.Point(305, 102)
        Me.OpenFileButton.Name = "OpenFileButton"
        Me.OpenFileButton.Size = New System.Drawing.Size(79, 35)
        Me.OpenFileButton.TabIndex = 4
        Me.OpenFileButton.TabStop = False
        '
        'OFBLabel
        '
        Me.OFBLabel.AutoSize = True
        Me.OFBLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.OFBLabel.Location = New System.Drawing.Point(314, 111)
        Me.OFBLabel.Name = "OFBLabel"
        Me.OFBLabel.Size = New System.Drawing.Size(60, 13)
        Me.OFBLabel.TabIndex = 5
        Me.OFBLabel.Text = "Dosyayı Aç"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BBLabel
        '
        Me.BBLabel.AutoSize = True
        Me.BBLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BBLabel.Location = New System.Drawing.Point(33, 111)
        Me.BBLabel.Name = "BBLabel"
        Me.BBLabel.Size = New System.Drawing.Size(44, 13)
        Me.BBLabel.TabIndex = 7
        Me.BBLabel.Text = "Gözat..."
        '
        'BrowseButton
        '
        Me.BrowseButton.Image = My.Resources.Resources.Button
        Me.BrowseButton.Location = New System.Drawing.Point(15, 101)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(79, 35)
        Me.BrowseButton.TabIndex = 6
        Me.BrowseButton.TabStop = False
        '
        'KuiperOpenFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(396, 150)
        Me.Controls.Add(Me.BBLabel)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.OFBLabel)
        Me.Controls.Add(Me.OpenFileButton)
        Me.Controls.Add(Me.FileLocationBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WindowControlBox)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "KuiperOpenFile"
        Me.Opacity = 0.95R
        Me.Text = "Dosya Aç"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        CType(Me.OpenFileButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents FileLocationBox As TextBox
    Friend WithEvents OpenFileButton As PictureBox
    Friend WithEvents OFBLabel As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents BBLabel As Label
    Friend WithEvents BrowseButton As PictureBox
End Class
