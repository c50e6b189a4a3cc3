' Closes the license form from either button while recording the choice in continueLoading: Save
' sets it True, and Cancel sets it False and also clears wantedToCancel. bxcountryCodes exposes
' the designer's cbo_stateProv combo box under another name.
Partial Public Class upsAccessLic
    Inherits System.Windows.Forms.Form
    Private continueLoading As Boolean
    ''' <summary>
    ''' The country list that Load selects from is the designer's cbo_stateProv.
    ''' </summary>
    Private ReadOnly Property bxcountryCodes As ComboBox
        Get
            Return cbo_stateProv
        End Get
    End Property
    Private wantedToCancel As Boolean

    Private Sub cmdOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Save.Click
        continueLoading = True
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Cancel.Click
        wantedToCancel = False
        continueLoading = False
        Me.Close()
    End Sub
End Class
