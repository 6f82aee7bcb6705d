Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PelnoVex.Kuiper
        End Sub

        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.PelnoVex.KuiperSplashScreen
        End Sub
    End Class
End Namespace
