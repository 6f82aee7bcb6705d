''' <summary>
''' Splash screen window that can be dragged by pressing the left mouse button anywhere on it. The
''' form itself, its animation, its title and its version label all send their mouse-down events to
''' one handler.
''' </summary>
Public NotInheritable Class KuiperSplashScreen

#Region "Açık Kontrol Menüsü"
    Private Sub KuiperSplashScreen_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Releases capture from the control that got the press (the sender), so the
            ' caption-click message sent next can start a window move.
            CType(sender, Control).Capture = False
            Dim message As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(message)
        End If
    End Sub


    Private Sub SplashScreenGIF_MouseDown(sender As Object, e As MouseEventArgs) Handles SplashScreenGIF.MouseDown
        KuiperSplashScreen_MouseDown(sender, e)
    End Sub

    Private Sub ApplicationTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles ApplicationTitle.MouseDown
        KuiperSplashScreen_MouseDown(sender, e)
    End Sub

    Private Sub VersionLabel_MouseDown(sender As Object, e As MouseEventArgs) Handles VersionLabel.MouseDown
        KuiperSplashScreen_MouseDown(sender, e)
    End Sub
#End Region

End Class
