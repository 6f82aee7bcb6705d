<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kuiper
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kuiper))
        Me.ClearButtonLabel = New System.Windows.Forms.Label()
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Backvar = New System.Windows.Forms.Label()
        Me.ControlBox = New System.Windows.Forms.ToolStrip()
        Me.FileDD = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NewFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Scripts = New System.Windows.Forms.ToolStripMenuItem()
        Me.Edit = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Redo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Format = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SelectFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.ToolStripLabel()
        Me.RunCode = New System.Windows.Forms.ToolStripButton()
        Me.InputBox = New System.Windows.Forms.RichTextBox()
        Me.CodeFontDialog = New System.Windows.Forms.FontDialog()
        Me.ClearButton = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WindowControlBox.SuspendLayout()
        Me.ControlBox.SuspendLayout()
        CType(Me.ClearButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClearButtonLabel
        '
        Me.ClearButtonLabel.AutoSize = True
        Me.ClearButtonLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ClearButtonLabel.ForeColor = System.Drawing.Color.LightGray
        Me.ClearButtonLabel.Location = New System.Drawing.Point(1040, 717)
        Me.ClearButtonLabel.Name = "ClearButtonLabel"
        Me.ClearButtonLabel.Size = New System.Drawing.Size(43, 13)
        Me.ClearButtonLabel.TabIndex = 8
        Me.ClearButtonLabel.Text = "Temizle"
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
        Me.WindowControlBox.Size = New System.Drawing.Size(1110, 25)
        Me.WindowControlBox.TabIndex = 0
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
        Me.WindowLabel.Size = New System.Drawing.Size(91, 22)
        Me.WindowLabel.Text = "Kuiper Studio"
        '
        'Backvar
        '
        Me.Backvar.AutoSize = True
        Me.Backvar.ForeColor = System.Drawing.Color.LightGray
        Me.Backvar.Location = New System.Drawing.Point(426, 50)
        Me.Backvar.Name = "Backvar"
        Me.Backvar.Size = New System.Drawing.Size(48, 13)
        Me.Backvar.TabIndex = 9
        Me.Backvar.Text = "BackVar"
        Me.Backvar.Visible = False
        '
        'ControlBox
        '
        Me.ControlBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ControlBox.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ControlBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileDD, Me.Edit, Me.Format, Me.Label1, Me.RunCode})
        Me.ControlBox.Location = New System.Drawing.Point(0, 25)
        Me.ControlBox.Name = "ControlBox"
        Me.ControlBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ControlBox.Size = New System.Drawing.Size(1110, 26)
        Me.ControlBox.TabIndex = 10
        Me.ControlBox.Text = "Pencere denetim kutusu"
        '
        'FileDD
        '
        Me.FileDD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FileDD.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFile, Me.OpenFile, Me.Save, Me.Scripts})
        Me.FileDD.Image = CType(resources.GetObject("FileDD.Image"), System.Drawing.Image)
        Me.FileDD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FileDD.Name = "FileDD"
        Me.FileDD.Size = New System.Drawing.Size(60, 23)
        Me.FileDD.Text = "Dosya"
        '
        'NewFile
        '
        Me.NewFile.BackColor = System.Drawing.Color.LightGray
        Me.NewFile.ForeColor = System.Drawing.Color.Black
        Me.NewFile.Image = My.Resources.Resources.Add
        Me.NewFile.Name = "NewFile"
        Me.NewFile.Size = New System.Drawing.Size(149, 24)
        Me.NewFile.Text = "Yeni"
        '
        'OpenFile
        '
        Me.OpenFile.BackColor = System.Drawing.Color.LightGray
        Me.OpenFile.ForeColor = System.Drawing.Color.Black
        Me.OpenFile.Image = My.Resources.Resources.OpenFile
        Me.OpenFile.Name = "OpenFile"
        Me.OpenFile.Size = New System.Drawing.Size(149, 24)
        Me.OpenFile.Text = "Aç"
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.LightGray
        Me.Save.ForeColor = System.Drawing.Color.Black
        Me.Save.Image = My.Resources.Resources.Save
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(149, 24)
        Me.Save.Text = "Kaydet"
        '
        'Scripts
        '
        Me.Scripts.BackColor = System.Drawing.Color.LightGray
        Me.Scripts.ForeColor = System.Drawing.Color.Black
        Me.Scripts.Image = My.Resources.Resources.Script
        Me.Scripts.Name = "Scripts"
        Me.Scripts.Size = New System.Drawing.Size(149, 24)
        Me.Scripts.Text = "Kod gezgini"
        '
        'Edit
        '
        Me.Edit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Undo, Me.Redo, Me.Cut, Me.Copy, Me.Paste, Me.SelectAll})
        Me.Edit.Image = CType(resources.GetObject("Edit.Image"), System.Drawing.Image)
        Me.Edit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Edit.Name = "Edit"
        Me.Edit.Size = New System.Drawing.Size(71, 23)
        Me.Edit.Text = "Düzenle"
        '
        'Undo
        '
        Me.Undo.Image = My.Resources.Resources.ArrowBack
        Me.Undo.Name = "Undo"
        Me.Undo.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.Undo.Size = New System.Drawing.Size(202, 24)
        Me.Undo.Text = "Geri al"
        '
        'Redo
        '
        Me.Redo.Image = My.Resources.Resources.ArrowForward
        Me.Redo.Name = "Redo"
        Me.Redo.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.Redo.Size = New System.Drawing.Size(202, 24)
        Me.Redo.Text = "İleri al"
        '
        'Cut
        '
        Me.Cut.Image = My.Resources.Resources.Cut
        Me.Cut.Name = "Cut"
        Me.Cut.ShortcutKeyDisplayString = "Ctrl+X"
        Me.Cut.Size = New System.Drawing.Size(202, 24)
        Me.Cut.Text = "Kes"
        '
        'Copy
        '
        Me.Copy.Image = My.Resources.Resources.Copy
        Me.Copy.Name = "Copy"
        Me.Copy.ShortcutKeyDisplayString = "Ctrl+C"
        Me.Copy.Size = New System.Drawing.Size(202, 24)
        Me.Copy.Text = "Kopyala"
        '
        'Paste
        '
        Me.Paste.Image = My.Resources.Resources.Paste
        Me.Paste.Name = "Paste"
        Me.Paste.ShortcutKeyDisplayString = "Ctrl+V"
        Me.Paste.Size = New System.Drawing.Size(202, 24)
        Me.Paste.Text = "Yapıştır"
        '
        'SelectAll
        '
        Me.SelectAll.Image = My.Resources.Resources._Select
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.ShortcutKeyDisplayString = "Ctrl+A"
        Me.SelectAll.Size = New System.Drawing.Size(202, 24)
        Me.SelectAll.Text = "Tümünü seç"
        '
        'Format
        '
        Me.Format.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Format.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFont})
        Me.Format.Image = CType(resources.GetObject("Format.Image"), System.Drawing.Image)
        Me.Format.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Format.Name = "Format"
        Me.Format.Size = New System.Drawing.Size(54, 23)
        Me.Format.Text = "Biçim"
        '
        'SelectFont
        '
        Me.SelectFont.Image = My.Resources.Resources.Font
        Me.SelectFont.Name = "SelectFont"
        Me.SelectFont.Size = New System.Drawing.Size(147, 24)
        Me.SelectFont.Text = "Yazı tipi seç"
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 23)
        Me.Label1.Text = "        "
        '
        'RunCode
        '
        Me.RunCode.Image = My.Resources.Resources.RunCode
        Me.RunCode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RunCode.Name = "RunCode"
        Me.RunCode.Size = New System.Drawing.Size(103, 23)
        Me.RunCode.Text = "Kodu çalıştır"
        '
        'InputBox
        '
        Me.InputBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.InputBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.InputBox.ForeColor = System.Drawing.Color.LightGray
        Me.InputBox.Location = New System.Drawing.Point(12, 74)
        Me.InputBox.Name = "InputBox"
        Me.InputBox.Size = New System.Drawing.Size(1086, 645)
        Me.InputBox.TabIndex = 13
        Me.InputBox.Text = ""
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ClearButton.BackgroundImage = My.Resources.Resources.Button
        Me.ClearButton.Location = New System.Drawing.Point(1023, 713)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton.TabIndex = 7
        Me.ClearButton.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 723)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(351, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "MelnoTo Orangepass ile ağ güvenliği sağlanmıştır."
        '
        'Kuiper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1110, 748)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.InputBox)
        Me.Controls.Add(Me.ControlBox)
        Me.Controls.Add(Me.Backvar)
        Me.Controls.Add(Me.ClearButtonLabel)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.WindowControlBox)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Kuiper"
        Me.Opacity = 0.95R
        Me.ShowIcon = False
        Me.Text = "Kuiper Studio"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        Me.ControlBox.ResumeLayout(False)
        Me.ControlBox.PerformLayout()
        CType(Me.ClearButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents ClearButton As PictureBox
    Friend WithEvents ClearButtonLabel As Label
    Friend WithEvents Backvar As Label
    Friend WithEvents ControlBox As ToolStrip
    Friend WithEvents FileDD As ToolStripDropDownButton
    Friend WithEvents NewFile As ToolStripMenuItem
    Friend WithEvents OpenFile As ToolStripMenuItem
    Friend WithEvents Save As ToolStripMenuItem
    Friend WithEvents Scripts As ToolStripMenuItem
    Friend WithEvents Edit As ToolStripDropDownButton
    Friend WithEvents Undo As ToolStripMenuItem
    Friend WithEvents Redo As ToolStripMenuItem
    Friend WithEvents Cut As ToolStripMenuItem
    Friend WithEvents Copy As ToolStripMenuItem
    Friend WithEvents Paste As ToolStripMenuItem
    Friend WithEvents SelectAll As ToolStripMenuItem
    Friend WithEvents InputBox As RichTextBox
    Friend WithEvents Format As ToolStripDropDownButton
    Friend WithEvents SelectFont As ToolStripMenuItem
    Friend WithEvents CodeFontDialog As FontDialog
    Friend WithEvents RunCode As ToolStripButton
    Friend WithEvents Label1 As ToolStripLabel
    Friend WithEvents Label2 As Label
End Class
