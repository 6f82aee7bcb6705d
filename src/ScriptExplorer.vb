' Shows every .txt file under the KuiperStudio\scripts folder in My Documents, subfolders
' included, in a list on a borderless window. The add, open and save buttons hand their work to
' other forms. On load the folder is created if it is missing, then listed. Refresh clears the
' list and lists the folder again.
Imports System.IO
Public Class ScriptExplorer
    'Pencereyi sürüklemek için gerekli ayarlar
    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Mouse capture is released so the default window procedure can take the press as a
            ' press on the title bar, and Windows then moves the window with the mouse.
            WindowControlBox.Capture = False
            Dim m As Message = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            DefWndProc(m)
        End If
    End Sub

    'Pencereyi kapatmak için gerekli ayarlar
    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Close()
    End Sub

    'Pencereyi küçültmek için gerekli ayarlar
    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AddScript_Click(sender As Object, e As EventArgs) Handles AddScript.Click
        AddScriptDialog.Show()
    End Sub

    Private Sub OpenFile_Click(sender As Object, e As EventArgs) Handles OpenFile.Click
        KuiperOpenFile.Show()
    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        ' Clicks the Save button on the Kuiper form, so its save logic runs here too.
        Kuiper.Save.PerformClick()
    End Sub

    Private Sub ScriptExplorer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The folder is created first because GetFiles throws on a missing directory; a new folder
        ' simply gives an empty list.
        If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KuiperStudio\scripts\") = False Then

            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KuiperStudio\scripts\")

            Dim MainFiles As String() = System.IO.Directory.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KuiperStudio\scripts\", "*.txt",
                SearchOption.AllDirectories)

            ScriptList.Items.AddRange(MainFiles)
        Else
            Dim MainFiles As String() = System.IO.Directory.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KuiperStudio\scripts\", "*.txt",
                SearchOption.AllDirectories)

            ScriptList.Items.AddRange(MainFiles)

        End If
    End Sub

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles RefreshPage.Click
        Dim MainFiles As String() = System.IO.Directory.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KuiperStudio\scripts\", "*.txt",
                SearchOption.AllDirectories)

        ' Clearing first keeps each refresh from adding every path a second time.
        ScriptList.Items.Clear()
        ScriptList.Items.AddRange(MainFiles)
    End Sub

End Class
