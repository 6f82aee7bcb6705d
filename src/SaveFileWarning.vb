''' <summary>
''' Handles a warning form's controls like the output window, except that the close button, the OK
''' button and the OK label all close the form rather than hiding it.
''' </summary>
Public Class SaveFileWarning
    Private Sub WindowControlBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released before the message is sent.
            WindowControlBox.Capture = False
            Dim inWnd As Message = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            DefWndProc(inWnd)
        End If
    End Sub

    Private Sub CloseWindow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseWindow.Click
        Close()
    End Sub
    Private Sub MinimizeWindow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimizeWindow.Click
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        Close()
    End Sub
    Private Sub OkButtonLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButtonLabel.Click
        ' Routing through the button handler keeps label and button clicks identical.
        OkButton_Click(sender, e)
    End Sub
End Class
