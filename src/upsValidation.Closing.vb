' On closing, the form either shows SAOut or sets SADesktop topmost, chosen by the exitTime flag.
Partial Public Class upsValidation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Defaults to False, so closing sets SADesktop topmost unless this is set first.
    ''' </summary>
    Private exitTime As Boolean

    ''' <summary>
    ''' Runs as the window closes.
    ''' </summary>
    Private Sub upsValidation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If exitTime Then
            Main.Instance.SAOut.Show()
        Else
            Main.Instance.SADesktop.TopMost = True
        End If
    End Sub
End Class
