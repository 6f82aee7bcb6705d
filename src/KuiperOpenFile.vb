' Loads a text file into the main editor. The user types a path into FileLocationBox or picks one
' with the browse dialog, and the open button reads the whole file and pushes its text and path
' into the Kuiper form. The window is moved, closed and minimized through its own controls. Labels
' over the buttons forward their clicks to the button handlers.
Imports System.IO

Public Class KuiperOpenFile

    ''' <summary>
    ''' Holds the path of the last file that was read successfully; it is assigned only after the
    ''' read completes.
    ''' </summary>
    Private currentFile As String

#Region "Kontrol Kutusu Butonları"
    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = MouseButtons.Left Then
            Me.WindowControlBox.Capture = False
            ' Sending WM_NCLBUTTONDOWN with HTCAPTION (2) makes Windows treat the press as a
            ' title-bar click and start moving the window. The capture release just before it is
            ' needed so the control gives up the mouse.
            Dim message As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(message)
        End If
    End Sub

    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Me.Close()
    End Sub

    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

#Region "Ana alan butonları"

    Private Sub OpenFileButton_Click(sender As Object, e As EventArgs) Handles OpenFileButton.Click
        Dim currentFileContents As String

        Dim openFile As String
        openFile = FileLocationBox.Text

        ' True lets the reader pick the encoding from a byte order mark. A path that cannot be read
        ' is reported, and the editor keeps its text.
        Try
            Using streamReader As New StreamReader(openFile, True)
                currentFileContents = streamReader.ReadToEnd

            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Dosya açılamadı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        ' These updates run only when the read succeeded. They fill the editor, set the title and
        ' Backvar to the path, and clear the old output.
        Kuiper.InputBox.Text = currentFileContents
        currentFile = openFile
        Kuiper.WindowLabel.Text = "Kuiper Studio - " + currentFile
        Kuiper.Backvar.Text = currentFile
        Output.OutputBox.Clear()

    End Sub

    Private Sub OFBLabel_Click(sender As Object, e As EventArgs) Handles OFBLabel.Click
        ' Clicking the label text acts exactly like clicking the button.
        OpenFileButton_Click(sender, e)
    End Sub

    Private Sub BrowseButton_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click
        Try
            Dim open As New OpenFileDialog
            open.Title = "Dosya aç"
            open.Filter = "Metin belgeleri (*.txt)|*.txt|" + " Tüm dosyalar (*.*)|*.*"
            If open.ShowDialog() = DialogResult.OK Then
                ' Only fills in the path; nothing is read until the open button is clicked.
                FileLocationBox.Text = open.FileName
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BBLabel_Click(sender As Object, e As EventArgs) Handles BBLabel.Click
        BrowseButton_Click(sender, e)
    End Sub
#End Region

End Class
