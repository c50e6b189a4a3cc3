''' <summary>
''' A small dialog: one button closes it, and the other opens score.asp from the application folder
''' with the system's default handler. If that launch fails, it shows a message instead.
''' </summary>
Public Class formNew
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim exlocation As String = """" & Application.StartupPath & "\score.asp"""
        Try


            System.Diagnostics.Process.Start(exlocation)

        Catch ex As Exception

            MessageBox.Show("Scoreboard is not available")


        End Try

    End Sub

End Class
