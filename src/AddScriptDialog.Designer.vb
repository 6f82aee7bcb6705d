<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AddScriptDialog
    Inherits System.Windows.Forms.Form

    'Form, Tasarımcı'da kullanılan bileşen listesini temizlemek için geçersiz kılınıyor.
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

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak düzenlenebilir.  
    'Kod düzenleyicisini kullanarak düzenlemeyin.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddScriptDialog))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CFBLabel = New System.Windows.Forms.Label()
        Me.FileNameBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScriptBox = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CFCCButtonLabel = New System.Windows.Forms.Label()
        Me.CFCCButton = New System.Windows.Forms.PictureBox()
        Me.CreateFileButton = New System.Windows.Forms.PictureBox()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WindowControlBox.SuspendLayout()
        CType(Me.CFCCButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateFileButton, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.WindowControlBox.TabIndex = 2
        Me.WindowControlBox.Text = "Pencere denetim kutusu"
        '
        'CFBLabel
        '
        Me.CFBLabel.AutoSize = True
        Me.CFBLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.CFBLabel.Location = New System.Drawing.Point(281, 362)
        Me.CFBLabel.Name = "CFBLabel"
        Me.CFBLabel.Size = New System.Drawing.Size(87, 13)
        Me.CFBLabel.TabIndex = 9
        Me.CFBLabel.Text = "Kod dosyası ekle"
        '
        'FileNameBox
        '
        Me.FileNameBox.BackColor = System.Drawing.Color.Gray
        Me.FileNameBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FileNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FileNameBox.ForeColor = System.Drawing.Color.LightGray
        Me.FileNameBox.Location = New System.Drawing.Point(14, 60)
        Me.FileNameBox.Name = "FileNameBox"
        Me.FileNameBox.Size = New System.Drawing.Size(369, 17)
        Me.FileNameBox.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Yeni Dosya Adı:"
        '
        'ScriptBox
        '
        Me.ScriptBox.BackColor = System.Drawing.Color.Gray
        Me.ScriptBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScriptBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ScriptBox.ForeColor = System.Drawing.Color.LightGray
        Me.ScriptBox.Location = New System.Drawing.Point(15, 100)
        Me.ScriptBox.Name = "ScriptBox"
        Me.ScriptBox.Size = New System.Drawing.Size(368, 246)
        Me.ScriptBox.TabIndex = 10
        Me.ScriptBox.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Yeni Dosya İçeriği: (Kod)"
        '
        'CFCCButtonLabel
        '
        Me.CFCCButtonLabel.AutoSize = True
        Me.CFCCButtonLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.CFCCButtonLabel.Location = New System.Drawing.Point(22, 362)
        Me.CFCCButtonLabel.Name = "CFCCButtonLabel"
        Me.CFCCButtonLabel.Size = New System.Drawing.Size(119, 13)
        Me.CFCCButtonLabel.TabIndex = 13
        Me.CFCCButtonLabel.Text = "Geçerli koddan kopyala"
        '
        'CFCCButton
        '
        Me.CFCCButton.Image = My.Resources.Resources.Button
        Me.CFCCButton.Location = New System.Drawing.Point(15, 352)
        Me.CFCCButton.Name = "CFCCButton"
        Me.CFCCButton.Size = New System.Drawing.Size(135, 35)
        Me.CFCCButton.TabIndex = 12
        Me.CFCCButton.TabStop = False
        '
        'CreateFileButton
        '
        Me.CreateFileButton.Image = My.Resources.Resources.Button
        Me.CreateFileButton.Location = New System.Drawing.Point(266, 352)
        Me.CreateFileButton.Name = "CreateFileButton"
        Me.CreateFileButton.Size = New System.Drawing.Size(117, 35)
        Me.CreateFileButton.TabIndex = 8
        Me.CreateFileButton.TabStop = False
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
        'AddScriptDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(396, 399)
        Me.Controls.Add(Me.CFCCButtonLabel)
        Me.Controls.Add(Me.CFCCButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ScriptBox)
        Me.Controls.Add(Me.CFBLabel)
        Me.Controls.Add(Me.CreateFileButton)
        Me.Controls.Add(Me.FileNameBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WindowControlBox)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AddScriptDialog"
        Me.Opacity = 0.95R
        Me.Text = "AddScript"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        CType(Me.CFCCButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateFileButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents CFBLabel As Label
    Friend WithEvents CreateFileButton As PictureBox
    Friend WithEvents FileNameBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ScriptBox As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CFCCButtonLabel As Label
    Friend WithEvents CFCCButton As PictureBox
End Class
