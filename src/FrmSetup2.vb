' Loads the one-row CustomerInfo settings from the Jet database beside the executable into this
' setup window, and writes them back after editing. Load fills the controls from the row. Button3
' validates and saves, then closes, and FormClosing saves again on every close while copying the
' pickup choices onto frmMain's radio buttons. Button4 checks a registration key, stores an
' encrypted expiration date in the current user's registry, and stores the key text in
' CustomerInfo.cName1. Each database step opens its own OleDbConnection with the same connection
' string and closes it in a Finally block.
Imports System.Data.OleDb
Partial Public Class frmSetup2
    Private AutoUpdateSoftware As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Settings are written on every close, including the closes issued by Button3 and Button4. The
    ''' chosen radio buttons are also copied to frmMain, the main window.
    ''' </summary>
    Private Sub frmSetup2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim strFolderPath As String = Application.StartupPath
        Dim cn As New OleDbConnection
        Try


        cn = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
        cn.Open()

        ' OleDb binds each ? placeholder by position, not by name, so the AddWithValue calls below
        ' must stay in the same order as the twelve columns in the SET list. With no WHERE clause,
        ' every CustomerInfo row receives these values.
        Dim sql As String = "Update CustomerInfo Set cName1=?,Sender6=?,Sender5=?,cCompany=?,cAddress1=?,cCity=?,cState=?,cPostalCode=?,cCountry=?,Sender3=?,Sender4=?,Sender2=?"
        Dim cmd As New OleDbCommand(sql, cn)
        cmd.Parameters.AddWithValue("@p1", fileType.SelectedItem.ToString.Trim)
        cmd.Parameters.AddWithValue("@p2", defaultCharge.Text.Trim)
        ' Each checked radio adds a value for the Sender5 slot. The words Off, Both, List and
        ' Import are the same ones Load matches when it restores the radios.
        If radioOff.Checked = True Then
            cmd.Parameters.AddWithValue("@p3", "Off")
        End If
        If radioBoth.Checked = True Then
            cmd.Parameters.AddWithValue("@p3", "Both")
        End If
        If radioList.Checked = True Then
            cmd.Parameters.AddWithValue("@p3", "List")
        End If
        If radioAcct.Checked = True Then
            cmd.Parameters.AddWithValue("@p3", "Import")
        End If
        cmd.Parameters.AddWithValue("@p4", txtCompany.Text.Trim)
        cmd.Parameters.AddWithValue("@p5", txtStreet1.Text.Trim)
        cmd.Parameters.AddWithValue("@p6", txtCity.Text.Trim)
        ' State is stored upper-cased, and Load shows it as stored, so after a save and reload the
        ' box holds capitals.
        cmd.Parameters.AddWithValue("@p7", txtState.Text.Trim.ToUpper)
        cmd.Parameters.AddWithValue("@p8", txtZip.Text.Trim)
        cmd.Parameters.AddWithValue("@p9", txtCountry.Text.Trim)
        If radioDaily.Checked = True Then
            cmd.Parameters.AddWithValue("@p10", "Per Load")
        ElseIf radioOccasional.Checked = True Then
            ' This parameter is named differently from its neighbours but still fills the tenth
            ' placeholder (Sender3), because binding is by position.
            cmd.Parameters.AddWithValue("Sender3", "Once Daily")
        End If
        If radioStartFedex.Checked = True Then
            cmd.Parameters.AddWithValue("@P11", "G Rates")
        ElseIf radioStartUPS.Checked = True Then
            cmd.Parameters.AddWithValue("@P11", "UPS")
        End If
        If radioUPSDaily.Checked = True Then
            cmd.Parameters.AddWithValue("@P12", "Per Load")
            ' Besides being saved, the choice is pushed to the matching radio on frmMain, so the
            ' main window reflects it without rereading the database.
            My.Forms.frmMain.radioUPSDaily.Checked = True
        ElseIf radioUPSOccasional.Checked = True Then
            cmd.Parameters.AddWithValue("@P12", "Once Daily")
            My.Forms.frmMain.radioUPSOccasional.Checked = True
        ElseIf RadioUPSRetail.Checked = True Then
            cmd.Parameters.AddWithValue("@P12", "Retail")
            My.Forms.frmMain.radioUPSRetail.Checked = True
        End If
        cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' Errors are only reported, and e.Cancel is never set, so a failed save does not keep
            ' the form open.
            MessageBox.Show(ex.Message.ToString)
        Finally
            cn.Close()
        End Try
        ' These frmMain updates run after the Finally, so the main window's pickup radios change
        ' even when the save failed.
        If radioDaily.Checked = True Then
            My.Forms.frmMain.radioRegularPickup.Checked = True
        End If
        If radioOccasional.Checked = True Then
            My.Forms.frmMain.RadioOccasionialPickup.Checked = True
        End If
    End Sub

    Private Sub frmSetup2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AutoUpdateSoftware = False
        ' A fixed short-date text selects the monthly wording. ToShortDateString follows the
        ' current culture, so the match depends on the machine's date format.
        If CurrentExpiration.ToShortDateString.Contains("5/5/2008") = True Then
            lblExpir.Text = "Registration Expires Monthly"
        Else
            lblExpir.Text = "Registration Expires " & CurrentExpiration.ToShortDateString & " if you add a location branch to any registration you create."
        End If

        ' These defaults are shown before the database read, and a non-null cName1 replaces the
        ' Excel choice.
        fileType.SelectedItem = "Excel"
        labelCurrentKey.Text = EditionType

        Dim s As OleDbDataReader
        Dim strFolderPath As String = Application.StartupPath
        Dim cn As New OleDbConnection
        Try


            cn = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
            cn.Open()
            Dim sql As String = "SELECT * FROM CustomerInfo"
            Dim cmd As New OleDbCommand(sql, cn)
            ' SingleRow limits the read to the first CustomerInfo row, matching how the save
            ' statements treat the table as one settings record.
            s = cmd.ExecuteReader(CommandBehavior.SingleRow)


            If s.Read Then
                ' cName1 is used here as the file-type choice, but Button4 also writes the
                ' registration key payload into the same column.
                If IsDBNull(s("cName1")) Then fileType.SelectedItem = String.Empty Else fileType.SelectedItem = s("cName1")
                If IsDBNull(s.Item("Sender6")) Then defaultCharge.Text = String.Empty Else defaultCharge.Text = s("Sender6").ToString

                ' A null or blank Sender5 clears all four radios. A stored word other than the
                ' four known ones leaves them as they were.
                If IsDBNull(s.Item("Sender5")) Then
                    radioOff.Checked = False
                    radioList.Checked = False
                    radioBoth.Checked = False
                    radioAcct.Checked = False
                Else
                    If s.Item("Sender5").ToString.Trim = String.Empty Then
                        radioOff.Checked = False
                        radioList.Checked = False
                        radioBoth.Checked = False
                        radioAcct.Checked = False
                    End If
                    If s.Item("Sender5").ToString.Trim = "Off" Then
                        radioOff.Checked = True
                    End If
                    If s.Item("Sender5").ToString.Trim = "Both" Then
                        radioBoth.Checked = True
                    End If
                    If s.Item("Sender5").ToString.Trim = "List" Then
                        radioList.Checked = True
                    End If
                    If s.Item("Sender5").ToString.Trim = "Import" Then
                        radioAcct.Checked = True
                    End If
                End If

                If IsDBNull(s.Item("cCompany")) Then txtCompany.Text = String.Empty Else txtCompany.Text = s("cCompany").ToString
                If IsDBNull(s.Item("cAddress1")) Then txtStreet1.Text = String.Empty Else txtStreet1.Text = s("cAddress1").ToString
                If IsDBNull(s.Item("cCity")) Then txtCity.Text = String.Empty Else txtCity.Text = s("cCity").ToString
                If IsDBNull(s.Item("cState")) Then txtState.Text = String.Empty Else txtState.Text = s("cState").ToString
                If IsDBNull(s.Item("cPostalCode")) Then txtZip.Text = String.Empty Else txtZip.Text = s("cPostalCode").ToString
                If IsDBNull(s.Item("cCountry")) Then txtCountry.Text = String.Empty Else txtCountry.Text = s("cCountry").ToString

                ' A null or unrecognised Sender3 leaves both pickup radios in their designer
                ' state. The same holds for Sender4 below.
                If IsDBNull(s.Item("Sender3")) Then
                ElseIf s.Item("Sender3").ToString.Trim = "Per Load" Then
                    radioDaily.Checked = True
                ElseIf s.Item("Sender3").ToString.Trim = "Once Daily" Then
                    radioOccasional.Checked = True
                End If

                If IsDBNull(s.Item("Sender4")) Then
                ElseIf s.Item("Sender4").ToString.Trim = "UPS" Then
                    radioStartUPS.Checked = True
                ElseIf s.Item("Sender4").ToString.Trim = "G Rates" Then
                    radioStartFedex.Checked = True
                End If

                ' Exit Sub inside the Try still runs the Finally, so the connection is closed. It
                ' only skips restoring the Sender2 radios.
                If IsDBNull(s.Item("Sender2")) Then Exit Sub
                If s.Item("Sender2").ToString.Trim = "Per Load" Then
                    radioUPSDaily.Checked = True
                ElseIf s.Item("Sender2").ToString.Trim = "Once Daily" Then
                    radioUPSOccasional.Checked = True
                ElseIf s.Item("Sender2").ToString.Trim = "Retail" Then
                    RadioUPSRetail.Checked = True
                End If

            End If
        Catch er As Exception
            MessageBox.Show(er.Message.ToString)
        Finally
            cn.Close()

        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' My.Forms supplies the default instance and Show is modeless, so this setup form stays
        ' usable while the other window is open.
        My.Forms.NewFields.Show()
    End Sub

    Private Sub fileType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileType.SelectedIndexChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Both windows drop TopMost so the browser started next can appear above them. Nothing
        ' sets TopMost back afterwards.
        TopMost = False
        My.Forms.frmMain.TopMost = False
        ' Slashes are removed from EditionType before it is appended as the query value. For
        ' example, 1111/2222/3333 becomes 111122223333.
        System.Diagnostics.Process.Start("http://registration.example/customer/register.php?Edition=" & EditionType.Replace("/", String.Empty))
    End Sub

    Private Sub btnImportOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim strKey As String
        ' The key must start and end with the character 5, and the characters between them are the
        ' encrypted payload. For example, 5ABC5 passes these checks and yields strKeyPieces ABC.
        txtSerial.Text = txtSerial.Text.Trim
        If txtSerial.Text.Length < 1 Then
            MessageBox.Show("This registration key is not valid")
            Exit Sub
        End If
        If txtSerial.Text.Substring(0, 1).ToString <> "5" Then
            MessageBox.Show("This registration key is not valid")
            Exit Sub
        End If
        If txtSerial.Text.Substring(txtSerial.Text.Length - 1, 1).ToString <> "5" Then
            MessageBox.Show("This registration key is not valid")
            Exit Sub
        End If
        Dim strKeyPieces As String = txtSerial.Text.Substring(1, txtSerial.Text.Length - 2)
        ' These fixed arguments are passed unchanged to both Decrypt and Encrypt, so reading the
        ' key and writing the registry value use the same settings.
        Dim strClientID As String = "CLIENT_ID_PLACEHOLDER"
        Dim strHash As String = "HASH_PLACEHOLDER"
        Dim strClientName As String = "Rock!"
        Dim intClientIDBig As Integer = 7
        Dim strOwner As String = "0804"
        Dim intNewClientID As Integer = 128
        strKey = String.Empty
        Try
            ' Any exception from Decrypt is treated as an invalid key, and the method stops before
            ' anything is stored.
            strKey = Crypto.Cipher.Decrypt(strKeyPieces, strClientID, strHash, strClientName, intClientIDBig, strOwner, intNewClientID)
        Catch ex As Exception
            MessageBox.Show("This registration key is not valid")
            Exit Sub
        End Try

        Dim ExpirPiece As String = String.Empty
        Dim LengthOfDate As Integer = 0
        Dim RealDate As String = String.Empty
        Dim NewKey As String
        Dim MyNewDate As Date
        Try
            ' The decrypted text is parsed as follows: drop its last character, take the first 12
            ' characters as three 4-character edition groups, and parse the rest as a date. For
            ' example, 25 characters become 24, split into 12 for the groups and 12 for the date
            ' text.
            NewKey = strKey.Substring(0, strKey.Length - 1)
            ExpirPiece = NewKey.Substring(0, 12)
            LengthOfDate = NewKey.Length - 12
            ' This is an implicit String-to-Date conversion, so text that does not parse throws
            ' and ends up in the Catch.
            Dim JustDate As Date = NewKey.Substring(12, LengthOfDate)
            ' The round trip through ToShortDateString drops any time part before MyNewDate is
            ' encrypted and shown.
            MyNewDate = JustDate.ToShortDateString
            ' RealDate is built in the same slash form as EditionType. For example, 111122223333
            ' becomes 1111/2222/3333, so its groups sit at offsets 0, 5 and 10.
            RealDate = ExpirPiece.Substring(0, 4) & "/" & ExpirPiece.Substring(4, 4) & "/" & ExpirPiece.Substring(8, 4)
        Catch ex As Exception
            MessageBox.Show("This registration key is not valid")
            ' Unlike the other invalid-key paths, a failure to parse the decrypted layout ends the
            ' whole application.
            Application.Exit()
            Exit Sub
        End Try
        ' The key is accepted if RealDate equals EditionType or any two of the three groups match.
        ' For EditionType 1111/2222/3333, both 1111/2222/9999 and 9999/2222/3333 pass, but
        ' 1111/8888/9999 is rejected.
        If RealDate = EditionType Then
            GoTo SkipValidation
        ElseIf RealDate.Substring(0, 4) = EditionType.Substring(0, 4) And RealDate.Substring(5, 4) = EditionType.Substring(5, 4) Then
            GoTo SkipValidation
        ElseIf RealDate.Substring(0, 4) = EditionType.Substring(0, 4) And RealDate.Substring(10, 4) = EditionType.Substring(10, 4) Then
            GoTo SkipValidation
        ElseIf RealDate.Substring(5, 4) = EditionType.Substring(5, 4) And RealDate.Substring(10, 4) = EditionType.Substring(10, 4) Then
            GoTo SkipValidation
        Else
            MessageBox.Show("This registration key is not valid")
            Exit Sub
        End If

