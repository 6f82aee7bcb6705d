''' <summary>
''' Handles the form's own title controls: a left press on the control box is handed to the default
''' window procedure, minimize minimizes, and close only hides the form.
''' </summary>
Public Class Output
    Private Sub WindowControlBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first so the control box stops holding the mouse before the
            ' default procedure gets the message.
            WindowControlBox.Capture = False
            Dim inWnd As Message = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            DefWndProc(inWnd)
        End If
    End Sub

    Private Sub CloseWindow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseWindow.Click
        ' Hiding leaves the form undisposed, so it can be shown again.
        Hide()
    End Sub
    Private Sub MinimizeWindow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimizeWindow.Click
        WindowState = FormWindowState.Minimized
    End Sub
End Class
