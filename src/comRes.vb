''' <summary>
''' Validates a contact form (email, confirmation email, name, phone) when Button1 is clicked. It
''' then collects trimmed, URL-encoded text from the Preset and Receiver objects held by
''' Logic.Instance, plus this form's own fields, and sends them as one GET query to the
''' RegistrationUrl setting. A reply containing "thank you" counts as success and closes the form.
''' Those shared objects must already hold the intended text before the click.
''' </summary>
Public Class comRes

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The MailAddress constructor throws on a malformed address, so any exception here
            ' rejects the input before anything is sent.
            Dim id As New System.Net.Mail.MailAddress(Me.txtEmail.Text.Trim)

        Catch ex As Exception
            MessageBox.Show("Enter Correct Email ID")
            Exit Sub
        End Try
        If Not Me.txtEmail.Text.Trim.Contains("@") Then
            MessageBox.Show("Enter Correct Email ID")
            Exit Sub
        End If
        ' Only the trimmed length is checked. The name needs at least 2 characters and the phone
        ' at least 7, so "555-1234" (8) passes and "12345" (5) fails.
        If Me.txtName.Text.Trim.Length < 2 Then
            MessageBox.Show("Enter Proper Company Name")
            Exit Sub
        End If
        If Me.txtPhone.Text.Trim.Length < 7 Then
            MessageBox.Show("Enter proper Contact Number")
            Exit Sub
        End If

        If Not Me.txtconfirm.Text.ToLower.Trim = Me.txtEmail.Text.ToLower.Trim Then
            MessageBox.Show("Confirm Email ID")
            Exit Sub
        End If

        ' Every value is URL-encoded so spaces and separators in user text cannot split the query.
        ' For example, "A&B Co" becomes "A%26B+Co".
        Dim name = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox1.Text.Trim)
        Dim company = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox2.Text.Trim)
        Dim city = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox3.Text.Trim)
        Dim state = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox4.Text.Trim)
        Dim Ph = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox5.Text.Trim)
        Dim Email_ = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox6.Text.Trim)

        Dim scname = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox1.Text.Trim)
        Dim sccompany = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox2.Text.Trim)
        Dim sccity = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox3.Text.Trim)
        Dim scstate = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox4.Text.Trim)
        Dim scphone = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox5.Text.Trim)
        Dim scemail = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox6.Text.Trim)
        Dim sctext7 = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox7.Text.Trim)
        Dim sctext8 = System.Web.HttpUtility.UrlEncode(Logic.Instance.Receiver.textbox8.Text.Trim)

        Dim sname = System.Web.HttpUtility.UrlEncode(Me.txtName.Text.Trim)

        Dim Chphonetestbox = System.Web.HttpUtility.UrlEncode(Me.txtPhone.Text.Trim)

        Dim Chemailtestbox = System.Web.HttpUtility.UrlEncode(Me.txtEmail.Text.Trim)
        Dim scompany = System.Web.HttpUtility.UrlEncode(Me.txtCompany.Text.Trim)
        Dim instruction = System.Web.HttpUtility.UrlEncode(Logic.Instance.Preset.textbox7.Text.Trim)

        ' A "?" is appended directly to the setting, so the configured URL is expected to carry no
        ' query string of its own.
        Dim url = My.Settings.RegistrationUrl & "?BL=" & name & "&BC=" & company & "&BCity=" & city & "&BP=" & state & "&BPhone=" & Ph & "&BEmail=" & Email_ & "&RS=" & scname & "&RC=" & sccompany & "&RCity=" & sccity & "&RP=" & scstate & "&RPhone=" & scphone & "&REmail=" & scemail & "&sctext7=" & sctext7 & "&sctext8=" & sctext8 & "&sname=" & sname & "&sphone=" & Chphonetestbox & "&semail=" & Chemailtestbox & "&scompany=" & scompany & "&Instruction=" & instruction

        Dim request As Net.HttpWebRequest = Net.HttpWebRequest.Create(url)
        Dim response As Net.HttpWebResponse
        Try

            ' On a network failure or an error status, GetResponse throws. The message is shown
            ' and the form stays open for a retry.
            response = request.GetResponse()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Dim responseStream = response.GetResponseStream
        ' ASCII decoding turns non-ASCII bytes into "?", which still leaves the plain-text "thank
        ' you" check below usable.
        Dim reader As New System.IO.StreamReader(responseStream, System.Text.Encoding.ASCII)

        Dim reply = reader.ReadToEnd
        response.Close()

        ' Success is judged only by this case-insensitive text match in the reply body.
        If reply.ToLower.Contains("thank you") = True Then
            MessageBox.Show("Form Has been succesfully Submitted", "Success", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
            Me.Close()
            Exit Sub
        Else
            MessageBox.Show("Unable to Send Form. Try Again Later", "Sending Failed", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
        End If


    End Sub

    ''' <summary>
    ''' The body is empty, and with no Handles clause this declaration does not bind the Load event.
    ''' </summary>
    Private Sub comRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