SkipValidation:
        ' CreateSubKey makes sure the Software\Courier path exists before SetValue writes its Key
        ' value.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\Courier")
        ' Only the expiration date is saved to the registry, encrypted with the same fixed
        ' arguments used for decryption.
        Dim SetKey As String = Crypto.Cipher.Encrypt(MyNewDate.ToShortDateString, strClientID, strHash, strClientName, intClientIDBig, strOwner, intNewClientID)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Courier", "Key", SetKey)

        Dim strFolderPath As String = Application.StartupPath
        Dim cn As New OleDbConnection
        Try


            cn = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
            cn.Open()
            ' The payload without its surrounding 5s goes into cName1 of every CustomerInfo row.
            Dim strSQL As String = "UPDATE CustomerInfo SET cName1 = ?"
            Dim cmd As New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@P1", strKeyPieces)
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        Finally
            cn.Close()

        End Try
        ' The success message appears even if the database update failed, because that Catch only
        ' reports the error.
        MessageBox.Show("Successfully Registered To Rock!. Current Expiration Date set to " & MyNewDate.ToShortDateString)
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim strFolderPath As String = Application.StartupPath
        Dim cn As New OleDbConnection
        Dim cmd As OleDbCommand
        Dim ErrorMsg As String = String.Empty
        ' Each failed check appends a line to ErrorMsg, so all problems are reported together.
        ' Because both the >2 and <2 checks apply, State must be exactly two characters after
        ' trimming.
        If txtState.Text.Trim.Length > 2 Then ErrorMsg &= vbCrLf & "State not more then two letters"
        If txtCompany.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "Company name not entered"
        If txtCity.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "Street1 not entered"
        If txtCountry.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "State not entered"
        If txtState.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "Sender3 field not entered"
        If txtStreet1.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "City not entered"
        If txtZip.Text.Trim.Length < 2 Then ErrorMsg &= vbCrLf & "Postal Code not entered"
        ' Together these two checks accept only numeric text without a decimal point. For example,
        ' 25 passes, while 25.5 and abc fail.
        If IsNumeric(defaultCharge.Text) = False Then ErrorMsg &= vbCrLf & "Default Charge is not numeric"
        If defaultCharge.Text.Contains(".") Then ErrorMsg &= vbCrLf & "Default Charge is not numeric"
        ' At least one of radioDaily and radioOccasional must be checked before anything is saved.
        If radioDaily.Checked = False And radioOccasional.Checked = False Then ErrorMsg &= vbCrLf & "File Export Setting not selected"


        ' When nothing was collected, GoTo Bypass skips the report and the Exit Sub.
        If ErrorMsg.Trim = String.Empty Then GoTo Bypass
        MessageBox.Show("The Following Fields Need Review before continuing: ~~~" & ErrorMsg)
        Exit Sub

