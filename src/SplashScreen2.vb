Public NotInheritable Class SplashScreen2
    Private Sub SplashScreen2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Same image choice as SplashScreen1; change both together to keep them consistent.
        If Main.dev = True Then
            Me.BackgroundImage = My.Resources.cl_splash_200_70
        Else
            Me.BackgroundImage = My.Resources.COURIER_SPLASH
        End If
    End Sub
End Class
