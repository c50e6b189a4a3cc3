Imports System.Data.OleDb

Public Class ServiceSetup

    Private Sub ServiceSetup_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim stpath As String '(full path)
        stpath = Application.StartupPath()

        ' con1 is created empty first so that the Finally block has an object to close even when
        ' the real constructor or Open throws.
        Dim con1 As OleDbConnection = New OleDbConnection
        Try
            con1 = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & stpath & "\courierdb.accdb;")

            con1.Open()

            ' The statement has no WHERE clause, so it updates every row of ServiceSetup; the
            ' table is treated as holding one settings row.
            Dim strSQL As String = "UPDATE ServiceSetup Set FedexAuthorization=@fauth, FedexPassword=@fpassword, FedexAccount=@facct, FedexMeter=@fmeter"

            Dim cmd1 As New OleDbCommand(strSQL, con1)
            ' OleDb binds parameters by the order they are added, not by name, so these four must
            ' follow the order of the placeholders in strSQL.
            cmd1.Parameters.AddWithValue("@fauth", Me.txtFedexAuthorization.Text.Trim)
            cmd1.Parameters.AddWithValue("@fpassword", Me.txtFedexPassword.Text.Trim)
            cmd1.Parameters.AddWithValue("@facct", Me.txtFedexAcct.Text.Trim)
            cmd1.Parameters.AddWithValue("@fmeter", Me.txtFedexMeter.Text.Trim)
            cmd1.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con1.Close()
        End Try
        ' This runs whether or not the update succeeded. Closing raises FormClosing, which writes
        ' all eight fields again, UPS included.
        Me.Close()
    End Sub


    Private Sub ServiceSetup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim stpath As String '(full path)
        stpath = Application.StartupPath()
        Dim sqlConnection1 As OleDbConnection = New OleDbConnection
        Try

            sqlConnection1 = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & stpath & "\courierdb.accdb;")
            sqlConnection1.Open()

            ' Like the save button's update, this has no WHERE clause and overwrites every row
            ' with the box contents.
            Dim strSQL As String = "UPDATE ServiceSetup set FedexAuthorization=@fauth, FedexPassword=@fpassword , FedexAccount=@facct,FedexMeter=@fmeter,UPSLicNo= @upslicNo, UPSUserName=@upsUsername, UPSPassword=@upsPassword, UPSAccount=@upsAccount"

            Dim cmd1 As New OleDbCommand(strSQL, sqlConnection1)

            cmd1.Parameters.AddWithValue("@fauth", Me.txtFedexAuthorization.Text.Trim)
            cmd1.Parameters.AddWithValue("@fpassword", Me.txtFedexPassword.Text.Trim)
            cmd1.Parameters.AddWithValue("@facct", Me.txtFedexAcct.Text.Trim)
            cmd1.Parameters.AddWithValue("@fmeter", Me.txtFedexMeter.Text.Trim)

            ' These parameter names differ from the placeholders, but binding is positional. The
            ' fifth to eighth values fill UPSLicNo, UPSUserName, UPSPassword and UPSAccount in
            ' that order, taken from txtUPSLicNo, txtUPSUser, txtUPSPassword and txtUPSAcct.
            cmd1.Parameters.AddWithValue("@UPSUserName", Me.txtUPSLicNo.Text.Trim)
            cmd1.Parameters.AddWithValue("@UPSPassword", Me.txtUPSUser.Text.Trim)
            cmd1.Parameters.AddWithValue("@UPSAccount", Me.txtUPSPassword.Text.Trim)
            cmd1.Parameters.AddWithValue("@UPSLicNo", Me.txtUPSAcct.Text.Trim)

            cmd1.ExecuteNonQuery()

        Catch ex As Exception
            ' The error is only shown; the close is not cancelled, so the form still closes with
            ' its values unsaved.
            MessageBox.Show(ex.Message)
        Finally
            sqlConnection1.Close()


        End Try

    End Sub

    'Setting pane
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This handler runs on form Load, not on a button click, and fills the boxes before the
        ' user sees them.
        Dim stpath As String '(full path)
        stpath = Application.StartupPath()

        Dim sqlConnection12 As OleDbConnection = New OleDbConnection
        Try

            sqlConnection12 = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & stpath & "\courierdb.accdb;")
            sqlConnection12.Open()
            Dim getrecord As String

            getrecord = "SELECT  FedexAuthorization ,FedexPassword ,FedexMeter ,FedexAccount, UPSLicNo, UPSPassword, UPSUserName, UPSAccount  From ServiceSetup"
            Dim cmd1 As New OleDbCommand(getrecord, sqlConnection12)
            ' SingleRow means only the first row is read. If the table is empty, Read returns
            ' False and every box keeps its designer value.
            Dim reader As OleDbDataReader = cmd1.ExecuteReader(CommandBehavior.SingleRow)
            If reader.Read Then
                ' A NULL column becomes an empty box, so a later save writes an empty string in
                ' place of the NULL.
                If IsDBNull(reader.Item("FedexAuthorization")) Then
                    Me.txtFedexAuthorization.Text = String.Empty
                Else
                    Me.txtFedexAuthorization.Text = reader.Item("FedexAuthorization").ToString

                End If


                If IsDBNull(reader.Item("FedexPassword")) Then
                    Me.txtFedexPassword.Text = String.Empty
                Else
                    Me.txtFedexPassword.Text = reader.Item("FedexPassword").ToString

                End If

                If IsDBNull(reader.Item("FedexAccount")) Then
                    Me.txtFedexAcct.Text = String.Empty
                Else
                    Me.txtFedexAcct.Text = reader.Item("FedexAccount").ToString

                End If


                If IsDBNull(reader.Item("FedexMeter")) Then
                    Me.txtFedexMeter.Text = String.Empty
                Else
                    Me.txtFedexMeter.Text = reader.Item("FedexMeter").ToString

                End If

                'UPSLicNo, UPSPassword, UPSUserName, UPSAccount

                If IsDBNull(reader.Item("UPSLicNo")) Then
                    Me.txtUPSLicNo.Text = String.Empty
                Else
                    Me.txtUPSLicNo.Text = reader.Item("UPSLicNo").ToString

                End If
                If IsDBNull(reader.Item("UPSUserName")) Then
                    Me.txtUPSUser.Text = String.Empty
                Else
                    Me.txtUPSUser.Text = reader.Item("UPSUserName").ToString

                End If
                If IsDBNull(reader.Item("UPSPassword")) Then
                    Me.txtUPSPassword.Text = String.Empty
                Else
                    Me.txtUPSPassword.Text = reader.Item("UPSPassword").ToString

                End If
                If IsDBNull(reader.Item("UPSAccount")) Then
                    Me.txtUPSAcct.Text = String.Empty
                Else
                    Me.txtUPSAcct.Text = reader.Item("UPSAccount").ToString

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlConnection12.Close()
        End Try

    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closing also runs FormClosing, so the current box contents are saved on this path too.
        Me.Close()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens the FedEx developer page through the shell, which uses the default browser.
        System.Diagnostics.Process.Start("https://www.fedex.com/en-us/developer.html")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mypath As String = Application.StartupPath
        Try
            System.Diagnostics.Process.Start(mypath + "\Defaults.pdf")
        Catch ex As Exception
            MessageBox.Show("Defaults Link is to be setup, please consult CYTEVIO")
            Return
        End Try

    End Sub
    ''' <summary>
    ''' The stored FedEx key, password, account and meter, for the screens that call FedEx.
    ''' </summary>
    Friend Shared Function StoredFedex() As String()
        ' The array holds authorization, password, account and meter, in the order of this SELECT.
        ' DBNull.ToString gives an empty string, so a NULL column yields an empty entry. Using
        ' closes the connection on return.
        Using db As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\courierdb.accdb;")
            db.Open()
            Dim reader As OleDbDataReader = New OleDbCommand("SELECT FedexAuthorization, FedexPassword, FedexAccount, FedexMeter FROM ServiceSetup", db).ExecuteReader(CommandBehavior.SingleRow)
            reader.Read()
            Return {reader("FedexAuthorization").ToString(), reader("FedexPassword").ToString(), reader("FedexAccount").ToString(), reader("FedexMeter").ToString()}
        End Using
    End Function
End Class