Bypass:


        Try
            cn = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
            cn.Open()
            ' This statement and the parameter order match FormClosing, so keep the two lists in
            ' step when adding or moving a column.
            Dim sql As String = "Update CustomerInfo Set cName1=?,Sender6=?,Sender5=?,cCompany=?,cAddress1=?,cCity=?,cState=?,cPostalCode=?,cCountry=?,Sender3=?,Sender4=?,Sender2=?"
            cmd = New OleDbCommand(sql, cn)
            cmd.Parameters.AddWithValue("@p1", fileType.SelectedItem.ToString.Trim)
            cmd.Parameters.AddWithValue("@p2", defaultCharge.Text.Trim)
            If radioOff.Checked = True Then
                cmd.Parameters.AddWithValue("@p3", "Off")
            End If
            If radioBoth.Checked = True Then
                cmd.Parameters.AddWithValue("@p3", "Both")
            End If
            If radioList.Checked = True Then
                cmd.Parameters.AddWithValue("@p3", "List")
            End If
            If radioAcct.Checked = True Then
                cmd.Parameters.AddWithValue("@p3", "Import")
            End If
            cmd.Parameters.AddWithValue("@p4", txtCompany.Text.Trim)
            cmd.Parameters.AddWithValue("@p5", txtStreet1.Text.Trim)
            cmd.Parameters.AddWithValue("@p6", txtCity.Text.Trim)
            cmd.Parameters.AddWithValue("@p7", txtState.Text.Trim.ToUpper)
            cmd.Parameters.AddWithValue("@p8", txtZip.Text.Trim)
            cmd.Parameters.AddWithValue("@p9", txtCountry.Text.Trim)
            If radioDaily.Checked = True Then
                cmd.Parameters.AddWithValue("@p10", "Per Load")
            ElseIf radioOccasional.Checked = True Then
                cmd.Parameters.AddWithValue("@p10", "Once Daily")
            End If
            ' frmMain's pickup radios are set before ExecuteNonQuery runs, so they change even if
            ' the update fails.
            If radioDaily.Checked = True Then My.Forms.frmMain.radioRegularPickup.Checked = True
            If radioOccasional.Checked = True Then My.Forms.frmMain.RadioOccasionialPickup.Checked = True

            If radioStartFedex.Checked = True Then
                cmd.Parameters.AddWithValue("@P11", "G Rates")
            ElseIf radioStartUPS.Checked = True Then
                cmd.Parameters.AddWithValue("@P11", "UPS")
            End If

            If radioUPSDaily.Checked = True Then
                cmd.Parameters.AddWithValue("@P12", "Per Load")
                My.Forms.frmMain.radioUPSDaily.Checked = True
            ElseIf radioUPSOccasional.Checked = True Then
                cmd.Parameters.AddWithValue("@P12", "Once Daily")
                My.Forms.frmMain.radioUPSOccasional.Checked = True
            ElseIf RadioUPSRetail.Checked = True Then
                cmd.Parameters.AddWithValue("@P12", "Retail")
                My.Forms.frmMain.radioUPSRetail.Checked = True
            End If
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        Finally
            cn.Close()
        End Try
        ' Me.Close raises FormClosing, which writes the same settings a second time.
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.frmEditResponse.Show()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim MyPath As String
        Try
            MyPath = Application.StartupPath
            ' Passing a folder path to Process.Start opens it in the shell. If the folder is
            ' missing, the exception is reported with a generic message.
            System.Diagnostics.Process.Start(MyPath & "\Uploaded Files")
        Catch EX As Exception
            MessageBox.Show("Unable to open folder")
        End Try

    End Sub

    Private Sub btnIntializeUPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntializeUPS.Click
        My.Forms.upsAccessLic.Show()
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This method also handles Button3.Click, so one Button3 press both runs Button3_Click and
    ''' opens ServiceSetup.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Forms.ServiceSetup.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Forms.frmEditResponse.Show()
    End Sub

    Private Sub btnAddAcct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAcct.Click
        My.Forms.upsAddNegotiated.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' After confirmation, the work below sets ExpirDate to Null in every Locations row and
        ' NewShipperAcctNo to Null in every FTP row. No rows are removed.
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to erase all Fedex accounts from the Database?", "About To Delete All Fedex Accounts", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then

            Dim stnCMD As OleDbCommand
            Dim stnCMD2 As OleDbCommand
            Dim cnConnection4 As OleDbConnection
            Dim cnConnection5 As OleDbConnection
            Dim strFolderPath As String = Application.StartupPath
            cnConnection4 = New OleDbConnection
            Try
                cnConnection4 = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
                cnConnection4.Open()
                Dim strSQL4 As String = "Update Locations Set ExpirDate=Null"
                stnCMD = New OleDbCommand(strSQL4, cnConnection4)
                stnCMD.ExecuteNonQuery()
            Catch ex As Exception
                ' The error is rethrown after the Finally closes the connection. A failure here
                ' therefore skips the second update, the message and the button disabling.
                Throw ex
            Finally
                cnConnection4.Close()
            End Try
            cnConnection5 = New OleDbConnection
            Try
                cnConnection5 = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & strFolderPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
                cnConnection5.Open()
                Dim strSQL42 As String = "Update FTP Set NewShipperAcctNo=Null"
                stnCMD2 = New OleDbCommand(strSQL42, cnConnection5)
                stnCMD2.ExecuteNonQuery()
            Catch ex As Exception
                Throw ex
            Finally
                cnConnection5.Close()
            End Try
            MessageBox.Show("Erased")
            ' The two account buttons are disabled only after both updates have succeeded.
            btnAddAcct.Enabled = False
            btnIntializeUPS.Enabled = False
        End If
    End Sub

    Private Sub ignoreValidat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ignoreValidat.CheckedChanged
        ' Only checking the box shows the note, and unchecking it shows nothing.
        If ignoreValidat.Checked = True Then
            MessageBox.Show("If this Level of Validation is enabled, the Address sender location is looked up at the time it is added.")
        End If
    End Sub
End Class
