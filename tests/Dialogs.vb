''' <summary>
''' Runs an action that may open message boxes or modal screens, closes each one as it appears and
''' returns their captions, so that no test waits on a dialog.
''' </summary>
Module Dialogs
    Function Answering(action As Action, ParamArray keep As Form()) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If open.Modal AndAlso Not keep.Contains(open) Then
                        captions.Add(open.Text)
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return captions
    End Function
End Module
