Partial Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Development builds get a separate splash image.
        If Main.dev = True Then
            Me.BackgroundImage = My.Resources.cl_splash_200_70
        Else
            Me.BackgroundImage = My.Resources.COURIER_SPLASH
        End If
        Me.lblCopy.Text = "Copies monitored: " & Main.cCount
        ' Reports the entry executable's version, not necessarily this assembly's.
        Me.lblDevVersion.Text = "Software Version: " & System.Reflection.Assembly.GetEntryAssembly.GetName.Version.ToString

    End Sub

End Class
