''' <summary>
''' Closes this window when the user clicks the picture box image.
''' </summary>
Public Class frmHelpMap
    Private Sub frmHelpMap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
