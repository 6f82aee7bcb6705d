<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Output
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Output))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OutputBox = New System.Windows.Forms.RichTextBox()
        Me.CodeList = New System.Windows.Forms.ListBox()
        Me.WindowControlBox.SuspendLayout()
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
        Me.WindowControlBox.Size = New System.Drawing.Size(745, 25)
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
        Me.WindowLabel.Size = New System.Drawing.Size(91, 22)
        Me.WindowLabel.Text = "Kuiper Studio"
        '
        'OutputBox
        '
        Me.OutputBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.OutputBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OutputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OutputBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.OutputBox.ForeColor = System.Drawing.Color.LightGray
        Me.OutputBox.Location = New System.Drawing.Point(0, 25)
        Me.OutputBox.Name = "OutputBox"
        Me.OutputBox.ReadOnly = True
        Me.OutputBox.Size = New System.Drawing.Size(745, 478)
        Me.OutputBox.TabIndex = 15
        Me.OutputBox.Text = ""
        '
        'CodeList
        '
        Me.CodeList.BackColor = System.Drawing.Color.DimGray
        Me.CodeList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CodeList.ForeColor = System.Drawing.Color.LightGray
        Me.CodeList.FormattingEnabled = True
        Me.CodeList.ItemHeight = 18
        Me.CodeList.Location = New System.Drawing.Point(459, 25)
        Me.CodeList.Name = "CodeList"
        Me.CodeList.Size = New System.Drawing.Size(64, 18)
        Me.CodeList.TabIndex = 16
        Me.CodeList.Visible = False
        '
        'Output
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(745, 503)
        Me.Controls.Add(Me.CodeList)
        Me.Controls.Add(Me.OutputBox)
        Me.Controls.Add(Me.WindowControlBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Output"
        Me.Opacity = 0.95R
        Me.Text = "Output"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WindowControlBox As System.Windows.Forms.ToolStrip
    Friend WithEvents CloseWindow As System.Windows.Forms.ToolStripButton
    Friend WithEvents MinimizeWindow As System.Windows.Forms.ToolStripButton
    Friend WithEvents WindowLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OutputBox As System.Windows.Forms.RichTextBox
    Friend WithEvents CodeList As ListBox
End Class
