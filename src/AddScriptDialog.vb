' Lets the user write a script and save it as a UTF-8 text file under
' MyDocuments\KuiperStudio\scripts, in a borderless window whose custom bar can drag, minimize and
' close it. The save handler creates the folder, settles the .txt extension, writes the text and
' then shows a notice. The copy handler fills the script box from the Kuiper form's InputBox, and
' each label forwards its click to its button's handler.
Imports System.IO
Imports System.Text

Public Class AddScriptDialog
    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing capture lets the message below act as a native left press on the title bar
            ' (&HA1 is WM_NCLBUTTONDOWN, 2 is HTCAPTION), so Windows drags the form.
            WindowControlBox.Capture = False
            Dim m As Message = Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Me.Close()
    End Sub

    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub CreateFileButton_Click(sender As Object, e As EventArgs) Handles CreateFileButton.Click
        Dim path As String
        ' CreateDirectory makes the folder on first save and does nothing when it already exists.
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\KuiperStudio\scripts\")

        ' A name already ending in ".txt" is used as typed; otherwise ".txt" is appended, so
        ' "boot" becomes "boot.txt". The check is case-sensitive, so "boot.TXT" is saved as
        ' "boot.TXT.txt".
        If FileNameBox.Text.EndsWith(".txt") Then
            path = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\KuiperStudio\scripts\" + FileNameBox.Text
            Dim creator As FileStream
            ' File.Create replaces any file of the same name.
            creator = File.Create(path)
            Dim info As Byte() = New UTF8Encoding(True).GetBytes(ScriptBox.Text)
            creator.Write(info, 0, info.Length)
            creator.Close()
            SaveFileWarning.Show()
        Else
            path = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\KuiperStudio\scripts\" + FileNameBox.Text + ".txt"
            Dim creator As FileStream
            creator = File.Create(path)
            Dim info As Byte() = New UTF8Encoding(True).GetBytes(ScriptBox.Text)
            creator.Write(info, 0, info.Length)
            creator.Close()
            SaveFileWarning.Show()
        End If
    End Sub

    Private Sub CFBLabel_Click(sender As Object, e As EventArgs) Handles CFBLabel.Click
        ' Clicking the label runs the same save as the button.
        CreateFileButton_Click(sender, e)
    End Sub

    Private Sub CFCCButton_Click(sender As Object, e As EventArgs) Handles CFCCButton.Click
        ' Replaces the script box's contents with the Kuiper form's InputBox text.
        ScriptBox.Text = Kuiper.InputBox.Text
    End Sub

    Private Sub CFCCButtonLabel_Click(sender As Object, e As EventArgs) Handles CFCCButtonLabel.Click
        CFCCButton_Click(sender, e)
    End Sub
End Class
