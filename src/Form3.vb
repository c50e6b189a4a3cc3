' Activation window: it shows the running version and some extra text, opens a download link or
' another form, and turns a typed serial into a stored licence. A serial is unwrapped from its
' angle-bracket markers and decrypted, then split into a 12-character version stamp and an expiry
' date, which is checked against cversion. Only after that check is the date re-encrypted into the
' current user's registry and the raw serial added to a local Access table. The application then
' restarts. Closing this form or pressing Button3 ends the whole application.
Imports AutomaticUpdater.Seed
Imports AutomaticUpdater
Imports System
Imports Microsoft.Win32
Imports System.Diagnostics.FileVersionInfo
Imports System.Diagnostics
Public Class Form3

#Region "Events"

    ''' <summary>
    ''' Closing this form quits the application instead of leaving any other form running.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'do nout
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label6.Text = cversion
        If file_contents.ToString IsNot Nothing Then
            Me.Label7.Text = file_contents.ToString
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Label2 acts as a link, and the version goes into the path unchanged, dashes included.
        Process.Start("http://www.shipmentsearch.example/" + cversion.ToString + "/download.zip")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Application.Exit()
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The trimmed text is written back so that the checks and the stored serial ignore
        ' surrounding spaces.
        Me.txtSerial.Text = Me.txtSerial.Text.Trim
        If Me.txtSerial.Text.Length < 1 Then
            MessageBox.Show("Please enter a serial to activate your account.")
            Exit Sub
        End If
        ' A serial must start and end with '<'. Both markers are stripped before decryption.
        If Not Me.txtSerial.Text.Substring(0, 1).ToString = "<" Then
            MessageBox.Show("Serial number entered is invalid.")
            Exit Sub
        End If
        If Not Me.txtSerial.Text.Substring(Me.txtSerial.Text.Length - 1, 1).ToString = "<" Then
            MessageBox.Show("Serial number entered is invalid.")
            Exit Sub
        End If
        Dim cmd As OleDb.OleDbCommand
        ' Drops the first and last character, so '<abc<' gives 'abc'.
        Dim serial As String = Me.txtSerial.Text.Substring(1, Me.txtSerial.Text.Length - 2)
        Dim username As String = "YOUR_SERIAL_USER"
        Dim pass As String = "YOUR_SERIAL_PASSWORD"
        Dim csalt As String = "YOUR_SERIAL_SALT"
        Dim crounds As Integer = 7
        Dim alg As String = "SHA512"
        Dim hsize As Integer = 128
        Dim dserial As String = String.Empty
        Try
            ' Any decryption failure lands in the catch and aborts activation. These same settings
            ' re-encrypt the expiry date below.
            Dim tmp As String = Crypto.Cipher.Decrypt(serial, pass, csalt, alg, crounds, username, hsize)
            dserial = tmp
        Catch ex As Exception
            MessageBox.Show("Error Occured Validating Serial: " + ex.Message.ToString)
            Exit Sub
        End Try
        'Now the tmp = valid pass...
        Dim tmp_day As String = String.Empty
        Dim tmp_length As Integer = 0
        Dim ndserial As String = String.Empty
        Dim ndserial_date As Date
        Try
            ' The decrypted text is 12 version characters, then a date, then one trailing
            ' character that is dropped. The 12 characters are regrouped in fours, so
            ' '111122223333' becomes '1111-2222-3333', the form that cversion is compared in.
            ndserial = dserial.Substring(0, dserial.Length - 1)
            tmp_day = ndserial.Substring(0, 12)
            tmp_length = ndserial.Length - 12
            Dim tmp_tmp_data As Date = CDate(ndserial.Substring(12, tmp_length))
            ' Round-trips through the short date string to keep only the date part.
            ndserial_date = CDate(tmp_tmp_data.ToShortDateString)
            tmp_day = tmp_day.Substring(0, 4) + "-" + tmp_day.Substring(4, 4) + "-" + tmp_day.Substring(8, 4)
        Catch ex As Exception
            MessageBox.Show("Error in Date segment of the serial.")
            Exit Sub
        End Try
        ' The serial is accepted when all three 4-character groups match cversion, or when any two
        ' match. For example, '1111-2222-9999' against '1111-2222-3333' passes on the first two
        ' groups.
        If tmp_day = cversion Then
            'don't nuffin
        ElseIf tmp_day.Substring(0, 4) = cversion.Substring(0, 4) And tmp_day.Substring(5, 4) = cversion.Substring(5, 4) Then
            'don't nuffin
        ElseIf tmp_day.Substring(0, 4) = cversion.Substring(0, 4) And tmp_day.Substring(10, 4) = cversion.Substring(10, 4) Then
            'don't nuffin
        ElseIf tmp_day.Substring(5, 4) = cversion.Substring(5, 4) And tmp_day.Substring(10, 4) = cversion.Substring(10, 4) Then
            'don't nuffin
        Else
            'Some other serial, not the developed version, hence invalid...
            MessageBox.Show("Serial valid for a different version, contact courier for more information.")
            Exit Sub
        End If
        ' Makes sure the key exists before SetValue writes the encrypted expiry date under SN.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\CourierTracker")
        Dim str_validated_serial As String = Crypto.Cipher.Encrypt(ndserial_date.ToShortDateString, pass, csalt, alg, crounds, username, hsize)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CourierTracker", "SN", str_validated_serial)
        Dim appPath As String = Application.StartupPath
        Dim Runes As New OleDb.OleDbConnection()
        Try
            ' The database file is expected beside the executable, and the unwrapped,
            ' still-encrypted serial is what gets inserted. A failure here is only reported,
            ' because the registry value is already written and the restart still follows.
            Runes = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + appPath + "\serial.mdb")
            Runes.Open()
            Dim BestelezingSrt As String = "INSERT INTO [Serials]" & _
            "([SerialNumber])" + _
            "VALUES (@sn)"
            cmd = New OleDb.OleDbCommand(BestelezingSrt, Runes)
            cmd.Parameters.AddWithValue("@sn", serial)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        Finally
            ' Closes the connection whether or not the insert succeeded.
            Runes.Close()
        End Try
        MessageBox.Show("Serial valid until: " + ndserial_date.ToShortDateString + ", click OK to restart the Application.")
        Application.Restart()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Drops TopMost so the browser window can come to the front.
        Me.TopMost = False
        ' Unlike Label2, this link removes the dashes from the version in the path.
        Process.Start("http://www.shipmentsearch.example/" + cversion.ToString.Replace("-", String.Empty) + "/download.zip")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' As with Button1, lets the form shown next appear above this one.
        Me.TopMost = False
        StartOverlayAlt.Show()
    End Sub
#End Region

End Class
