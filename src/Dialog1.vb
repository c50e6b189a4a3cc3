Public Class Dialog1
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' CancelAsync throws InvalidOperationException when WorkerSupportsCancellation is False,
        ' hence that check. It only sets CancellationPending, so the work stops only if frmMain's
        ' DoWork polls that flag.
        If frmMain.SortWorker.IsBusy Then
            If frmMain.SortWorker.WorkerSupportsCancellation Then
                frmMain.SortWorker.CancelAsync()
            End If
        End If
        ' The dialog closes at once, without waiting for frmMain's worker to stop.
        Me.Close()
    End Sub
    Private Sub Dialog1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ProgressBar1.Value = 100 Then
            frmMain.Enabled = True
        Else
            If frmMain.SortWorker.IsBusy Then
                If frmMain.SortWorker.WorkerSupportsCancellation Then
                    frmMain.SortWorker.CancelAsync()
                End If
            End If
            frmMain.Enabled = True
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        frmMain.Enabled = False
        Cancel_Button.Enabled = True
        Button2.Visible = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Private Sub backgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shell returns once explorer has started, so the dialog closes without waiting for the
        ' folder window.
        Shell("explorer.exe """ & DB_PATH, vbNormalFocus)
        Me.Close()
    End Sub
End Class
