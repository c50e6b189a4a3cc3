Partial Public Class upsAccessLic
    Inherits System.Windows.Forms.Form
    Private continueLoading As Boolean
    Private wantedToCancel As Boolean

    ''' <summary>
    ''' Both buttons close the dialog; continueLoading ends True only after Okay, False after
    ''' Cancel.
    ''' </summary>
    Private Sub cmdOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        continueLoading = True
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wantedToCancel = False
        continueLoading = False
        Me.Close()
    End Sub
End Class
