' Checks a typed account number against ship_ups in the Jet database beside the executable. On a
' match it stores the number on shipper and closes the form, and the added flag then makes closing
' show upsValidation.
Imports System.Data.OleDb

Public Class upsAddNegotiated
    ''' <summary>
    ''' Stays False unless a lookup succeeds, so any other way of closing the form skips
    ''' upsValidation.
    ''' </summary>
    Dim added As Boolean = False

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the trimmed length is checked, so any six characters, not just digits, reach the
        ' lookup.
        If txtAcct.Text.Trim.Length <> 6 Then
            MessageBox.Show("The account number should be 6 digits", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
            Exit Sub
        End If
        Dim path As String = Application.StartupPath
        Dim cn As New OleDbConnection
        Try
            cn = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & "\codb030.mdb")
            cn.Open()
            Dim strSQL As String = "SELECT domestic_acct FROM ship_ups WHERE domestic_acct = @domestic_acct"
            Dim client_cmd As OleDbCommand
            client_cmd = New OleDbCommand(strSQL, cn)
            client_cmd.Parameters.AddWithValue("@domestic_acct", txtAcct.Text.Trim)
            Dim client_reader As OleDbDataReader
            client_reader = client_cmd.ExecuteReader(CommandBehavior.SingleRow)
            ' One matching row is enough to accept the account, and the number saved is trimmed
            ' and upper-cased.
            If client_reader.Read Then
                shipper.upsAccount = True
                shipper.upsAccountNumber = txtAcct.Text.Trim.ToUpper()
                added = True
                Me.Close()
            Else
                MessageBox.Show("Account not found in the Shipper database.")
                added = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs even after Me.Close in the Try, so the connection is closed on a match, a miss
            ' or an error.
            cn.Close()
        End Try
    End Sub

    Private Sub formclose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If added = True Then
            upsValidation.Show()
        End If
    End Sub

    Private Sub upsSignOnInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
