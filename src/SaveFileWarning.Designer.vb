<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveFileWarning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaveFileWarning))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.PictureBox()
        Me.OkButtonLabel = New System.Windows.Forms.Label()
        Me.WindowControlBox.SuspendLayout()
        CType(Me.OkButton, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.WindowControlBox.Size = New System.Drawing.Size(213, 25)
        Me.WindowControlBox.TabIndex = 2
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Dosya başarıyla kaydedildi."
        '
        'OkButton
        '
        Me.OkButton.Image = My.Resources.Resources.Button
        Me.OkButton.Location = New System.Drawing.Point(112, 60)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(85, 34)
        Me.OkButton.TabIndex = 4
        Me.OkButton.TabStop = False
        '
        'OkButtonLabel
        '
        Me.OkButtonLabel.AutoSize = True
        Me.OkButtonLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.OkButtonLabel.Location = New System.Drawing.Point(134, 72)
        Me.OkButtonLabel.Name = "OkButtonLabel"
        Me.OkButtonLabel.Size = New System.Drawing.Size(42, 13)
        Me.OkButtonLabel.TabIndex = 5
        Me.OkButtonLabel.Text = "Tamam"
        '
        'SaveFileWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(213, 100)
        Me.Controls.Add(Me.OkButtonLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WindowControlBox)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SaveFileWarning"
        Me.Opacity = 0.95R
        Me.ShowInTaskbar = False
        Me.Text = "SaveFileWarning"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        CType(Me.OkButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WindowControlBox As System.Windows.Forms.ToolStrip
    Friend WithEvents CloseWindow As System.Windows.Forms.ToolStripButton
    Friend WithEvents MinimizeWindow As System.Windows.Forms.ToolStripButton
    Friend WithEvents WindowLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.PictureBox
    Friend WithEvents OkButtonLabel As System.Windows.Forms.Label
End Class
