Imports System.Data.OleDb
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Net.Mail
''' <summary>
''' Activates an extension for this machine. It sends the entered email and a machine identifier to
''' the configured URL and decrypts the quoted reply. It checks the identifier and expiry date in
''' the reply, stores the date in the registry and the reply in the local database, then restarts.
''' </summary>
Public Class frmExtension

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim check As MailAddress


        Try
            ' The MailAddress constructor throws on a malformed address, so it serves only as a
            ' validator here.
            check = New MailAddress((TextBox1.Text).Trim.ToString())

        Catch ex As Exception

            MessageBox.Show("Invalid email address. Try again")
            Exit Sub
        End Try


        Cursor = Cursors.WaitCursor
        Try
            Dim idENCODED As String = System.Web.HttpUtility.UrlEncode(CName)
            ' The identifier is sent with its hyphens removed, while later comparisons use the
            ' hyphenated form.
            Dim id As String = idENCODED.Replace("-", String.Empty)
            Dim emailENCODED As String = System.Web.HttpUtility.UrlEncode(TextBox1.Text.Trim)


            Dim URL As String = My.Settings.ExtensionUrl & "?idc=" & id & "&emailid=" & emailENCODED
            Dim objRequest As HttpWebRequest = WebRequest.Create(URL)
            Dim objResponse As HttpWebResponse = objRequest.GetResponse()
            Dim sread As Stream = objResponse.GetResponseStream()
            ' The reply is read as ASCII text in full before any of the checks below.
            Dim objReader As New StreamReader(sread, System.Text.ASCIIEncoding.ASCII)

            Dim strDoc As String = objReader.ReadToEnd()
            objResponse.Close()


            ' The checks are case-insensitive because the reply is lowered first.
            If strDoc.ToLower.Contains("already donated") Then

                MessageBox.Show("You have already donated topmost licensing")
                Close()
            ElseIf strDoc.ToLower.Contains("already exceeded") Then
                MessageBox.Show("Extension error!")
                Close()
            End If

            ' Only a reply containing an apostrophe is processed further. Any other reply falls
            ' through with no message.
            If strDoc.Contains("'") Then


                strDoc = strDoc.Trim()
                ' The trimmed reply must be non-empty and must both start and end with an
                ' apostrophe.
                If strDoc.Length < 1 Then
                    MessageBox.Show("Invalid response. Please try again next time")
                    Exit Sub
                ElseIf Not strDoc.Substring(0, 1).ToString = "'" Then
                    MessageBox.Show("Server error. Please resend the request next time.")
                    Exit Sub
                ElseIf Not strDoc.Substring(strDoc.Length - 1, 1).ToString = "'" Then
                    MessageBox.Show("Server error. Please resend the request next time.")
                    Exit Sub
                End If



                Dim strResponse As New String("")
                ' This strips the surrounding apostrophes, so "'abc'" becomes "abc". The inner
                ' text is the encrypted payload.
                strResponse = strDoc.Substring(1, strDoc.Length - 2)


                Dim Key As String = "<ENCRYPTION-KEY>"


                Dim strDecoded As String = String.Empty
                Try
                    strDecoded = Crypto.Cipher.Decrypt(strResponse, Key, "<SALT>", "AES", 7, "<INIT-VECTOR>", 128)


                Catch ex As Exception
                    MessageBox.Show("Extension error ! Error Code - 7645")
                    Exit Sub
                End Try


                Dim strDecodedID As String = String.Empty
                Dim startPosition As Integer = 0
                Dim sdate As Date

                Dim strDecodedID2 As String = String.Empty

                Try


                    ' The last character of the decrypted text is dropped. The first 12 characters
                    ' are the identifier, and everything after them is parsed as a date. For a
                    ' 23-character result, ss has 22 characters, and 10 of them (from index 12)
                    ' form the date.
                    Dim ss As String = strDecoded.Substring(0, strDecoded.Length - 1)

                    strDecodedID = ss.Substring(0, 12)
                    startPosition = ss.Length - 12
                    Dim gdate As Date = ss.Substring(12, startPosition)
                    sdate = gdate.ToShortDateString()

                    ' The 12 characters are regrouped as four-four-four with hyphens, to match the
                    ' hyphenated local identifier.
                    strDecodedID2 = strDecodedID.Substring(0, 4) & "-" & strDecodedID.Substring(4, 4) & "-" & strDecodedID.Substring(8, 4)

                Catch ex As Exception


                    MessageBox.Show("Extension error ! Error Code - 2754")
                    Exit Sub

                End Try

                ' Activation is accepted if the identifiers match exactly or if any two of the
                ' three four-character groups match. Otherwise it is refused.
                If strDecodedID2 = CName Then
                ElseIf strDecodedID2.Substring(0, 4) = CName.Substring(0, 4) And strDecodedID2.Substring(5, 4) = CName.Substring(5, 4) Then
                ElseIf strDecodedID2.Substring(0, 4) = CName.Substring(0, 4) And strDecodedID2.Substring(10, 4) = CName.Substring(10, 4) Then
                ElseIf strDecodedID2.Substring(5, 4) = CName.Substring(5, 4) And strDecodedID2.Substring(10, 4) = CName.Substring(10, 4) Then
                Else
                    MessageBox.Show("You can not activate the extension on a computer different from it's source computer")
                    Exit Sub

                End If


                My.Computer.Registry.CurrentUser.CreateSubKey("software\winpro")

                ' Only the expiry date is encrypted with the same cipher settings and stored under
                ' the current user's registry key.
                Dim str As String = Crypto.Cipher.Encrypt(sdate.ToShortDateString(), Key, "<SALT>", "AES", 7, "<INIT-VECTOR>", 128)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\software\winpro", "wpextrevhistory", str)
                Dim path As String = Application.StartupPath

                Dim conn As New OleDbConnection()
                Try
                    ' The Jet OLE DB provider opens db.dll in the application folder as an Access
                    ' database.
                    conn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;" & "data source= " + path + "\db.dll")
                    conn.Open()
                    Dim sql As String = "insert into extension (code) values(@code)"
                    Dim cmd As New OleDbCommand(sql, conn)
                    ' The still-encrypted payload, not the decrypted text, is inserted.
                    cmd.Parameters.AddWithValue("@code", strResponse)
                    cmd.ExecuteNonQuery()

                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message.ToString)


                Finally
                    ' The connection is closed whether or not the insert succeeded. A failed
                    ' insert only shows its message, and activation continues.
                    conn.Close()

                End Try


                MessageBox.Show("Thanks for donating ElnoLin Deluxe. You will be able to avail the product for free till " & sdate.ToShortDateString() & ". You will be notified when you are near the expiration date. ElnoLin Deluxe will now restart. Happy moments enjoyed through your attitude and the ElnoLin's perfection blended as one.")
                Application.Restart()
            End If
        Catch ex As Exception
            ' Any network, response or unexpected failure outside the inner handlers shows a
            ' generic error and closes the form.
            MessageBox.Show("Extension error!")
            Me.Close()

        End Try


        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmExtension_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The email box gets focus as soon as the form loads.
        TextBox1.Select()
        TextBox1.Focus()
    End Sub
End Class
