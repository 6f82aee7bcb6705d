<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScriptExplorer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScriptExplorer))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.ToolStripLabel()
        Me.Save = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OpenFile = New System.Windows.Forms.ToolStripButton()
        Me.AddScript = New System.Windows.Forms.ToolStripButton()
        Me.RefreshPage = New System.Windows.Forms.ToolStripButton()
        Me.ScriptList = New System.Windows.Forms.ListBox()
        Me.WindowControlBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'WindowControlBox
        '
        Me.WindowControlBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WindowControlBox.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.WindowControlBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseWindow, Me.MinimizeWindow, Me.Label1, Me.Save, Me.WindowLabel, Me.OpenFile, Me.AddScript, Me.RefreshPage})
        Me.WindowControlBox.Location = New System.Drawing.Point(0, 0)
        Me.WindowControlBox.Name = "WindowControlBox"
        Me.WindowControlBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.WindowControlBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WindowControlBox.Size = New System.Drawing.Size(595, 25)
        Me.WindowControlBox.TabIndex = 1
        Me.WindowControlBox.Text = "Pencere denetim kutusu"
        '
        'CloseWindow
        '
        Me.CloseWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseWindow.Image = Global.PelnoVex.My.Resources.Resources.Close
        Me.CloseWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseWindow.Name = "CloseWindow"
        Me.CloseWindow.Size = New System.Drawing.Size(23, 22)
        Me.CloseWindow.Text = "Kapat"
        '
        'MinimizeWindow
        '
        Me.MinimizeWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MinimizeWindow.Image = Global.PelnoVex.My.Resources.Resources.Minimize
        Me.MinimizeWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MinimizeWindow.Name = "MinimizeWindow"
        Me.MinimizeWindow.Size = New System.Drawing.Size(23, 22)
        Me.MinimizeWindow.Text = "Küçült"
        '
        'Label1
        '
        Me.Label1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 22)
        Me.Label1.Text = "         "
        '
        'Save
        '
        Me.Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(23, 22)
        Me.Save.Text = "Kaydet"
        '
        'WindowLabel
        '
        Me.WindowLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.WindowLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.WindowLabel.ForeColor = System.Drawing.Color.LightGray
        Me.WindowLabel.Image = Global.PelnoVex.My.Resources.Resources.Kuiper_Studio_Logo
        Me.WindowLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.WindowLabel.Name = "WindowLabel"
        Me.WindowLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WindowLabel.Size = New System.Drawing.Size(91, 22)
        Me.WindowLabel.Text = "Kuiper Studio"
        '
        'OpenFile
        '
        Me.OpenFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenFile.ForeColor = System.Drawing.Color.LightGray
        Me.OpenFile.Image = Global.PelnoVex.My.Resources.Resources.OpenFile
        Me.OpenFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenFile.Name = "OpenFile"
        Me.OpenFile.Size = New System.Drawing.Size(23, 22)
        Me.OpenFile.Text = "Dosya Aç"
        '
        'AddScript
        '
        Me.AddScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddScript.Image = Global.PelnoVex.My.Resources.Resources.Add
        Me.AddScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddScript.Name = "AddScript"
        Me.AddScript.Size = New System.Drawing.Size(23, 22)
        Me.AddScript.Text = "Kod ekle"
        '
        'RefreshPage
        '
        Me.RefreshPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RefreshPage.Image = Global.PelnoVex.My.Resources.Resources.Refresh
        Me.RefreshPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshPage.Name = "RefreshPage"
        Me.RefreshPage.Size = New System.Drawing.Size(23, 22)
        Me.RefreshPage.Text = "Listeyi yenile"
        '
        'ScriptList
        '
        Me.ScriptList.BackColor = System.Drawing.Color.Gray
        Me.ScriptList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScriptList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ScriptList.ForeColor = System.Drawing.Color.LightGray
        Me.ScriptList.FormattingEnabled = True
        Me.ScriptList.ItemHeight = 18
        Me.ScriptList.Location = New System.Drawing.Point(12, 41)
        Me.ScriptList.Name = "ScriptList"
        Me.ScriptList.Size = New System.Drawing.Size(571, 306)
        Me.ScriptList.TabIndex = 2
        '
        'ScriptExplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(595, 360)
        Me.Controls.Add(Me.ScriptList)
        Me.Controls.Add(Me.WindowControlBox)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ScriptExplorer"
        Me.Opacity = 0.95R
        Me.Text = "Kod Gezgini"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents Label1 As ToolStripLabel
    Friend WithEvents Save As ToolStripButton
    Friend WithEvents AddScript As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents OpenFile As ToolStripButton
    Friend WithEvents ScriptList As ListBox
    Friend WithEvents RefreshPage As ToolStripButton
End Class
