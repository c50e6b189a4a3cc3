' Decides what follows when this form closes, based on three flags. In service mode it opens the
' customer licence form, in exe or setup mode the matching licence form, and otherwise it asks the
' user to confirm closing.
Partial Public Class upsAccessLic
    Inherits System.Windows.Forms.Form

    Private isExe As Boolean
    Private isSetup As Boolean
    Private isService As Boolean

    Private Sub CheckingRegForAccess(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' isService is tested first, so it wins even when isExe or isSetup is also set.
        If Me.isService Then
            Core.Instance.FrmCustomerLisenceInfo().Show()
        Else
            If Me.isExe = False Then
                If isSetup Then
                    Core.Instance.FrmSetupLisenceInfo().Show()
                Else
                    ' Reached only when no flag is set. Answering No cancels the close and keeps
                    ' this form open.
                    If MessageBox.Show(l.dw(-364654963), l.dw(-364655160), System.Windows.Forms.MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        e.Cancel = False
                    Else
                        e.Cancel = True
                    End If
                End If
            Else
                Core.Instance.FrmExeLisenceInfo().Show()
            End If
        End If
    End Sub
End Class
