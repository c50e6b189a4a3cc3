Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Win32
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Web.Services.Protocols
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Partial Public Class upsValidation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on Button1's click. All the work happens synchronously on the UI thread: up to three
    ''' blocking SOAP calls and several database round trips, so the form cannot respond until each
    ''' call returns. State carried between the steps lives in class members. CountryCode and
    ''' customerPostcode are written near the top and read by every later request.
    ''' accountExistsError is set and cleared by the branches and tested once at the very end to
    ''' decide whether the form closes.
    ''' </summary>
    Private Sub BeginValintBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Gets the country code for the selected country
        If CountryTXTBox.Text.Trim = "Australia" Then
            CountryCode = "AU"
        End If
        If CountryTXTBox.Text.Trim = "Albania" Then
            CountryCode = "AL"
        End If
        If CountryTXTBox.Text.Trim = "Antigua and Barbuda" Then
            CountryCode = "AG"
        End If
        If CountryTXTBox.Text.Trim = "Armenia" Then
            CountryCode = "AM"
        End If
        If CountryTXTBox.Text.Trim = "Argentina" Then
            CountryCode = "AR"
        End If
        ' Only the exact text 'Republic of Austria' maps to AT; typing 'Austria' alone matches
        ' nothing and leaves CountryCode unchanged.
        If CountryTXTBox.Text.Trim = "Republic of Austria" Then
            CountryCode = "AT"
        End If
        If CountryTXTBox.Text.Trim = "Azerbaijan" Then
            CountryCode = "AZ"
        End If
        If CountryTXTBox.Text.Trim = "Bahamas" Then
            CountryCode = "BS"
        End If
        If CountryTXTBox.Text.Trim = "Belgium" Then
            CountryCode = "BE"
        End If
        If CountryTXTBox.Text.Trim = "Brunei Darussalam" Then
            CountryCode = "BN"
        End If
        If CountryTXTBox.Text.Trim = "Belarus" Then
            CountryCode = "BY"
        End If
        If CountryTXTBox.Text.Trim = "Belize" Then
            CountryCode = "BZ"
        End If
        If CountryTXTBox.Text.Trim = "Bulgaria" Then
            CountryCode = "BG"
        End If
        If CountryTXTBox.Text.Trim = "Brazil" Then
            CountryCode = "BR"
        End If
        If CountryTXTBox.Text.Trim = "Canada" Then
            CountryCode = "CA"
        End If
        If CountryTXTBox.Text.Trim = "Switzerland" Then
            CountryCode = "CH"
        End If
        If CountryTXTBox.Text.Trim = "Chile" Then
            CountryCode = "CL"
        End If
        ' China is recognised only as 'PR China'; the plain country name does not match this
        ' entry.
        If CountryTXTBox.Text.Trim = "PR China" Then
            CountryCode = "CN"
        End If
        If CountryTXTBox.Text.Trim = "Colombia" Then
            CountryCode = "CO"
        End If
        If CountryTXTBox.Text.Trim = "Costa Rica" Then
            CountryCode = "CR"
        End If
        If CountryTXTBox.Text.Trim = "Czech Republic" Then
            CountryCode = "CZ"
        End If
        If CountryTXTBox.Text.Trim = "Denmark" Then
            CountryCode = "DK"
        End If
        If CountryTXTBox.Text.Trim = "Dominican Republic" Then
            CountryCode = "DO"
        End If
        If CountryTXTBox.Text.Trim = "Ecuador" Then
            CountryCode = "EC"
        End If
        If CountryTXTBox.Text.Trim = "Estonia" Then
            CountryCode = "EE"
        End If
        If CountryTXTBox.Text.Trim = "Egypt" Then
            CountryCode = "EG"
        End If
        If CountryTXTBox.Text.Trim = "Finland" Then
            CountryCode = "FI"
        End If
        If CountryTXTBox.Text.Trim = "France" Then
            CountryCode = "FR"
        End If
        If CountryTXTBox.Text.Trim = "Georgia" Then
            CountryCode = "GE"
        End If
        ' The codes do not always follow the name's initials: Germany maps to DE, and further down
        ' United Kingdom maps to GB, South Africa to ZA and St. Lucia to LC.
        If CountryTXTBox.Text.Trim = "Germany" Then
            CountryCode = "DE"
        End If
        If CountryTXTBox.Text.Trim = "Guatemala" Then
            CountryCode = "GT"
        End If
        If CountryTXTBox.Text.Trim = "Hong Kong" Then
            CountryCode = "HK"
        End If
        If CountryTXTBox.Text.Trim = "Hungary" Then
            CountryCode = "HU"
        End If
        If CountryTXTBox.Text.Trim = "Indonesia" Then
            CountryCode = "ID"
        End If
        If CountryTXTBox.Text.Trim = "Ireland" Then
            CountryCode = "IE"
        End If
        If CountryTXTBox.Text.Trim = "India" Then
            CountryCode = "IN"
        End If
        If CountryTXTBox.Text.Trim = "Iran" Then
            CountryCode = "IR"
        End If
        If CountryTXTBox.Text.Trim = "Italy" Then
            CountryCode = "IT"
        End If
        If CountryTXTBox.Text.Trim = "Jamaica" Then
            CountryCode = "JM"
        End If
        If CountryTXTBox.Text.Trim = "Japan" Then
            CountryCode = "JP"
        End If
        If CountryTXTBox.Text.Trim = "Kazakhstan" Then
            CountryCode = "KZ"
        End If
        If CountryTXTBox.Text.Trim = "Kyrgyzstan" Then
            CountryCode = "KG"
        End If
        If CountryTXTBox.Text.Trim = "Kuwait" Then
            CountryCode = "KW"
        End If
        ' The two Korea entries are written differently around the comma, this one with no space
        ' after it, so the user's text must match one of the two spellings exactly to get KR or
        ' KP.
        If CountryTXTBox.Text.Trim = "Korea,Republic" Then
            CountryCode = "KR"
        End If
        If CountryTXTBox.Text.Trim = "Korea, DPR" Then
            CountryCode = "KP"
        End If
        If CountryTXTBox.Text.Trim = "Lesotho" Then
            CountryCode = "LS"
        End If
        If CountryTXTBox.Text.Trim = "Latvia" Then
            CountryCode = "LV"
        End If
        If CountryTXTBox.Text.Trim = "Liechtenstein" Then
            CountryCode = "LI"
        End If
        If CountryTXTBox.Text.Trim = "Lithuania" Then
            CountryCode = "LT"
        End If
        If CountryTXTBox.Text.Trim = "Luxembourg" Then
            CountryCode = "LU"
        End If
        If CountryTXTBox.Text.Trim = "Libya" Then
            CountryCode = "LY"
        End If
        If CountryTXTBox.Text.Trim = "Moldova" Then
            CountryCode = "MD"
        End If
        If CountryTXTBox.Text.Trim = "Mexico" Then
            CountryCode = "MX"
        End If
        If CountryTXTBox.Text.Trim = "Macedonia" Then
            CountryCode = "MK"
        End If
        If CountryTXTBox.Text.Trim = "Mongolia" Then
            CountryCode = "MN"
        End If
        If CountryTXTBox.Text.Trim = "Malaysia" Then
            CountryCode = "MY"
        End If
        If CountryTXTBox.Text.Trim = "Mozambique" Then
            CountryCode = "MZ"
        End If
        If CountryTXTBox.Text.Trim = "Namibia" Then
            CountryCode = "NA"
        End If
        If CountryTXTBox.Text.Trim = "Netherlands" Then
            CountryCode = "NL"
        End If
        If CountryTXTBox.Text.Trim = "Nicaragua" Then
            CountryCode = "NI"
        End If
        If CountryTXTBox.Text.Trim = "Norway" Then
            CountryCode = "NO"
        End If
        If CountryTXTBox.Text.Trim = "New Zealand" Then
            CountryCode = "NZ"
        End If
        If CountryTXTBox.Text.Trim = "Panama" Then
            CountryCode = "PA"
        End If
        If CountryTXTBox.Text.Trim = "Paraguay" Then
            CountryCode = "PY"
        End If
        If CountryTXTBox.Text.Trim = "Peru" Then
            CountryCode = "PE"
        End If
        If CountryTXTBox.Text.Trim = "Philippines" Then
            CountryCode = "PH"
        End If
        If CountryTXTBox.Text.Trim = "Poland" Then
            CountryCode = "PL"
        End If
        If CountryTXTBox.Text.Trim = "Portugal" Then
            CountryCode = "PT"
        End If
        If CountryTXTBox.Text.Trim = "Qatar" Then
            CountryCode = "QA"
        End If
        If CountryTXTBox.Text.Trim = "Romania" Then
            CountryCode = "RO"
        End If
        If CountryTXTBox.Text.Trim = "Russian Federation" Then
            CountryCode = "RU"
        End If
        If CountryTXTBox.Text.Trim = "St. Lucia" Then
            CountryCode = "LC"
        End If
        If CountryTXTBox.Text.Trim = "Saudi Arabia" Then
            CountryCode = "SA"
        End If
        If CountryTXTBox.Text.Trim = "Singapore" Then
            CountryCode = "SG"
        End If
        If CountryTXTBox.Text.Trim = "Slovenia" Then
            CountryCode = "SI"
        End If
        If CountryTXTBox.Text.Trim = "Slovakia" Then
            CountryCode = "SK"
        End If
        If CountryTXTBox.Text.Trim = "South Africa" Then
            CountryCode = "ZA"
        End If
        If CountryTXTBox.Text.Trim = "Spain" Then
            CountryCode = "ES"
        End If
        If CountryTXTBox.Text.Trim = "Sri Lanka" Then
            CountryCode = "LK"
        End If
        If CountryTXTBox.Text.Trim = "Sweden" Then
            CountryCode = "SE"
        End If
        ' Switzerland is tested a second time here with the same code, so the result for it is CH
        ' either way.
        If CountryTXTBox.Text.Trim = "Switzerland" Then
            CountryCode = "CH"
        End If
        If CountryTXTBox.Text.Trim = "Turkey" Then
            CountryCode = "TR"
        End If
        If CountryTXTBox.Text.Trim = "Taiwan" Then
            CountryCode = "TW"
        End If
        If CountryTXTBox.Text.Trim = "Ukraine" Then
            CountryCode = "UA"
        End If
        If CountryTXTBox.Text.Trim = "United Kingdom" Then
            CountryCode = "GB"
        End If
        If CountryTXTBox.Text.Trim = "United States of America" Then
            CountryCode = "US"
        End If
        If CountryTXTBox.Text.Trim = "Uzbekistan" Then
            CountryCode = "UZ"
        End If
        If CountryTXTBox.Text.Trim = "Venezuela" Then
            CountryCode = "VE"
        End If
        If CountryTXTBox.Text.Trim = "Vietnam" Then
            CountryCode = "VN"
        End If
        ' This is the last country test. After it CountryCode is fixed for the rest of the click
        ' and is sent in every address and shipper account below and written to the B Country
        ' column of the local rows.
        If CountryTXTBox.Text.Trim = "South Yemen" Then
            CountryCode = "YE"
        End If
        ' The trimmed postcode is copied once into the customerPostcode member. The request fields
        ' and database rows below use this copy, while the AU length check below and the two
        ' follow-up requests read PostcodeTxtBox again.
        customerPostcode = PostcodeTxtBox.Text.Trim

        'Begins error checking on comboboxes/textboxes etc.
        Dim errLst As String = String.Empty
        ' Requires the trimmed account number to have exactly six characters: ' ab12cd ' passes,
        ' 'AB12C' and 'AB12CD7' fail. The kind of characters is not checked, so any six characters
        ' pass.
        If AccountNoTXTBox.Text.Trim.Length <> 6 Then
            errLst &= vbNewLine & "- Postcode Must be MAX: 6 Characters"
        End If
        ' A length rule applies only when the mapped country is AU, and it measures the untrimmed
        ' text, so surrounding spaces count. "200" is three characters and fails, while "2000", an
        ' Australian postcode, is four and passes. Only the length is tested, so "12a4" also passes.
        If CountryCode = "AU" And PostcodeTxtBox.Text.Length < 4 Then
            errLst &= vbNewLine & "- Postcode Must be MIN: 4 Numerical Characters"
        End If
        ' Reference, amount and currency are treated as a group. This rule fires when a reference
        ' is typed but the amount or the currency is blank; for example reference 'INV1', blank
        ' amount and currency 'Euro' adds the message.
        If Not (ReferenceTXTBox.Text.Trim = String.Empty) And (CurrencyAmountTXTBox.Text.Trim = String.Empty Or CurrencyTXTBox.Text.Trim = String.Empty) Then
            errLst &= vbNewLine & "- You must Select a financial year to include reference number"
        End If
        ' The mirror rule for a typed amount with a blank reference or currency. The Contains test
        ' keeps the same message from being added twice when both rules would fire. Traces: blank
        ' reference with amount '10' and currency 'Euro' adds it here; all three blank adds
        ' nothing, so the invoice fields may be left out together; a currency alone with the other
        ' two blank also passes.
        If Not errLst.Contains("- You must Select a financial year to include reference number") And Not (CurrencyAmountTXTBox.Text.Trim = String.Empty) And (ReferenceTXTBox.Text.Trim = String.Empty Or CurrencyTXTBox.Text.Trim = String.Empty) Then
            errLst &= vbNewLine & "- You must Select a financial year to include reference number"
        End If
        ' The amount is otherwise sent as typed with no numeric check; only an asterisk anywhere
        ' in it is refused, so '12.50' and '12,50' both pass this step.
        If CurrencyAmountTXTBox.Text.Trim.Contains("*") Then
            errLst &= vbNewLine & "- Invoice amount cannot contain an asterisk (*)"
        End If
        'If the list isnt blank show the errors, otherwise proceed with validation
        If errLst <> String.Empty Then
            ' ServiceNotification shows the box on the active desktop without the form as its
            ' owner. On this path the button stays enabled and nothing is sent, so the user can
            ' correct the fields and click again.
            MessageBox.Show("Please review the following errors:" & errLst, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
        Else
            'Disables the begin validation button so user cannot send unnecessary/duplicate requests
            BeginValintBTN.Enabled = False
            'registers the send register request to UPS
            Dim registerService As New RegistrationWSSample2.RegisterMgrAcctService()
            Dim registerReq As New RegistrationWSSample2.RegisterRequest()
            Dim reqt As New RegistrationWSSample2.RequestType()
            ' RequestOption is an array even though a single option is sent; the same one-element
            ' value is used for every request in this handler.
            Dim reqval0() As String = {"001"}
            reqt.RequestOption = reqval0
            Dim tref10 As New RegistrationWSSample2.TransactionReferenceType()
            tref10.CustomerContext = "DRAVAVEL"
            reqt.TransactionReference = tref10
            registerReq.Request = reqt
            ' Two credential pairs travel with each request: this Username and Password inside the
            ' request body, and the UsernameToken inside the UPSSecurity header that is set on the
            ' service object below.
            registerReq.Username = "<UPS_USERNAME>"
            registerReq.Password = "<UPS_REGISTRATION_PASSWORD>"
            registerReq.CompanyName = companyName
            registerReq.CustomerName = customerName
            registerReq.Title = customerPosition
            ' Optional address parts are assigned only when non-empty, so a blank suburb, postcode
            ' or state is left unassigned on the address object rather than set to an empty
            ' string.
            Dim addr0 As New RegistrationWSSample2.AddressType()
            ' addrval16 holds the single address line. The fault handler reads it again as
            ' addrval16(0) when writing the local row, so the request and the row carry the same
            ' address text.
            Dim addrval16() As String = {customerAddress}
            addr0.AddressLine = addrval16
            If customerSuburb = String.Empty Then
            Else : addr0.City = customerSuburb
            End If
            If customerPostcode = String.Empty Then
            Else : addr0.PostalCode = customerPostcode
            End If
            If customerState = String.Empty Then
            Else : addr0.StateProvinceCode = customerState
            End If
            ' CountryCode is assigned unconditionally; if no country name matched above, it
            ' carries whatever the member held before the click.
            addr0.CountryCode = CountryCode
            registerReq.Address = addr0
            registerReq.PhoneNumber = customerPhone
            registerReq.EmailAddress = customerEmail
            registerReq.NotificationCode = "Y"
            Dim shprAcct0 As New RegistrationWSSample2.ShipperAccountType()
            ' The same literal appears at the start of the fault text tested in the Catch below;
            ' if this name is changed, that substring test should be checked too.
            shprAcct0.AccountName = "Shipper Acct Name Y"
            ' Trimmed and upper-cased, so ' ab12cd ' is sent as 'AB12CD'. The same upper-cased
            ' form is the key for the Customers lookup and the inserted rows, which keeps the
            ' request and the database rows in agreement.
            shprAcct0.AccountNumber = AccountNoTXTBox.Text.Trim.ToUpper
            ' customerPostcode was already trimmed when it was copied, so this test behaves the
            ' same as the one in the address above.
            If customerPostcode.Trim = String.Empty Then
            Else : shprAcct0.PostalCode = customerPostcode
            End If
            shprAcct0.CountryCode = CountryCode
            registerReq.ShipperAccount = shprAcct0
            ' Asks the service to suggest a username. In this first request the suggestion is only
            ' looked at, never used; the later Register requests read it to name the user they
            ' create.
            registerReq.SuggestUsernameIndicator = "Y"
            ' The UPSSecurity header carries the access licence number and a username token. It
            ' belongs to the service object, not to the request, so it has to be set before
            ' ProcessRegister is called.
            Dim security As New RegistrationWSSample2.UPSSecurity()
            Dim serviceAccessToken As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
            serviceAccessToken.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
            security.ServiceAccessToken = serviceAccessToken
            Dim UsernameToken As New RegistrationWSSample2.UPSSecurityUsernameToken()
            UsernameToken.Username = "<UPS_USERNAME>"
            UsernameToken.Password = "<UPS_PASSWORD>"
            security.UsernameToken = UsernameToken
            registerService.UPSSecurityValue = security
            Try
                ' ProcessRegister blocks until the service answers. Errors reported by the service
                ' arrive as a SoapException and are caught below; the Try has no other handler, so
                ' any other exception type from this call leaves the handler from here.
                Dim registerResponse As RegistrationWSSample2.RegisterResponse = registerService.ProcessRegister(registerReq)
                Dim shipperStatus As RegistrationWSSample2.RegCodeDescriptionType() = registerResponse.ShipperAccountStatus
                ' A successful first registration changes no state here. Execution continues after
                ' End Try to the second stage, with accountExistsError keeping its earlier value.
                If registerResponse IsNot Nothing AndAlso registerResponse.SuggestedUsername IsNot Nothing Then
                    If (registerResponse.SuggestedUsername.ToString.Trim = String.Empty) Then
                    End If
                End If
                'Error catching
            Catch ex As SoapException
                'If Account already exists, allow user to register an account manager for this customer regardless
                If ex.Detail.LastChild.InnerText.Contains("Shipper Acct Name Y: Account already exists") Then
                    ' Setting the flag here means the form closes at the end unless a later step
                    ' clears it, for example a failing database write just below or a rejected
                    ' second request.
                    accountExistsError = True
                    'Get the applicaiton path
                    Dim path1 As String = Application.StartupPath
                    ' The connection is created empty before the Try so that the Finally block
                    ' always has an object to close, even when building the connection string or
                    ' opening the file throws; closing a connection that never opened is allowed.
                    Dim connection1 As OleDbConnection = New OleDbConnection
                    Dim query1 As OleDbCommand
                    Dim cmdText1 As String
                    Dim reader1 As OleDbDataReader
                    Try
                        'Connect to database via connection string
                        connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                          "\Data\database.mdb")
                        ' The Jet 4.0 provider opens database.mdb from the Data folder under the
                        ' executable's folder. That provider is available only to 32-bit
                        ' processes, so every database step in this handler needs the application
                        ' to run as 32-bit.
                        connection1.Open()
                        ' OleDb binds parameters by position, not by name, so each value added
                        ' below must follow the order of the @ markers in the SQL text.
                        cmdText1 = "SELECT [Account No] FROM Customers WHERE [Account No]=@acctnum"
                        query1 = New OleDbCommand(cmdText1, connection1)
                        query1.Parameters.AddWithValue("@acctnum", AccountNoTXTBox.Text.Trim.ToUpper)
                        ' SingleRow returns at most one row. Read is True when at least one
                        ' Customers row has this account number, and the result only decides which
                        ' kind of upsUsernameValidation row is inserted next.
                        reader1 = query1.ExecuteReader(CommandBehavior.SingleRow)
                        ' Known customer: the inserted row leaves out the Is Registered with UPS
                        ' column, so that column receives whatever the table supplies when a value
                        ' is not given.
                        If (reader1.Read()) Then
                            'Get the applicaiton path
                            Dim path11 As String = Application.StartupPath
                            ' Same pattern as connection1: created empty so the Finally can close
                            ' it. This second connection is opened while reader1 is still open on
                            ' the first one.
                            Dim connection11 As OleDbConnection = New OleDbConnection
                            Dim query11 As OleDbCommand
                            Try
                                'Connect to database via connection string
                                connection11 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path11 + _
                                                                   "\Data\database.mdb")
                                connection11.Open()
                                ' Thirteen columns and thirteen markers. The AddWithValue calls
                                ' below must stay in this order, since the names are not used for
                                ' binding.
                                Dim cmtext11 As String = "INSERT INTO upsUsernameValidation ([Account Number], [Date Created], [Entity Type], [Customer Full Name], [Customer Position], [Customer Company Name], [Customer Email Address], [Customer Phone Number], [B Address], [B Suburb], [B State], [B Postcode], [B Country]) VALUES (@accnum, @DateCreated, @EntityType, @CustomerName, @CustomerPosition, @CompanyName, @CustomerEmailAddress, @CustomerPhoneNumber, @BillingAddress, @BillingSuburb, @BillingState, @BillingPostcode, @BillingCountry)"
                                query11 = New OleDbCommand(cmtext11, connection11)
                                query11.Parameters.AddWithValue("@accnum", AccountNoTXTBox.Text.Trim.ToUpper)
                                ' The creation time is stored as text, short date plus long time
                                ' in the current culture's format, not as a date value, so its
                                ' layout depends on the machine's regional settings.
                                query11.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                query11.Parameters.AddWithValue("@EntityType", "Customer")
                                query11.Parameters.AddWithValue("@CustomerName", customerName)
                                query11.Parameters.AddWithValue("@CustomerPosition", customerPosition)
                                query11.Parameters.AddWithValue("@CompanyName", companyName)
                                query11.Parameters.AddWithValue("@CustomerEmailAddress", customerEmail)
                                query11.Parameters.AddWithValue("@CustomerPhoneNumber", customerPhone)
                                ' addrval16(0) is customerAddress, the same line that was sent in
                                ' the first request.
                                query11.Parameters.AddWithValue("@BillingAddress", addrval16(0).ToString)
                                query11.Parameters.AddWithValue("@BillingSuburb", customerSuburb)
                                query11.Parameters.AddWithValue("@BillingState", customerState)
                                query11.Parameters.AddWithValue("@BillingPostcode", customerPostcode)
                                query11.Parameters.AddWithValue("@BillingCountry", CountryCode)
                                query11.ExecuteNonQuery()
                            Catch dbEx As Exception
                                ' Rethrowing runs the Finally that closes connection11 and then
                                ' reaches the readEx handler below. That handler shows the message
                                ' and clears accountExistsError, and execution still goes on to
                                ' the second stage.
                                Throw dbEx
                            Finally
                                connection11.Close()
                            End Try
                        Else
                            ' Unknown customer: the upper-cased account number is added to the
                            ' main form's account combo box before the insert, so the entry is
                            ' there even if the insert below fails.
                            frmMain.ComboUPSAcct.Items.Add(AccountNoTXTBox.Text.Trim.ToUpper)
                            ' Selects the last entry in the list, which is the entry just added.
                            frmMain.ComboUPSAcct.SelectedItem = frmMain.ComboUPSAcct.Items(frmMain.ComboUPSAcct.Items.Count - 1)
                            'Get the applicaiton path
                            Dim path11 As String = Application.StartupPath
                            Dim connection11 As OleDbConnection = New OleDbConnection
                            Dim query11 As OleDbCommand
                            Try
                                'Connect to database via connection string
                                connection11 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path11 + _
                                                                   "\Data\database.mdb")
                                connection11.Open()
                                ' Fourteen columns, including Is Registered with UPS set to 'Y'.
                                ' The markers and the AddWithValue calls below line up one to one
                                ' by position.
                                Dim cmtext11 As String = "INSERT INTO upsUsernameValidation ([Account Number], [Date Created], [Entity Type], [Is Registered with UPS], [Customer Full Name], [Customer Position], [Customer Company Name], [Customer Email Address], [Customer Phone Number], [B Address], [B Suburb], [B State], [B Postcode], [B Country]) VALUES (@accnum, @DateCreated, @EntityType, @isregisteredwithups, @CustomerName, @CustomerPosition, @CompanyName, @CustomerEmailAddress, @CustomerPhoneNumber, @BillingAddress, @BillingSuburb, @BillingState, @BillingPostcode, @BillingCountry)"
                                query11 = New OleDbCommand(cmtext11, connection11)
                                query11.Parameters.AddWithValue("@accnum", AccountNoTXTBox.Text.Trim.ToUpper)
                                query11.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                query11.Parameters.AddWithValue("@EntityType", "Customer")
                                ' The parameter name's capitalisation differs from the marker in
                                ' the SQL text, which has no effect because OleDb matches
                                ' parameters by order.
                                query11.Parameters.AddWithValue("@isRegisteredwithups", "Y")
                                query11.Parameters.AddWithValue("@CustomerName", customerName)
                                query11.Parameters.AddWithValue("@CustomerPosition", customerPosition)
                                query11.Parameters.AddWithValue("@CompanyName", companyName)
                                query11.Parameters.AddWithValue("@CustomerEmailAddress", customerEmail)
                                query11.Parameters.AddWithValue("@CustomerPhoneNumber", customerPhone)
                                query11.Parameters.AddWithValue("@BillingAddress", addrval16(0).ToString)
                                query11.Parameters.AddWithValue("@BillingSuburb", customerSuburb)
                                query11.Parameters.AddWithValue("@BillingState", customerState)
                                query11.Parameters.AddWithValue("@BillingPostcode", customerPostcode)
                                query11.Parameters.AddWithValue("@BillingCountry", CountryCode)
                                query11.ExecuteNonQuery()
                            Catch dbEx As Exception
                                ' As in the other branch, a failure here reaches the readEx
                                ' handler. The combo box entry added above stays in place.
                                Throw dbEx
                            Finally
                                connection11.Close()
                            End Try
                        End If
                    Catch readEx As Exception
                        'Throw the error message
                        MessageBox.Show(readEx.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                        ' Clearing the flag keeps the form open at the final check. The method
                        ' does not return here, so the second stage below still runs.
                        accountExistsError = False
                    Finally
                        connection1.Close()
                    End Try
                    'Catch any exceptions - this one is because of a duplicate account number
                    'indicates the account number is already present and inactivated, or is currently active
                Else
                    ' Other faults: when the fault message contains 'inactive' in any letter case,
                    ' the detail text is shown after 'UPS Account Number is '. Both branches
                    ' re-enable the button, clear the flag and Return, so neither the second stage
                    ' nor the final Close runs.
                    If ex.Message.ToLower.Contains("inactive") Then
                        MessageBox.Show("UPS Account Number is " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                        BeginValintBTN.Enabled = True
                        accountExistsError = False
                        Return
                    Else
                        ' Any other fault shows the service's own message unchanged.
                        MessageBox.Show(ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                        BeginValintBTN.Enabled = True
                        accountExistsError = False
                        Return
                    End If
                End If
            End Try
            ' Second stage. A non-blank reference means the group rules above passed, so the
            ' amount and the currency are both filled in on this path.
            If ReferenceTXTBox.Text.Trim <> String.Empty Then
                Dim registerService2 As New RegistrationWSSample2.RegisterMgrAcctService()
                Dim subusr2 As Boolean = False   'check whether ManageAccount or AddSubuser
                ' A blank existingAcctUsername selects the Register path that creates a user;
                ' otherwise the Else branch sends ManageAccount using the stored username and
                ' password.
                If existingAcctUsername.Trim = String.Empty Then subusr2 = True
                If (subusr2 = True) Then
                    ' This request repeats the first registration but adds invoice details to the
                    ' shipper account. Its response supplies the suggested username used by the
                    ' follow-up request inside the Try below.
                    Dim registerReq2 As New RegistrationWSSample2.RegisterRequest()
                    Dim reqt2 As New RegistrationWSSample2.RequestType()
                    Dim reqval2() As String = {"001"}
                    reqt2.RequestOption = reqval2
                    Dim tref2 As New RegistrationWSSample2.TransactionReferenceType()
                    tref2.CustomerContext = "Create_SubUser_DRAVAVEL_NAM"
                    reqt2.TransactionReference = tref2
                    registerReq2.Request = reqt2
                    registerReq2.Username = "<UPS_USERNAME>"
                    registerReq2.Password = "<UPS_REGISTRATION_PASSWORD>"
                    registerReq2.CompanyName = companyName
                    registerReq2.CustomerName = customerName
                    registerReq2.Title = customerPosition
                    ' Address handling matches the first request: a blank suburb, postcode or
                    ' state is left unassigned.
                    Dim addr2 As New RegistrationWSSample2.AddressType()
                    Dim addrval2() As String = {customerAddress}
                    addr2.AddressLine = addrval2
                    If customerSuburb = String.Empty Then
                    Else : addr2.City = customerSuburb
                    End If
                    If customerPostcode = String.Empty Then
                    Else : addr2.PostalCode = customerPostcode
                    End If
                    If customerState = String.Empty Then
                    Else : addr2.StateProvinceCode = customerState
                    End If
                    addr2.CountryCode = CountryCode
                    registerReq2.Address = addr2
                    registerReq2.PhoneNumber = customerPhone
                    registerReq2.EmailAddress = customerEmail
                    registerReq2.NotificationCode = "Y"
                    Dim shprAcct2 As New RegistrationWSSample2.ShipperAccountType()
                    shprAcct2.AccountName = "Shipper Acct Name Y"
                    ' Upper-cased again, matching the first request and the database key.
                    shprAcct2.AccountNumber = AccountNoTXTBox.Text.Trim.ToUpper
                    If customerPostcode.Trim = String.Empty Then
                    Else : shprAcct2.PostalCode = customerPostcode
                    End If
                    shprAcct2.CountryCode = CountryCode

                    'Create and populate the invoice object with fields
                    Dim invoice2 As New RegistrationWSSample2.InvoiceInfoType()
                    ' The invoice number is upper-cased here. The follow-up and ManageAccount
                    ' requests send it trimmed only, so 'inv1' goes out as 'INV1' here and as
                    ' 'inv1' there.
                    invoice2.InvoiceNumber = ReferenceTXTBox.Text.Trim.ToUpper
                    ' The picker value is formatted as a four-digit year, two-digit month and
                    ' two-digit day with no separators, so single-digit months and days get a
                    ' leading zero. The time part of the picker is dropped.
                    invoice2.InvoiceDate = InvoiceDateTimePicker.Value.ToString("yyyyMMdd")
                    ' The currency table is a run of separate Ifs, so every line is tested and the
                    ' last match wins. 'Bolivar' is matched twice and ends as VEF, 'Shilling' ends
                    ' as UGX, and 'Peso' gives ARS. A name not in the list leaves CurrencyCode
                    ' unassigned. The same table is repeated for the other two invoice objects
                    ' below, so a new currency has to be added to all three.
                    If (CurrencyTXTBox.Text.Trim = "Bermudian Dollar") Then invoice2.CurrencyCode = "BMD"
                    If (CurrencyTXTBox.Text.Trim = "Deutsche Mark") Then invoice2.CurrencyCode = "DEM"
                    If (CurrencyTXTBox.Text.Trim = "New Dinar") Then invoice2.CurrencyCode = "YUD"
                    If (CurrencyTXTBox.Text.Trim = "New Zaire") Then invoice2.CurrencyCode = "ZRN"
                    If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice2.CurrencyCode = "PEN"
                    If (CurrencyTXTBox.Text.Trim = "Old Zaire") Then invoice2.CurrencyCode = "ZRZ"
                    If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice2.CurrencyCode = "GBP"
                    If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice2.CurrencyCode = "ILS"
                    If (CurrencyTXTBox.Text.Trim = "Unidades de Fomento") Then invoice2.CurrencyCode = "CLF"
                    If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice2.CurrencyCode = "USD"
                    If (CurrencyTXTBox.Text.Trim = "Yugoslavian Dinar") Then invoice2.CurrencyCode = "YUM"
                    If (CurrencyTXTBox.Text.Trim = "Peso") Then invoice2.CurrencyCode = "ARS"
                    If (CurrencyTXTBox.Text.Trim = "Cruzeiro Real") Then invoice2.CurrencyCode = "BRL"
                    If (CurrencyTXTBox.Text.Trim = "Renminbi") Then invoice2.CurrencyCode = "CNY"
                    If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice2.CurrencyCode = "INR"
                    If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice2.CurrencyCode = "JPY"
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice2.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice2.CurrencyCode = "NGN"
                    ' Repeated names such as 'Won', 'Lek', 'Kyat' and 'Swiss Franc' set the same
                    ' code again, so their result does not change.
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice2.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice2.CurrencyCode = "ALL"
                    If (CurrencyTXTBox.Text.Trim = "Afghani") Then invoice2.CurrencyCode = "AFN"
                    If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice2.CurrencyCode = "ALL"
                    If (CurrencyTXTBox.Text.Trim = "Dram") Then invoice2.CurrencyCode = "AMD"
                    If (CurrencyTXTBox.Text.Trim = "Netherlands Antillian Guilder") Then invoice2.CurrencyCode = "ANG"
                    If (CurrencyTXTBox.Text.Trim = "Kwanza") Then invoice2.CurrencyCode = "AOA"
                    If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice2.CurrencyCode = "XCD"
                    If (CurrencyTXTBox.Text.Trim = "Argentine Peso") Then invoice2.CurrencyCode = "ARS"
                    If (CurrencyTXTBox.Text.Trim = "Australian Dollar") Then invoice2.CurrencyCode = "AUD"
                    If (CurrencyTXTBox.Text.Trim = "Aruban Guilder") Then invoice2.CurrencyCode = "AWG"
                    If (CurrencyTXTBox.Text.Trim = "Azerbaijanian Manat") Then invoice2.CurrencyCode = "AZN"
                    If (CurrencyTXTBox.Text.Trim = "Convertible Marks") Then invoice2.CurrencyCode = "BAM"
                    If (CurrencyTXTBox.Text.Trim = "Barbados Dollar") Then invoice2.CurrencyCode = "BBD"
                    If (CurrencyTXTBox.Text.Trim = "Taka") Then invoice2.CurrencyCode = "BDT"
                    If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice2.CurrencyCode = "XCD"
                    If (CurrencyTXTBox.Text.Trim = "Bahamian Dollar") Then invoice2.CurrencyCode = "BSD"
                    If (CurrencyTXTBox.Text.Trim = "Ngultrum") Then invoice2.CurrencyCode = "BTN"
                    If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice2.CurrencyCode = "MMK"
                    If (CurrencyTXTBox.Text.Trim = "Pula") Then invoice2.CurrencyCode = "BWP"
                    If (CurrencyTXTBox.Text.Trim = "Belarussian Ruble") Then invoice2.CurrencyCode = "BYR"
                    If (CurrencyTXTBox.Text.Trim = "Belize Dollar") Then invoice2.CurrencyCode = "BZD"
                    If (CurrencyTXTBox.Text.Trim = "Canadian Dollar") Then invoice2.CurrencyCode = "CAD"
                    If (CurrencyTXTBox.Text.Trim = "Congolese Franc") Then invoice2.CurrencyCode = "CDF"
                    If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice2.CurrencyCode = "CHF"
                    If (CurrencyTXTBox.Text.Trim = "New Chilean Peso") Then invoice2.CurrencyCode = "CLP"
                    If (CurrencyTXTBox.Text.Trim = "Chinese Yuan") Then invoice2.CurrencyCode = "CNY"
                    If (CurrencyTXTBox.Text.Trim = "Colombian Peso") Then invoice2.CurrencyCode = "COP"
                    If (CurrencyTXTBox.Text.Trim = "Costa Rican Colon") Then invoice2.CurrencyCode = "CRC"
                    If (CurrencyTXTBox.Text.Trim = "Cape Verde Escudo") Then invoice2.CurrencyCode = "CVE"
                    If (CurrencyTXTBox.Text.Trim = "Czech Koruna") Then invoice2.CurrencyCode = "CZK"
                    If (CurrencyTXTBox.Text.Trim = "Danish Kroner") Then invoice2.CurrencyCode = "DKK"
                    If (CurrencyTXTBox.Text.Trim = "Dominican Peso") Then invoice2.CurrencyCode = "DOP"
                    If (CurrencyTXTBox.Text.Trim = "Algerian Dinar") Then invoice2.CurrencyCode = "DZD"
                    If (CurrencyTXTBox.Text.Trim = "Egyptian Pound") Then invoice2.CurrencyCode = "EGP"
                    If (CurrencyTXTBox.Text.Trim = "Nakfa") Then invoice2.CurrencyCode = "ERN"
                    If (CurrencyTXTBox.Text.Trim = "Ethiopian Birr") Then invoice2.CurrencyCode = "ETB"
                    If (CurrencyTXTBox.Text.Trim = "Euro") Then invoice2.CurrencyCode = "EUR"
                    If (CurrencyTXTBox.Text.Trim = "Fiji Dollar") Then invoice2.CurrencyCode = "FJD"
                    If (CurrencyTXTBox.Text.Trim = "Falkland Pound") Then invoice2.CurrencyCode = "FKP"
                    If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice2.CurrencyCode = "GBP"
                    If (CurrencyTXTBox.Text.Trim = "Lari") Then invoice2.CurrencyCode = "GEL"
                    If (CurrencyTXTBox.Text.Trim = "Cedi") Then invoice2.CurrencyCode = "GHS"
                    If (CurrencyTXTBox.Text.Trim = "Gibraltar Pound") Then invoice2.CurrencyCode = "GIP"
                    If (CurrencyTXTBox.Text.Trim = "Dalasi") Then invoice2.CurrencyCode = "GMD"
                    If (CurrencyTXTBox.Text.Trim = "Quetzal") Then invoice2.CurrencyCode = "GTQ"
                    If (CurrencyTXTBox.Text.Trim = "Guyana Dollar") Then invoice2.CurrencyCode = "GYD"
                    If (CurrencyTXTBox.Text.Trim = "Hong Kong Dollar") Then invoice2.CurrencyCode = "HKD"
                    If (CurrencyTXTBox.Text.Trim = "Honduran Lempira") Then invoice2.CurrencyCode = "HNL"
                    If (CurrencyTXTBox.Text.Trim = "Croatian Kuna") Then invoice2.CurrencyCode = "HRK"
                    If (CurrencyTXTBox.Text.Trim = "Gourde") Then invoice2.CurrencyCode = "HTG"
                    If (CurrencyTXTBox.Text.Trim = "Forint") Then invoice2.CurrencyCode = "HUF"
                    If (CurrencyTXTBox.Text.Trim = "Indonesian Rupiah") Then invoice2.CurrencyCode = "IDR"
                    If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice2.CurrencyCode = "ILS"
                    If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice2.CurrencyCode = "INR"
                    If (CurrencyTXTBox.Text.Trim = "Iraqi Dinar") Then invoice2.CurrencyCode = "IQD"
                    If (CurrencyTXTBox.Text.Trim = "Iranian Rial") Then invoice2.CurrencyCode = "IRR"
                    If (CurrencyTXTBox.Text.Trim = "Iceland Krona") Then invoice2.CurrencyCode = "ISK"
                    If (CurrencyTXTBox.Text.Trim = "Jamaican Dollar") Then invoice2.CurrencyCode = "JMD"
                    If (CurrencyTXTBox.Text.Trim = "Jordanian Dinar") Then invoice2.CurrencyCode = "JOD"
                    If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice2.CurrencyCode = "JPY"
                    If (CurrencyTXTBox.Text.Trim = "Kenyan Shilling") Then invoice2.CurrencyCode = "KES"
                    If (CurrencyTXTBox.Text.Trim = "Som") Then invoice2.CurrencyCode = "KGS"
                    If (CurrencyTXTBox.Text.Trim = "Riel") Then invoice2.CurrencyCode = "KHR"
                    If (CurrencyTXTBox.Text.Trim = "Comoro Franc") Then invoice2.CurrencyCode = "KMF"
                    If (CurrencyTXTBox.Text.Trim = "North Korean Won") Then invoice2.CurrencyCode = "KPW"
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice2.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Kuwaiti Dinar") Then invoice2.CurrencyCode = "KWD"
                    If (CurrencyTXTBox.Text.Trim = "Cayman Islands Dollar") Then invoice2.CurrencyCode = "KYD"
                    If (CurrencyTXTBox.Text.Trim = "Tenge") Then invoice2.CurrencyCode = "KZT"
                    If (CurrencyTXTBox.Text.Trim = "Kip") Then invoice2.CurrencyCode = "LAK"
                    If (CurrencyTXTBox.Text.Trim = "Lebanese Pound") Then invoice2.CurrencyCode = "LBP"
                    If (CurrencyTXTBox.Text.Trim = "Sri Lanka Rupee") Then invoice2.CurrencyCode = "LKR"
                    If (CurrencyTXTBox.Text.Trim = "Liberian Dollar") Then invoice2.CurrencyCode = "LRD"
                    If (CurrencyTXTBox.Text.Trim = "Maloti") Then invoice2.CurrencyCode = "LSL"
                    If (CurrencyTXTBox.Text.Trim = "Litas") Then invoice2.CurrencyCode = "LTL"
                    If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice2.CurrencyCode = "CHF"
                    If (CurrencyTXTBox.Text.Trim = "Latvian Lats") Then invoice2.CurrencyCode = "LVL"
                    If (CurrencyTXTBox.Text.Trim = "Libyan Dinar") Then invoice2.CurrencyCode = "LYD"
                    If (CurrencyTXTBox.Text.Trim = "Moroccan Dirham") Then invoice2.CurrencyCode = "MAD"
                    If (CurrencyTXTBox.Text.Trim = "Moldovan Leu") Then invoice2.CurrencyCode = "MDL"
                    If (CurrencyTXTBox.Text.Trim = "Malagasy Ariary") Then invoice2.CurrencyCode = "MGA"
                    If (CurrencyTXTBox.Text.Trim = "Denar") Then invoice2.CurrencyCode = "MKD"
                    If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice2.CurrencyCode = "MMK"
                    If (CurrencyTXTBox.Text.Trim = "Mongolian Tugrik") Then invoice2.CurrencyCode = "MNT"
                    If (CurrencyTXTBox.Text.Trim = "Pataca") Then invoice2.CurrencyCode = "MOP"
                    If (CurrencyTXTBox.Text.Trim = "Ouguiya") Then invoice2.CurrencyCode = "MRO"
                    If (CurrencyTXTBox.Text.Trim = "Mauritius Rupee") Then invoice2.CurrencyCode = "MUR"
                    If (CurrencyTXTBox.Text.Trim = "Rufiyaa") Then invoice2.CurrencyCode = "MVR"
                    If (CurrencyTXTBox.Text.Trim = "Kwacha") Then invoice2.CurrencyCode = "MWK"
                    If (CurrencyTXTBox.Text.Trim = "Mexican Peso") Then invoice2.CurrencyCode = "MXN"
                    If (CurrencyTXTBox.Text.Trim = "Malaysian Ringgit") Then invoice2.CurrencyCode = "MYR"
                    If (CurrencyTXTBox.Text.Trim = "Metical") Then invoice2.CurrencyCode = "MZN"
                    If (CurrencyTXTBox.Text.Trim = "Namibian Dollar") Then invoice2.CurrencyCode = "NAD"
                    If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice2.CurrencyCode = "NGN"
                    If (CurrencyTXTBox.Text.Trim = "Gold Cordobas") Then invoice2.CurrencyCode = "NIO"
                    If (CurrencyTXTBox.Text.Trim = "Norwegian Kroner") Then invoice2.CurrencyCode = "NOK"
                    If (CurrencyTXTBox.Text.Trim = "Nepalese Rupee") Then invoice2.CurrencyCode = "NPR"
                    If (CurrencyTXTBox.Text.Trim = "New Zealand Dollar") Then invoice2.CurrencyCode = "NZD"
                    If (CurrencyTXTBox.Text.Trim = "Rial Omani") Then invoice2.CurrencyCode = "OMR"
                    If (CurrencyTXTBox.Text.Trim = "Balboa") Then invoice2.CurrencyCode = "PAB"
                    If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice2.CurrencyCode = "PEN"
                    If (CurrencyTXTBox.Text.Trim = "Kina") Then invoice2.CurrencyCode = "PGK"
                    If (CurrencyTXTBox.Text.Trim = "Philippine Peso") Then invoice2.CurrencyCode = "PHP"
                    If (CurrencyTXTBox.Text.Trim = "Pakistan Rupee") Then invoice2.CurrencyCode = "PKR"
                    If (CurrencyTXTBox.Text.Trim = "Zloty") Then invoice2.CurrencyCode = "PLN"
                    If (CurrencyTXTBox.Text.Trim = "Guarani") Then invoice2.CurrencyCode = "PYG"
                    If (CurrencyTXTBox.Text.Trim = "Qatari Rial") Then invoice2.CurrencyCode = "QAR"
                    If (CurrencyTXTBox.Text.Trim = "Romanian Leu") Then invoice2.CurrencyCode = "RON"
                    If (CurrencyTXTBox.Text.Trim = "Russian Ruble") Then invoice2.CurrencyCode = "RUB"
                    If (CurrencyTXTBox.Text.Trim = "Rwanda Franc") Then invoice2.CurrencyCode = "RWF"
                    If (CurrencyTXTBox.Text.Trim = "Saudi Riyal") Then invoice2.CurrencyCode = "SAR"
                    If (CurrencyTXTBox.Text.Trim = "Solomon Islands Dollar") Then invoice2.CurrencyCode = "SBD"
                    If (CurrencyTXTBox.Text.Trim = "Seychelles Rupee") Then invoice2.CurrencyCode = "SCR"
                    If (CurrencyTXTBox.Text.Trim = "Sudanese Pound") Then invoice2.CurrencyCode = "SDG"
                    If (CurrencyTXTBox.Text.Trim = "Swedish Krona") Then invoice2.CurrencyCode = "SEK"
                    If (CurrencyTXTBox.Text.Trim = "Singapore Dollar") Then invoice2.CurrencyCode = "SGD"
                    ' 'Pound' on its own gives SHP here. 'Pound Sterling' and the other longer
                    ' names are separate entries, because the comparison is on the whole trimmed
                    ' text.
                    If (CurrencyTXTBox.Text.Trim = "Pound") Then invoice2.CurrencyCode = "SHP"
                    If (CurrencyTXTBox.Text.Trim = "Leone") Then invoice2.CurrencyCode = "SLL"
                    If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice2.CurrencyCode = "SOS"
                    If (CurrencyTXTBox.Text.Trim = "Suriname Guilder") Then invoice2.CurrencyCode = "SRD"
                    If (CurrencyTXTBox.Text.Trim = "Dobra") Then invoice2.CurrencyCode = "STD"
                    If (CurrencyTXTBox.Text.Trim = "El Salvador Colon") Then invoice2.CurrencyCode = "SVC"
                    If (CurrencyTXTBox.Text.Trim = "Syrian Pound") Then invoice2.CurrencyCode = "SYP"
                    If (CurrencyTXTBox.Text.Trim = "Lilangeni") Then invoice2.CurrencyCode = "SZL"
                    If (CurrencyTXTBox.Text.Trim = "Baht") Then invoice2.CurrencyCode = "THB"
                    If (CurrencyTXTBox.Text.Trim = "Somoni") Then invoice2.CurrencyCode = "TJS"
                    If (CurrencyTXTBox.Text.Trim = "Manat") Then invoice2.CurrencyCode = "TMM"
                    If (CurrencyTXTBox.Text.Trim = "Tunisian Dinar") Then invoice2.CurrencyCode = "TND"
                    If (CurrencyTXTBox.Text.Trim = "Pa'anga") Then invoice2.CurrencyCode = "TOP"
                    If (CurrencyTXTBox.Text.Trim = "Turkish Lira") Then invoice2.CurrencyCode = "TRY"
                    If (CurrencyTXTBox.Text.Trim = "Trinidad and Tobago Dollar") Then invoice2.CurrencyCode = "TTD"
                    If (CurrencyTXTBox.Text.Trim = "New Taiwan Dollar") Then invoice2.CurrencyCode = "TWD"
                    If (CurrencyTXTBox.Text.Trim = "Tanzanian Shilling") Then invoice2.CurrencyCode = "TZS"
                    If (CurrencyTXTBox.Text.Trim = "Hryvnia") Then invoice2.CurrencyCode = "UAH"
                    If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice2.CurrencyCode = "UGX"
                    If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice2.CurrencyCode = "USD"
                    If (CurrencyTXTBox.Text.Trim = "Peso Uruguayo") Then invoice2.CurrencyCode = "UYU"
                    If (CurrencyTXTBox.Text.Trim = "Uzbekistan Som") Then invoice2.CurrencyCode = "UZS"
                    ' 'Bolivar' first sets VEB here; the last line of the table overwrites it with
                    ' VEF.
                    If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice2.CurrencyCode = "VEB"
                    If (CurrencyTXTBox.Text.Trim = "Dong") Then invoice2.CurrencyCode = "VND"
                    If (CurrencyTXTBox.Text.Trim = "Vanuatu Vatu") Then invoice2.CurrencyCode = "VUV"
                    If (CurrencyTXTBox.Text.Trim = "Tala") Then invoice2.CurrencyCode = "WST"
                    If (CurrencyTXTBox.Text.Trim = "CFA Franc BEAC") Then invoice2.CurrencyCode = "XAF"
                    If (CurrencyTXTBox.Text.Trim = "Silver Ounces") Then invoice2.CurrencyCode = "XAG"
                    If (CurrencyTXTBox.Text.Trim = "Gold Ounces") Then invoice2.CurrencyCode = "XAU"
                    If (CurrencyTXTBox.Text.Trim = "European Composite Unit") Then invoice2.CurrencyCode = "XBA"
                    If (CurrencyTXTBox.Text.Trim = "European Monetary Unit") Then invoice2.CurrencyCode = "XEU"
                    If (CurrencyTXTBox.Text.Trim = "Special Drawing Rights") Then invoice2.CurrencyCode = "XDR"
                    If (CurrencyTXTBox.Text.Trim = "CFA Franc BCEAO") Then invoice2.CurrencyCode = "XOF"
                    If (CurrencyTXTBox.Text.Trim = "CFP Franc") Then invoice2.CurrencyCode = "XPF"
                    If (CurrencyTXTBox.Text.Trim = "Yemeni Rial") Then invoice2.CurrencyCode = "YER"
                    If (CurrencyTXTBox.Text.Trim = "Rand") Then invoice2.CurrencyCode = "ZAR"
                    If (CurrencyTXTBox.Text.Trim = "Zambian Kwacha") Then invoice2.CurrencyCode = "ZMK"
                    If (CurrencyTXTBox.Text.Trim = "Zimbabwe Dollar") Then invoice2.CurrencyCode = "ZWL"
                    ' Being the last line of the table, this one decides the code for 'Bolivar'.
                    If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice2.CurrencyCode = "VEF"
                    ' The amount is passed as the trimmed text with no conversion, so the service
                    ' receives exactly what was typed, minus surrounding spaces.
                    invoice2.InvoiceAmount = CurrencyAmountTXTBox.Text.Trim
                    ' ControlID is optional on this path and stays unassigned when the box is
                    ' blank.
                    If ControlIDTXTBox.Text.Trim = String.Empty Then
                    Else : invoice2.ControlID = ControlIDTXTBox.Text.Trim
                    End If
                    ' The invoice belongs to the shipper account, not to the request, so it is
                    ' attached before the account is set on registerReq2.
                    shprAcct2.InvoiceInfo = invoice2
                    registerReq2.ShipperAccount = shprAcct2
                    registerReq2.SuggestUsernameIndicator = "Y"
                    ' A fresh security header is built for each request. registerService2 is
                    ' reused for the follow-up call, and its header is replaced before that call.
                    Dim security2 As New RegistrationWSSample2.UPSSecurity()
                    Dim serviceAccessToken2 As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
                    serviceAccessToken2.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
                    security2.ServiceAccessToken = serviceAccessToken2
                    Dim UsernameToken2 As New RegistrationWSSample2.UPSSecurityUsernameToken()
                    UsernameToken2.Username = "<UPS_USERNAME>"
                    UsernameToken2.Password = "<UPS_PASSWORD>"
                    security2.UsernameToken = UsernameToken2
                    registerService2.UPSSecurityValue = security2
                    Try
                        ' Faults from this call go to the SoapException handler at the end of this
                        ' Try. Faults from the follow-up call nested inside are handled by its own
                        ' inner Try and do not reach that handler.
                        Dim registerResponse2 As RegistrationWSSample2.RegisterResponse = registerService2.ProcessRegister(registerReq2)
                        Dim shipperStatus2 As RegistrationWSSample2.RegCodeDescriptionType() = registerResponse2.ShipperAccountStatus
                        ' Only a non-blank suggestion leads further. A missing or blank one ends
                        ' this branch with no message, and the form then closes or stays open
                        ' according to the flag left by the first stage.
                        If registerResponse2 IsNot Nothing AndAlso registerResponse2.SuggestedUsername IsNot Nothing Then
                            If (registerResponse2.SuggestedUsername.ToString.Trim = String.Empty) Then
                            Else
                                'Registers the suggested username as a subuser
                                Dim registerReq3 As New RegistrationWSSample2.RegisterRequest()
                                ' The follow-up request is the same registration again, but with
                                ' the suggested username as the request username and the fixed
                                ' registration password, so the new user is created under that
                                ' name.
                                Dim reqt3 As New RegistrationWSSample2.RequestType()
                                Dim reqval3() As String = {"001"}
                                reqt3.RequestOption = reqval2
                                Dim tref3 As New RegistrationWSSample2.TransactionReferenceType()
                                tref3.CustomerContext = "Create_SubUser_DRAVAVEL_NAM"
                                reqt3.TransactionReference = tref3
                                registerReq3.Request = reqt3
                                ' The trimmed suggestion. The same string is the key used later
                                ' when the user's row in tblUsers is disabled.
                                registerReq3.Username = registerResponse2.SuggestedUsername.ToString.Trim
                                registerReq3.Password = "<UPS_REGISTRATION_PASSWORD>"
                                registerReq3.CompanyName = companyName
                                registerReq3.CustomerName = customerName
                                registerReq3.Title = customerPosition
                                Dim addr3 As New RegistrationWSSample2.AddressType()
                                Dim addrval3() As String = {customerAddress}
                                addr3.AddressLine = addrval3
                                ' Unlike the first two addresses, City is set here even when
                                ' customerSuburb is blank.
                                addr3.City = customerSuburb
                                If customerPostcode = String.Empty Then
                                Else : addr3.PostalCode = customerPostcode
                                End If
                                If customerState = String.Empty Then
                                Else : addr3.StateProvinceCode = customerState
                                End If
                                addr3.CountryCode = CountryCode
                                registerReq3.Address = addr3
                                registerReq3.PhoneNumber = customerPhone
                                registerReq3.EmailAddress = customerEmail
                                registerReq3.NotificationCode = "Y"
                                Dim shprAcct3 As New RegistrationWSSample2.ShipperAccountType()
                                shprAcct3.AccountName = "Shipper Acct Name 2"
                                ' Trimmed but not upper-cased, so ' ab12cd ' is sent as 'ab12cd',
                                ' while the database updates below still match on the upper-cased
                                ' form.
                                shprAcct3.AccountNumber = AccountNoTXTBox.Text.Trim
                                ' Reads the postcode box directly. Since customerPostcode was
                                ' copied from the same trimmed text at the start of the click, the
                                ' value is the same.
                                If PostcodeTxtBox.Text.Trim = String.Empty Then
                                Else : shprAcct3.PostalCode = PostcodeTxtBox.Text.Trim
                                End If
                                shprAcct3.CountryCode = CountryCode

                                'Create and populate the invoice object with fields
                                Dim invoice3 As New RegistrationWSSample2.InvoiceInfoType()
                                ' Trimmed only, unlike the upper-cased invoice number of the
                                ' previous request.
                                invoice3.InvoiceNumber = ReferenceTXTBox.Text.Trim
                                invoice3.InvoiceDate = InvoiceDateTimePicker.Value.ToString("yyyyMMdd")
                                If (CurrencyTXTBox.Text.Trim = "Bermudian Dollar") Then invoice3.CurrencyCode = "BMD"
                                If (CurrencyTXTBox.Text.Trim = "Deutsche Mark") Then invoice3.CurrencyCode = "DEM"
                                If (CurrencyTXTBox.Text.Trim = "New Dinar") Then invoice3.CurrencyCode = "YUD"
                                If (CurrencyTXTBox.Text.Trim = "New Zaire") Then invoice3.CurrencyCode = "ZRN"
                                If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice3.CurrencyCode = "PEN"
                                If (CurrencyTXTBox.Text.Trim = "Old Zaire") Then invoice3.CurrencyCode = "ZRZ"
                                If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice3.CurrencyCode = "GBP"
                                If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice3.CurrencyCode = "ILS"
                                If (CurrencyTXTBox.Text.Trim = "Unidades de Fomento") Then invoice3.CurrencyCode = "CLF"
                                If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice3.CurrencyCode = "USD"
                                If (CurrencyTXTBox.Text.Trim = "Yugoslavian Dinar") Then invoice3.CurrencyCode = "YUM"
                                If (CurrencyTXTBox.Text.Trim = "Peso") Then invoice3.CurrencyCode = "ARS"
                                If (CurrencyTXTBox.Text.Trim = "Cruzeiro Real") Then invoice3.CurrencyCode = "BRL"
                                If (CurrencyTXTBox.Text.Trim = "Renminbi") Then invoice3.CurrencyCode = "CNY"
                                If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice3.CurrencyCode = "INR"
                                If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice3.CurrencyCode = "JPY"
                                If (CurrencyTXTBox.Text.Trim = "Won") Then invoice3.CurrencyCode = "KRW"
                                If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice3.CurrencyCode = "NGN"
                                If (CurrencyTXTBox.Text.Trim = "Won") Then invoice3.CurrencyCode = "KRW"
                                If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice3.CurrencyCode = "ALL"
                                If (CurrencyTXTBox.Text.Trim = "Afghani") Then invoice3.CurrencyCode = "AFN"
                                If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice3.CurrencyCode = "ALL"
                                If (CurrencyTXTBox.Text.Trim = "Dram") Then invoice3.CurrencyCode = "AMD"
                                If (CurrencyTXTBox.Text.Trim = "Netherlands Antillian Guilder") Then invoice3.CurrencyCode = "ANG"
                                If (CurrencyTXTBox.Text.Trim = "Kwanza") Then invoice3.CurrencyCode = "AOA"
                                If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice3.CurrencyCode = "XCD"
                                If (CurrencyTXTBox.Text.Trim = "Argentine Peso") Then invoice3.CurrencyCode = "ARS"
                                If (CurrencyTXTBox.Text.Trim = "Australian Dollar") Then invoice3.CurrencyCode = "AUD"
                                If (CurrencyTXTBox.Text.Trim = "Aruban Guilder") Then invoice3.CurrencyCode = "AWG"
                                If (CurrencyTXTBox.Text.Trim = "Azerbaijanian Manat") Then invoice3.CurrencyCode = "AZN"
                                If (CurrencyTXTBox.Text.Trim = "Convertible Marks") Then invoice3.CurrencyCode = "BAM"
                                If (CurrencyTXTBox.Text.Trim = "Barbados Dollar") Then invoice3.CurrencyCode = "BBD"
                                If (CurrencyTXTBox.Text.Trim = "Taka") Then invoice3.CurrencyCode = "BDT"
                                If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice3.CurrencyCode = "XCD"
                                If (CurrencyTXTBox.Text.Trim = "Bahamian Dollar") Then invoice3.CurrencyCode = "BSD"
                                If (CurrencyTXTBox.Text.Trim = "Ngultrum") Then invoice3.CurrencyCode = "BTN"
                                If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice3.CurrencyCode = "MMK"
                                If (CurrencyTXTBox.Text.Trim = "Pula") Then invoice3.CurrencyCode = "BWP"
                                If (CurrencyTXTBox.Text.Trim = "Belarussian Ruble") Then invoice3.CurrencyCode = "BYR"
                                If (CurrencyTXTBox.Text.Trim = "Belize Dollar") Then invoice3.CurrencyCode = "BZD"
                                If (CurrencyTXTBox.Text.Trim = "Canadian Dollar") Then invoice3.CurrencyCode = "CAD"
                                If (CurrencyTXTBox.Text.Trim = "Congolese Franc") Then invoice3.CurrencyCode = "CDF"
                                If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice3.CurrencyCode = "CHF"
                                If (CurrencyTXTBox.Text.Trim = "New Chilean Peso") Then invoice3.CurrencyCode = "CLP"
                                If (CurrencyTXTBox.Text.Trim = "Chinese Yuan") Then invoice3.CurrencyCode = "CNY"
                                If (CurrencyTXTBox.Text.Trim = "Colombian Peso") Then invoice3.CurrencyCode = "COP"
                                If (CurrencyTXTBox.Text.Trim = "Costa Rican Colon") Then invoice3.CurrencyCode = "CRC"
                                If (CurrencyTXTBox.Text.Trim = "Cape Verde Escudo") Then invoice3.CurrencyCode = "CVE"
                                If (CurrencyTXTBox.Text.Trim = "Czech Koruna") Then invoice3.CurrencyCode = "CZK"
                                If (CurrencyTXTBox.Text.Trim = "Danish Kroner") Then invoice3.CurrencyCode = "DKK"
                                If (CurrencyTXTBox.Text.Trim = "Dominican Peso") Then invoice3.CurrencyCode = "DOP"
                                If (CurrencyTXTBox.Text.Trim = "Algerian Dinar") Then invoice3.CurrencyCode = "DZD"
                                If (CurrencyTXTBox.Text.Trim = "Egyptian Pound") Then invoice3.CurrencyCode = "EGP"
                                If (CurrencyTXTBox.Text.Trim = "Nakfa") Then invoice3.CurrencyCode = "ERN"
                                If (CurrencyTXTBox.Text.Trim = "Ethiopian Birr") Then invoice3.CurrencyCode = "ETB"
                                If (CurrencyTXTBox.Text.Trim = "Euro") Then invoice3.CurrencyCode = "EUR"
                                If (CurrencyTXTBox.Text.Trim = "Fiji Dollar") Then invoice3.CurrencyCode = "FJD"
                                If (CurrencyTXTBox.Text.Trim = "Falkland Pound") Then invoice3.CurrencyCode = "FKP"
                                If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice3.CurrencyCode = "GBP"
                                If (CurrencyTXTBox.Text.Trim = "Lari") Then invoice3.CurrencyCode = "GEL"
                                If (CurrencyTXTBox.Text.Trim = "Cedi") Then invoice3.CurrencyCode = "GHS"
                                If (CurrencyTXTBox.Text.Trim = "Gibraltar Pound") Then invoice3.CurrencyCode = "GIP"
                                If (CurrencyTXTBox.Text.Trim = "Dalasi") Then invoice3.CurrencyCode = "GMD"
                                If (CurrencyTXTBox.Text.Trim = "Quetzal") Then invoice3.CurrencyCode = "GTQ"
                                If (CurrencyTXTBox.Text.Trim = "Guyana Dollar") Then invoice3.CurrencyCode = "GYD"
                                If (CurrencyTXTBox.Text.Trim = "Hong Kong Dollar") Then invoice3.CurrencyCode = "HKD"
                                If (CurrencyTXTBox.Text.Trim = "Honduran Lempira") Then invoice3.CurrencyCode = "HNL"
                                If (CurrencyTXTBox.Text.Trim = "Croatian Kuna") Then invoice3.CurrencyCode = "HRK"
                                If (CurrencyTXTBox.Text.Trim = "Gourde") Then invoice3.CurrencyCode = "HTG"
                                If (CurrencyTXTBox.Text.Trim = "Forint") Then invoice3.CurrencyCode = "HUF"
                                If (CurrencyTXTBox.Text.Trim = "Indonesian Rupiah") Then invoice3.CurrencyCode = "IDR"
                                If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice3.CurrencyCode = "ILS"
                                If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice3.CurrencyCode = "INR"
                                If (CurrencyTXTBox.Text.Trim = "Iraqi Dinar") Then invoice3.CurrencyCode = "IQD"
                                If (CurrencyTXTBox.Text.Trim = "Iranian Rial") Then invoice3.CurrencyCode = "IRR"
                                If (CurrencyTXTBox.Text.Trim = "Iceland Krona") Then invoice3.CurrencyCode = "ISK"
                                If (CurrencyTXTBox.Text.Trim = "Jamaican Dollar") Then invoice3.CurrencyCode = "JMD"
                                If (CurrencyTXTBox.Text.Trim = "Jordanian Dinar") Then invoice3.CurrencyCode = "JOD"
                                If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice3.CurrencyCode = "JPY"
                                If (CurrencyTXTBox.Text.Trim = "Kenyan Shilling") Then invoice3.CurrencyCode = "KES"
                                If (CurrencyTXTBox.Text.Trim = "Som") Then invoice3.CurrencyCode = "KGS"
                                If (CurrencyTXTBox.Text.Trim = "Riel") Then invoice3.CurrencyCode = "KHR"
                                If (CurrencyTXTBox.Text.Trim = "Comoro Franc") Then invoice3.CurrencyCode = "KMF"
                                If (CurrencyTXTBox.Text.Trim = "North Korean Won") Then invoice3.CurrencyCode = "KPW"
                                If (CurrencyTXTBox.Text.Trim = "Won") Then invoice3.CurrencyCode = "KRW"
                                If (CurrencyTXTBox.Text.Trim = "Kuwaiti Dinar") Then invoice3.CurrencyCode = "KWD"
                                If (CurrencyTXTBox.Text.Trim = "Cayman Islands Dollar") Then invoice3.CurrencyCode = "KYD"
                                If (CurrencyTXTBox.Text.Trim = "Tenge") Then invoice3.CurrencyCode = "KZT"
                                If (CurrencyTXTBox.Text.Trim = "Kip") Then invoice3.CurrencyCode = "LAK"
                                If (CurrencyTXTBox.Text.Trim = "Lebanese Pound") Then invoice3.CurrencyCode = "LBP"
                                If (CurrencyTXTBox.Text.Trim = "Sri Lanka Rupee") Then invoice3.CurrencyCode = "LKR"
                                If (CurrencyTXTBox.Text.Trim = "Liberian Dollar") Then invoice3.CurrencyCode = "LRD"
                                If (CurrencyTXTBox.Text.Trim = "Maloti") Then invoice3.CurrencyCode = "LSL"
                                If (CurrencyTXTBox.Text.Trim = "Litas") Then invoice3.CurrencyCode = "LTL"
                                If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice3.CurrencyCode = "CHF"
                                If (CurrencyTXTBox.Text.Trim = "Latvian Lats") Then invoice3.CurrencyCode = "LVL"
                                If (CurrencyTXTBox.Text.Trim = "Libyan Dinar") Then invoice3.CurrencyCode = "LYD"
                                If (CurrencyTXTBox.Text.Trim = "Moroccan Dirham") Then invoice3.CurrencyCode = "MAD"
                                If (CurrencyTXTBox.Text.Trim = "Moldovan Leu") Then invoice3.CurrencyCode = "MDL"
                                If (CurrencyTXTBox.Text.Trim = "Malagasy Ariary") Then invoice3.CurrencyCode = "MGA"
                                If (CurrencyTXTBox.Text.Trim = "Denar") Then invoice3.CurrencyCode = "MKD"
                                If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice3.CurrencyCode = "MMK"
                                If (CurrencyTXTBox.Text.Trim = "Mongolian Tugrik") Then invoice3.CurrencyCode = "MNT"
                                If (CurrencyTXTBox.Text.Trim = "Pataca") Then invoice3.CurrencyCode = "MOP"
                                If (CurrencyTXTBox.Text.Trim = "Ouguiya") Then invoice3.CurrencyCode = "MRO"
                                If (CurrencyTXTBox.Text.Trim = "Mauritius Rupee") Then invoice3.CurrencyCode = "MUR"
                                If (CurrencyTXTBox.Text.Trim = "Rufiyaa") Then invoice3.CurrencyCode = "MVR"
                                If (CurrencyTXTBox.Text.Trim = "Kwacha") Then invoice3.CurrencyCode = "MWK"
                                If (CurrencyTXTBox.Text.Trim = "Mexican Peso") Then invoice3.CurrencyCode = "MXN"
                                If (CurrencyTXTBox.Text.Trim = "Malaysian Ringgit") Then invoice3.CurrencyCode = "MYR"
                                If (CurrencyTXTBox.Text.Trim = "Metical") Then invoice3.CurrencyCode = "MZN"
                                If (CurrencyTXTBox.Text.Trim = "Namibian Dollar") Then invoice3.CurrencyCode = "NAD"
                                If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice3.CurrencyCode = "NGN"
                                If (CurrencyTXTBox.Text.Trim = "Gold Cordobas") Then invoice3.CurrencyCode = "NIO"
                                If (CurrencyTXTBox.Text.Trim = "Norwegian Kroner") Then invoice3.CurrencyCode = "NOK"
                                If (CurrencyTXTBox.Text.Trim = "Nepalese Rupee") Then invoice3.CurrencyCode = "NPR"
                                If (CurrencyTXTBox.Text.Trim = "New Zealand Dollar") Then invoice3.CurrencyCode = "NZD"
                                If (CurrencyTXTBox.Text.Trim = "Rial Omani") Then invoice3.CurrencyCode = "OMR"
                                If (CurrencyTXTBox.Text.Trim = "Balboa") Then invoice3.CurrencyCode = "PAB"
                                If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice3.CurrencyCode = "PEN"
                                If (CurrencyTXTBox.Text.Trim = "Kina") Then invoice3.CurrencyCode = "PGK"
                                If (CurrencyTXTBox.Text.Trim = "Philippine Peso") Then invoice3.CurrencyCode = "PHP"
                                If (CurrencyTXTBox.Text.Trim = "Pakistan Rupee") Then invoice3.CurrencyCode = "PKR"
                                If (CurrencyTXTBox.Text.Trim = "Zloty") Then invoice3.CurrencyCode = "PLN"
                                If (CurrencyTXTBox.Text.Trim = "Guarani") Then invoice3.CurrencyCode = "PYG"
                                If (CurrencyTXTBox.Text.Trim = "Qatari Rial") Then invoice3.CurrencyCode = "QAR"
                                If (CurrencyTXTBox.Text.Trim = "Romanian Leu") Then invoice3.CurrencyCode = "RON"
                                If (CurrencyTXTBox.Text.Trim = "Russian Ruble") Then invoice3.CurrencyCode = "RUB"
                                If (CurrencyTXTBox.Text.Trim = "Rwanda Franc") Then invoice3.CurrencyCode = "RWF"
                                If (CurrencyTXTBox.Text.Trim = "Saudi Riyal") Then invoice3.CurrencyCode = "SAR"
                                If (CurrencyTXTBox.Text.Trim = "Solomon Islands Dollar") Then invoice3.CurrencyCode = "SBD"
                                If (CurrencyTXTBox.Text.Trim = "Seychelles Rupee") Then invoice3.CurrencyCode = "SCR"
                                If (CurrencyTXTBox.Text.Trim = "Sudanese Pound") Then invoice3.CurrencyCode = "SDG"
                                If (CurrencyTXTBox.Text.Trim = "Swedish Krona") Then invoice3.CurrencyCode = "SEK"
                                If (CurrencyTXTBox.Text.Trim = "Singapore Dollar") Then invoice3.CurrencyCode = "SGD"
                                If (CurrencyTXTBox.Text.Trim = "Pound") Then invoice3.CurrencyCode = "SHP"
                                If (CurrencyTXTBox.Text.Trim = "Leone") Then invoice3.CurrencyCode = "SLL"
                                If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice3.CurrencyCode = "SOS"
                                If (CurrencyTXTBox.Text.Trim = "Suriname Guilder") Then invoice3.CurrencyCode = "SRD"
                                If (CurrencyTXTBox.Text.Trim = "Dobra") Then invoice3.CurrencyCode = "STD"
                                If (CurrencyTXTBox.Text.Trim = "El Salvador Colon") Then invoice3.CurrencyCode = "SVC"
                                If (CurrencyTXTBox.Text.Trim = "Syrian Pound") Then invoice3.CurrencyCode = "SYP"
                                If (CurrencyTXTBox.Text.Trim = "Lilangeni") Then invoice3.CurrencyCode = "SZL"
                                If (CurrencyTXTBox.Text.Trim = "Baht") Then invoice3.CurrencyCode = "THB"
                                If (CurrencyTXTBox.Text.Trim = "Somoni") Then invoice3.CurrencyCode = "TJS"
                                If (CurrencyTXTBox.Text.Trim = "Manat") Then invoice3.CurrencyCode = "TMM"
                                If (CurrencyTXTBox.Text.Trim = "Tunisian Dinar") Then invoice3.CurrencyCode = "TND"
                                If (CurrencyTXTBox.Text.Trim = "Pa'anga") Then invoice3.CurrencyCode = "TOP"
                                If (CurrencyTXTBox.Text.Trim = "Turkish Lira") Then invoice3.CurrencyCode = "TRY"
                                If (CurrencyTXTBox.Text.Trim = "Trinidad and Tobago Dollar") Then invoice3.CurrencyCode = "TTD"
                                If (CurrencyTXTBox.Text.Trim = "New Taiwan Dollar") Then invoice3.CurrencyCode = "TWD"
                                If (CurrencyTXTBox.Text.Trim = "Tanzanian Shilling") Then invoice3.CurrencyCode = "TZS"
                                If (CurrencyTXTBox.Text.Trim = "Hryvnia") Then invoice3.CurrencyCode = "UAH"
                                If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice3.CurrencyCode = "UGX"
                                If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice3.CurrencyCode = "USD"
                                If (CurrencyTXTBox.Text.Trim = "Peso Uruguayo") Then invoice3.CurrencyCode = "UYU"
                                If (CurrencyTXTBox.Text.Trim = "Uzbekistan Som") Then invoice3.CurrencyCode = "UZS"
                                If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice3.CurrencyCode = "VEB"
                                If (CurrencyTXTBox.Text.Trim = "Dong") Then invoice3.CurrencyCode = "VND"
                                If (CurrencyTXTBox.Text.Trim = "Vanuatu Vatu") Then invoice3.CurrencyCode = "VUV"
                                If (CurrencyTXTBox.Text.Trim = "Tala") Then invoice3.CurrencyCode = "WST"
                                If (CurrencyTXTBox.Text.Trim = "CFA Franc BEAC") Then invoice3.CurrencyCode = "XAF"
                                If (CurrencyTXTBox.Text.Trim = "Silver Ounces") Then invoice3.CurrencyCode = "XAG"
                                If (CurrencyTXTBox.Text.Trim = "Gold Ounces") Then invoice3.CurrencyCode = "XAU"
                                If (CurrencyTXTBox.Text.Trim = "European Composite Unit") Then invoice3.CurrencyCode = "XBA"
                                If (CurrencyTXTBox.Text.Trim = "European Monetary Unit") Then invoice3.CurrencyCode = "XEU"
                                If (CurrencyTXTBox.Text.Trim = "Special Drawing Rights") Then invoice3.CurrencyCode = "XDR"
                                If (CurrencyTXTBox.Text.Trim = "CFA Franc BCEAO") Then invoice3.CurrencyCode = "XOF"
                                If (CurrencyTXTBox.Text.Trim = "CFP Franc") Then invoice3.CurrencyCode = "XPF"
                                If (CurrencyTXTBox.Text.Trim = "Yemeni Rial") Then invoice3.CurrencyCode = "YER"
                                If (CurrencyTXTBox.Text.Trim = "Rand") Then invoice3.CurrencyCode = "ZAR"
                                If (CurrencyTXTBox.Text.Trim = "Zambian Kwacha") Then invoice3.CurrencyCode = "ZMK"
                                If (CurrencyTXTBox.Text.Trim = "Zimbabwe Dollar") Then invoice3.CurrencyCode = "ZWL"
                                If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice3.CurrencyCode = "VEF"
                                ' Amount and ControlID follow the same rules as in the previous
                                ' invoice object: trimmed text, and ControlID only when it is not
                                ' blank.
                                invoice3.InvoiceAmount = CurrencyAmountTXTBox.Text.Trim
                                If ControlIDTXTBox.Text.Trim = String.Empty Then
                                Else : invoice3.ControlID = ControlIDTXTBox.Text.Trim
                                End If
                                shprAcct3.InvoiceInfo = invoice3
                                registerReq3.ShipperAccount = shprAcct3
                                registerReq3.SuggestUsernameIndicator = "Y"
                                Dim security3 As New RegistrationWSSample2.UPSSecurity()
                                Dim serviceAccessToken3 As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
                                serviceAccessToken3.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
                                security3.ServiceAccessToken = serviceAccessToken3
                                Dim UsernameToken3 As New RegistrationWSSample2.UPSSecurityUsernameToken()
                                UsernameToken3.Username = "<UPS_USERNAME>"
                                UsernameToken3.Password = "<UPS_PASSWORD>"
                                security3.UsernameToken = UsernameToken3
                                ' Replaces the header on the shared service object before the
                                ' call; the header set for the previous request is dropped.
                                registerService2.UPSSecurityValue = security3
                                Try
                                    ' Faults from this call go to the handlers at the end of this
                                    ' inner Try. Those handlers show a message, re-enable the
                                    ' button and clear the flag, and the outer handler is not
                                    ' reached.
                                    Dim registerResponse3 As RegistrationWSSample2.RegisterResponse = registerService2.ProcessRegister(registerReq3)
                                    Dim shipperStatus3 As RegistrationWSSample2.RegCodeDescriptionType() = registerResponse3.ShipperAccountStatus
                                    ' Only the first status entry is read, and its Code is matched
                                    ' by substring. If the status array is missing or empty,
                                    ' reading it throws, and that lands in the general Exception
                                    ' handler below. The codes are not interpreted beyond choosing
                                    ' which message and database updates follow.
                                    If (shipperStatus3(0).Code.Contains("0250099")) Then
                                        ' This status is handled as a completed registration: the
                                        ' new user's row is disabled, the customer is marked as
                                        ' registered, and the form closes.
                                        MessageBox.Show("Account already exists.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        Dim path1 As String = Application.StartupPath
                                        Dim connection1 As OleDbConnection = New OleDbConnection
                                        Dim query1 As OleDbCommand
                                        Dim cmdText1 As String
                                        Try
                                            'Connect to database via connection string
                                            connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            connection1.Open()
                                            'Set the field in the accounts database by updating the table
                                            cmdText1 = "UPDATE tblUsers SET AccEnabled=@enabledinupsn WHERE [username]=@usrn"
                                            'Define the querying command
                                            query1 = New OleDbCommand(cmdText1, connection1)
                                            'Adds the variables required for form
                                            query1.Parameters.AddWithValue("@enabledinupsn", "False")
                                            ' AccEnabled is set to the text 'False' on the row
                                            ' whose username is the suggested one. If no tblUsers
                                            ' row has that name, no row changes and no error is
                                            ' raised.
                                            query1.Parameters.AddWithValue("@usrn", registerReq3.Username.ToString)
                                            query1.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection1.Close()
                                        End Try
                                        Dim continu1 As Integer = 0
                                        Dim connection2 As OleDbConnection = New OleDbConnection
                                        Dim query2 As OleDbCommand
                                        Dim cmdText2 As String
                                        Try
                                            'Connect to database via connection string
                                            connection2 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            ' A second connection for the Customers update. A
                                            ' failure in either database step is rethrown into the
                                            ' general Exception handler of the enclosing Try,
                                            ' which clears the flag and keeps the form open, even
                                            ' though the 'Account already exists.' message has
                                            ' already been shown.
                                            connection2.Open()
                                            'Set field for account existing in UPS
                                            cmdText2 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                            'Define the querying command
                                            query2 = New OleDbCommand(cmdText2, connection2)
                                            'Adds the variables required for form
                                            query2.Parameters.AddWithValue("@isRegisteredwithups", "Yes")
                                            ' Customers gets 'Yes' and the current time as text on
                                            ' the row with the upper-cased account number. If the
                                            ' customer is not in Customers, the update matches
                                            ' nothing.
                                            query2.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                            query2.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)
                                            continu1 = query2.ExecuteNonQuery()
                                            ' Reached only when the update succeeded; the flag is
                                            ' set again after End Try.
                                            accountExistsError = True
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection2.Close()
                                        End Try
                                        'When registering a subuser, when successful, this is the ending message.
                                        accountExistsError = True
                                        ' Close starts closing the form but does not leave the
                                        ' method. The rest of the handler still runs up to the
                                        ' final flag check.
                                        Close()
                                    ElseIf (shipperStatus3(0).Code.Contains("0240189")) Then
                                        ' Shows the message and clears the flag so the form stays
                                        ' open; the button keeps the state it had before this
                                        ' call.
                                        MessageBox.Show("Invalid customer information.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                    ElseIf (shipperStatus3(0).Code.Contains("0250096")) Then
                                        ' Handled like the status tested first: the same message,
                                        ' the same two database updates and the same close.
                                        MessageBox.Show("Account already exists.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        Dim path1 As String = Application.StartupPath
                                        Dim connection1 As OleDbConnection = New OleDbConnection
                                        Dim query1 As OleDbCommand
                                        Dim cmdText1 As String
                                        Try
                                            'Connect to database via connection string
                                            connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            connection1.Open()
                                            'Set the field in the accounts database by updating the table
                                            cmdText1 = "UPDATE tblUsers SET AccEnabled=@enabledinupsn WHERE [username]=@usrn"
                                            'Define the querying command
                                            query1 = New OleDbCommand(cmdText1, connection1)
                                            'Adds the variables required for form
                                            query1.Parameters.AddWithValue("@enabledinupsn", "False")
                                            query1.Parameters.AddWithValue("@usrn", registerReq3.Username.ToString)
                                            query1.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection1.Close()
                                        End Try
                                        Dim continu1 As Integer = 0
                                        Dim connection2 As OleDbConnection = New OleDbConnection
                                        Dim query2 As OleDbCommand
                                        Dim cmdText2 As String
                                        Try
                                            'Connect to database via connection string
                                            connection2 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            ' Same Customers update as in the first status branch,
                                            ' on its own connection.
                                            connection2.Open()
                                            'Set field for account existing in UPS
                                            cmdText2 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                            'Define the querying command
                                            query2 = New OleDbCommand(cmdText2, connection2)
                                            'Adds the variables required for form
                                            query2.Parameters.AddWithValue("@isRegisteredwithups", "Yes")
                                            query2.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                            query2.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)
                                            continu1 = query2.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection2.Close()
                                        End Try
                                        'When registering a subuser, when successful, this is the ending message.
                                        accountExistsError = True
                                        ' As in the first status branch, the method goes on after
                                        ' Close to the final check with the flag True.
                                        Close()
                                    ElseIf (shipperStatus3(0).Code.Contains("0240146")) Then
                                        ' Re-enables the button so the user can correct the
                                        ' account number and try again.
                                        MessageBox.Show("Invalid Account Number", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        BeginValintBTN.Enabled = True
                                        accountExistsError = False
                                    Else
                                        ' Any other status code, including an empty one, gets the
                                        ' inactive-account message and allows a retry.
                                        MessageBox.Show("Error: Account is inactive in UPS. Please contact UPS to activate.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                        BeginValintBTN.Enabled = True
                                    End If
                                Catch ex As SoapException
                                    ' SOAP faults from the follow-up call. The 'inactive' test is
                                    ' made on the fault message, while the text shown comes from
                                    ' the last node of the fault detail.
                                    If ex.Message.ToLower.Contains("inactive") Then
                                        MessageBox.Show("Error: Account Manager Username is invalid as don't have a Manager Account; please see UPS. " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        BeginValintBTN.Enabled = True
                                        accountExistsError = False
                                    Else
                                        MessageBox.Show("Error: UPS Registration Service Error " & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                        BeginValintBTN.Enabled = True
                                    End If
                                Catch ex As Exception
                                    ' Any other exception ends here, including rethrown database
                                    ' errors and a missing or empty status array.
                                    MessageBox.Show("Error: UPS Registration Service Error(General Exception)" & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                    BeginValintBTN.Enabled = True
                                    accountExistsError = False
                                Finally

                                End Try
                            End If
                        End If
                    Catch ex As SoapException
                        ' Faults from the invoice registration: 'inactive' faults get the same
                        ' wording as the follow-up handler; any other fault shows the bare service
                        ' message. Both paths re-enable the button and clear the flag.
                        If (ex.Message.ToLower.Contains("inactive")) Then
                            MessageBox.Show("Error: Account Manager Username is invalid as don't have a Manager Account; please see UPS. " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        Else
                            MessageBox.Show(ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        End If
                    End Try
                Else
                    'registers the account manager for the pre-existing account
                    Dim manageAcctreq As New RegistrationWSSample2.ManageAccountRequest()
                    ' ManageAccount sends no customer or address data. The stored username and
                    ' password identify the caller, and only the shipper account with its invoice
                    ' is sent.
                    Dim reqt4 As New RegistrationWSSample2.RequestType()
                    Dim reqval4() As String = {"001"}
                    reqt4.RequestOption = reqval4
                    Dim tref4 As New RegistrationWSSample2.TransactionReferenceType()
                    tref4.CustomerContext = "Create_SubUser_DRAVAVEL_NAM"
                    reqt4.TransactionReference = tref4
                    manageAcctreq.Request = reqt4
                    ' existingAcctUsername is known to be non-blank on this path.
                    ' existingAcctPassword is sent exactly as held, with no trimming.
                    manageAcctreq.Username = existingAcctUsername
                    manageAcctreq.Password = existingAcctPassword
                    Dim shprAcct101 As New RegistrationWSSample2.ShipperAccountType()
                    shprAcct101.AccountName = "CMS TEST"
                    shprAcct101.AccountNumber = AccountNoTXTBox.Text.Trim.ToUpper
                    ' Postal code is assigned here even when blank, unlike the Register requests,
                    ' which leave it unassigned.
                    shprAcct101.PostalCode = customerPostcode
                    shprAcct101.CountryCode = CountryCode

                    'Create and populate the invoice object with fields
                    Dim invoice98 As New RegistrationWSSample2.InvoiceInfoType()
                    ' Trimmed only, not upper-cased as in the invoice registration.
                    invoice98.InvoiceNumber = ReferenceTXTBox.Text.Trim
                    invoice98.InvoiceDate = InvoiceDateTimePicker.Value.ToString("yyyyMMdd")
                    If (CurrencyTXTBox.Text.Trim = "Bermudian Dollar") Then invoice98.CurrencyCode = "BMD"
                    If (CurrencyTXTBox.Text.Trim = "Deutsche Mark") Then invoice98.CurrencyCode = "DEM"
                    If (CurrencyTXTBox.Text.Trim = "New Dinar") Then invoice98.CurrencyCode = "YUD"
                    If (CurrencyTXTBox.Text.Trim = "New Zaire") Then invoice98.CurrencyCode = "ZRN"
                    If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice98.CurrencyCode = "PEN"
                    If (CurrencyTXTBox.Text.Trim = "Old Zaire") Then invoice98.CurrencyCode = "ZRZ"
                    If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice98.CurrencyCode = "GBP"
                    If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice98.CurrencyCode = "ILS"
                    If (CurrencyTXTBox.Text.Trim = "Unidades de Fomento") Then invoice98.CurrencyCode = "CLF"
                    If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice98.CurrencyCode = "USD"
                    If (CurrencyTXTBox.Text.Trim = "Yugoslavian Dinar") Then invoice98.CurrencyCode = "YUM"
                    If (CurrencyTXTBox.Text.Trim = "Peso") Then invoice98.CurrencyCode = "ARS"
                    If (CurrencyTXTBox.Text.Trim = "Cruzeiro Real") Then invoice98.CurrencyCode = "BRL"
                    If (CurrencyTXTBox.Text.Trim = "Renminbi") Then invoice98.CurrencyCode = "CNY"
                    If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice98.CurrencyCode = "INR"
                    If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice98.CurrencyCode = "JPY"
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice98.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice98.CurrencyCode = "NGN"
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice98.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice98.CurrencyCode = "ALL"
                    If (CurrencyTXTBox.Text.Trim = "Afghani") Then invoice98.CurrencyCode = "AFN"
                    If (CurrencyTXTBox.Text.Trim = "Lek") Then invoice98.CurrencyCode = "ALL"
                    If (CurrencyTXTBox.Text.Trim = "Dram") Then invoice98.CurrencyCode = "AMD"
                    If (CurrencyTXTBox.Text.Trim = "Netherlands Antillian Guilder") Then invoice98.CurrencyCode = "ANG"
                    If (CurrencyTXTBox.Text.Trim = "Kwanza") Then invoice98.CurrencyCode = "AOA"
                    If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice98.CurrencyCode = "XCD"
                    If (CurrencyTXTBox.Text.Trim = "Argentine Peso") Then invoice98.CurrencyCode = "ARS"
                    If (CurrencyTXTBox.Text.Trim = "Australian Dollar") Then invoice98.CurrencyCode = "AUD"
                    If (CurrencyTXTBox.Text.Trim = "Aruban Guilder") Then invoice98.CurrencyCode = "AWG"
                    If (CurrencyTXTBox.Text.Trim = "Azerbaijanian Manat") Then invoice98.CurrencyCode = "AZN"
                    If (CurrencyTXTBox.Text.Trim = "Convertible Marks") Then invoice98.CurrencyCode = "BAM"
                    If (CurrencyTXTBox.Text.Trim = "Barbados Dollar") Then invoice98.CurrencyCode = "BBD"
                    If (CurrencyTXTBox.Text.Trim = "Taka") Then invoice98.CurrencyCode = "BDT"
                    If (CurrencyTXTBox.Text.Trim = "East Caribbean Dollar") Then invoice98.CurrencyCode = "XCD"
                    If (CurrencyTXTBox.Text.Trim = "Bahamian Dollar") Then invoice98.CurrencyCode = "BSD"
                    If (CurrencyTXTBox.Text.Trim = "Ngultrum") Then invoice98.CurrencyCode = "BTN"
                    If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice98.CurrencyCode = "MMK"
                    If (CurrencyTXTBox.Text.Trim = "Pula") Then invoice98.CurrencyCode = "BWP"
                    If (CurrencyTXTBox.Text.Trim = "Belarussian Ruble") Then invoice98.CurrencyCode = "BYR"
                    If (CurrencyTXTBox.Text.Trim = "Belize Dollar") Then invoice98.CurrencyCode = "BZD"
                    If (CurrencyTXTBox.Text.Trim = "Canadian Dollar") Then invoice98.CurrencyCode = "CAD"
                    If (CurrencyTXTBox.Text.Trim = "Congolese Franc") Then invoice98.CurrencyCode = "CDF"
                    If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice98.CurrencyCode = "CHF"
                    If (CurrencyTXTBox.Text.Trim = "New Chilean Peso") Then invoice98.CurrencyCode = "CLP"
                    If (CurrencyTXTBox.Text.Trim = "Chinese Yuan") Then invoice98.CurrencyCode = "CNY"
                    If (CurrencyTXTBox.Text.Trim = "Colombian Peso") Then invoice98.CurrencyCode = "COP"
                    If (CurrencyTXTBox.Text.Trim = "Costa Rican Colon") Then invoice98.CurrencyCode = "CRC"
                    If (CurrencyTXTBox.Text.Trim = "Cape Verde Escudo") Then invoice98.CurrencyCode = "CVE"
                    If (CurrencyTXTBox.Text.Trim = "Czech Koruna") Then invoice98.CurrencyCode = "CZK"
                    If (CurrencyTXTBox.Text.Trim = "Danish Kroner") Then invoice98.CurrencyCode = "DKK"
                    If (CurrencyTXTBox.Text.Trim = "Dominican Peso") Then invoice98.CurrencyCode = "DOP"
                    If (CurrencyTXTBox.Text.Trim = "Algerian Dinar") Then invoice98.CurrencyCode = "DZD"
                    If (CurrencyTXTBox.Text.Trim = "Egyptian Pound") Then invoice98.CurrencyCode = "EGP"
                    If (CurrencyTXTBox.Text.Trim = "Nakfa") Then invoice98.CurrencyCode = "ERN"
                    If (CurrencyTXTBox.Text.Trim = "Ethiopian Birr") Then invoice98.CurrencyCode = "ETB"
                    If (CurrencyTXTBox.Text.Trim = "Euro") Then invoice98.CurrencyCode = "EUR"
                    If (CurrencyTXTBox.Text.Trim = "Fiji Dollar") Then invoice98.CurrencyCode = "FJD"
                    If (CurrencyTXTBox.Text.Trim = "Falkland Pound") Then invoice98.CurrencyCode = "FKP"
                    If (CurrencyTXTBox.Text.Trim = "Pound Sterling") Then invoice98.CurrencyCode = "GBP"
                    If (CurrencyTXTBox.Text.Trim = "Lari") Then invoice98.CurrencyCode = "GEL"
                    If (CurrencyTXTBox.Text.Trim = "Cedi") Then invoice98.CurrencyCode = "GHS"
                    If (CurrencyTXTBox.Text.Trim = "Gibraltar Pound") Then invoice98.CurrencyCode = "GIP"
                    If (CurrencyTXTBox.Text.Trim = "Dalasi") Then invoice98.CurrencyCode = "GMD"
                    If (CurrencyTXTBox.Text.Trim = "Quetzal") Then invoice98.CurrencyCode = "GTQ"
                    If (CurrencyTXTBox.Text.Trim = "Guyana Dollar") Then invoice98.CurrencyCode = "GYD"
                    If (CurrencyTXTBox.Text.Trim = "Hong Kong Dollar") Then invoice98.CurrencyCode = "HKD"
                    If (CurrencyTXTBox.Text.Trim = "Honduran Lempira") Then invoice98.CurrencyCode = "HNL"
                    If (CurrencyTXTBox.Text.Trim = "Croatian Kuna") Then invoice98.CurrencyCode = "HRK"
                    If (CurrencyTXTBox.Text.Trim = "Gourde") Then invoice98.CurrencyCode = "HTG"
                    If (CurrencyTXTBox.Text.Trim = "Forint") Then invoice98.CurrencyCode = "HUF"
                    If (CurrencyTXTBox.Text.Trim = "Indonesian Rupiah") Then invoice98.CurrencyCode = "IDR"
                    If (CurrencyTXTBox.Text.Trim = "Shekel") Then invoice98.CurrencyCode = "ILS"
                    If (CurrencyTXTBox.Text.Trim = "Indian Rupee") Then invoice98.CurrencyCode = "INR"
                    If (CurrencyTXTBox.Text.Trim = "Iraqi Dinar") Then invoice98.CurrencyCode = "IQD"
                    If (CurrencyTXTBox.Text.Trim = "Iranian Rial") Then invoice98.CurrencyCode = "IRR"
                    If (CurrencyTXTBox.Text.Trim = "Iceland Krona") Then invoice98.CurrencyCode = "ISK"
                    If (CurrencyTXTBox.Text.Trim = "Jamaican Dollar") Then invoice98.CurrencyCode = "JMD"
                    If (CurrencyTXTBox.Text.Trim = "Jordanian Dinar") Then invoice98.CurrencyCode = "JOD"
                    If (CurrencyTXTBox.Text.Trim = "Yen") Then invoice98.CurrencyCode = "JPY"
                    If (CurrencyTXTBox.Text.Trim = "Kenyan Shilling") Then invoice98.CurrencyCode = "KES"
                    If (CurrencyTXTBox.Text.Trim = "Som") Then invoice98.CurrencyCode = "KGS"
                    If (CurrencyTXTBox.Text.Trim = "Riel") Then invoice98.CurrencyCode = "KHR"
                    If (CurrencyTXTBox.Text.Trim = "Comoro Franc") Then invoice98.CurrencyCode = "KMF"
                    If (CurrencyTXTBox.Text.Trim = "North Korean Won") Then invoice98.CurrencyCode = "KPW"
                    If (CurrencyTXTBox.Text.Trim = "Won") Then invoice98.CurrencyCode = "KRW"
                    If (CurrencyTXTBox.Text.Trim = "Kuwaiti Dinar") Then invoice98.CurrencyCode = "KWD"
                    If (CurrencyTXTBox.Text.Trim = "Cayman Islands Dollar") Then invoice98.CurrencyCode = "KYD"
                    If (CurrencyTXTBox.Text.Trim = "Tenge") Then invoice98.CurrencyCode = "KZT"
                    If (CurrencyTXTBox.Text.Trim = "Kip") Then invoice98.CurrencyCode = "LAK"
                    If (CurrencyTXTBox.Text.Trim = "Lebanese Pound") Then invoice98.CurrencyCode = "LBP"
                    If (CurrencyTXTBox.Text.Trim = "Sri Lanka Rupee") Then invoice98.CurrencyCode = "LKR"
                    If (CurrencyTXTBox.Text.Trim = "Liberian Dollar") Then invoice98.CurrencyCode = "LRD"
                    If (CurrencyTXTBox.Text.Trim = "Maloti") Then invoice98.CurrencyCode = "LSL"
                    If (CurrencyTXTBox.Text.Trim = "Litas") Then invoice98.CurrencyCode = "LTL"
                    If (CurrencyTXTBox.Text.Trim = "Swiss Franc") Then invoice98.CurrencyCode = "CHF"
                    If (CurrencyTXTBox.Text.Trim = "Latvian Lats") Then invoice98.CurrencyCode = "LVL"
                    If (CurrencyTXTBox.Text.Trim = "Libyan Dinar") Then invoice98.CurrencyCode = "LYD"
                    If (CurrencyTXTBox.Text.Trim = "Moroccan Dirham") Then invoice98.CurrencyCode = "MAD"
                    If (CurrencyTXTBox.Text.Trim = "Moldovan Leu") Then invoice98.CurrencyCode = "MDL"
                    If (CurrencyTXTBox.Text.Trim = "Malagasy Ariary") Then invoice98.CurrencyCode = "MGA"
                    If (CurrencyTXTBox.Text.Trim = "Denar") Then invoice98.CurrencyCode = "MKD"
                    If (CurrencyTXTBox.Text.Trim = "Kyat") Then invoice98.CurrencyCode = "MMK"
                    If (CurrencyTXTBox.Text.Trim = "Mongolian Tugrik") Then invoice98.CurrencyCode = "MNT"
                    If (CurrencyTXTBox.Text.Trim = "Pataca") Then invoice98.CurrencyCode = "MOP"
                    If (CurrencyTXTBox.Text.Trim = "Ouguiya") Then invoice98.CurrencyCode = "MRO"
                    If (CurrencyTXTBox.Text.Trim = "Mauritius Rupee") Then invoice98.CurrencyCode = "MUR"
                    If (CurrencyTXTBox.Text.Trim = "Rufiyaa") Then invoice98.CurrencyCode = "MVR"
                    If (CurrencyTXTBox.Text.Trim = "Kwacha") Then invoice98.CurrencyCode = "MWK"
                    If (CurrencyTXTBox.Text.Trim = "Mexican Peso") Then invoice98.CurrencyCode = "MXN"
                    If (CurrencyTXTBox.Text.Trim = "Malaysian Ringgit") Then invoice98.CurrencyCode = "MYR"
                    If (CurrencyTXTBox.Text.Trim = "Metical") Then invoice98.CurrencyCode = "MZN"
                    If (CurrencyTXTBox.Text.Trim = "Namibian Dollar") Then invoice98.CurrencyCode = "NAD"
                    If (CurrencyTXTBox.Text.Trim = "Naira") Then invoice98.CurrencyCode = "NGN"
                    If (CurrencyTXTBox.Text.Trim = "Gold Cordobas") Then invoice98.CurrencyCode = "NIO"
                    If (CurrencyTXTBox.Text.Trim = "Norwegian Kroner") Then invoice98.CurrencyCode = "NOK"
                    If (CurrencyTXTBox.Text.Trim = "Nepalese Rupee") Then invoice98.CurrencyCode = "NPR"
                    If (CurrencyTXTBox.Text.Trim = "New Zealand Dollar") Then invoice98.CurrencyCode = "NZD"
                    If (CurrencyTXTBox.Text.Trim = "Rial Omani") Then invoice98.CurrencyCode = "OMR"
                    If (CurrencyTXTBox.Text.Trim = "Balboa") Then invoice98.CurrencyCode = "PAB"
                    If (CurrencyTXTBox.Text.Trim = "Nuevo Sol") Then invoice98.CurrencyCode = "PEN"
                    If (CurrencyTXTBox.Text.Trim = "Kina") Then invoice98.CurrencyCode = "PGK"
                    If (CurrencyTXTBox.Text.Trim = "Philippine Peso") Then invoice98.CurrencyCode = "PHP"
                    If (CurrencyTXTBox.Text.Trim = "Pakistan Rupee") Then invoice98.CurrencyCode = "PKR"
                    If (CurrencyTXTBox.Text.Trim = "Zloty") Then invoice98.CurrencyCode = "PLN"
                    If (CurrencyTXTBox.Text.Trim = "Guarani") Then invoice98.CurrencyCode = "PYG"
                    If (CurrencyTXTBox.Text.Trim = "Qatari Rial") Then invoice98.CurrencyCode = "QAR"
                    If (CurrencyTXTBox.Text.Trim = "Romanian Leu") Then invoice98.CurrencyCode = "RON"
                    If (CurrencyTXTBox.Text.Trim = "Russian Ruble") Then invoice98.CurrencyCode = "RUB"
                    If (CurrencyTXTBox.Text.Trim = "Rwanda Franc") Then invoice98.CurrencyCode = "RWF"
                    If (CurrencyTXTBox.Text.Trim = "Saudi Riyal") Then invoice98.CurrencyCode = "SAR"
                    If (CurrencyTXTBox.Text.Trim = "Solomon Islands Dollar") Then invoice98.CurrencyCode = "SBD"
                    If (CurrencyTXTBox.Text.Trim = "Seychelles Rupee") Then invoice98.CurrencyCode = "SCR"
                    If (CurrencyTXTBox.Text.Trim = "Sudanese Pound") Then invoice98.CurrencyCode = "SDG"
                    If (CurrencyTXTBox.Text.Trim = "Swedish Krona") Then invoice98.CurrencyCode = "SEK"
                    If (CurrencyTXTBox.Text.Trim = "Singapore Dollar") Then invoice98.CurrencyCode = "SGD"
                    If (CurrencyTXTBox.Text.Trim = "Pound") Then invoice98.CurrencyCode = "SHP"
                    If (CurrencyTXTBox.Text.Trim = "Leone") Then invoice98.CurrencyCode = "SLL"
                    If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice98.CurrencyCode = "SOS"
                    If (CurrencyTXTBox.Text.Trim = "Suriname Guilder") Then invoice98.CurrencyCode = "SRD"
                    If (CurrencyTXTBox.Text.Trim = "Dobra") Then invoice98.CurrencyCode = "STD"
                    If (CurrencyTXTBox.Text.Trim = "El Salvador Colon") Then invoice98.CurrencyCode = "SVC"
                    If (CurrencyTXTBox.Text.Trim = "Syrian Pound") Then invoice98.CurrencyCode = "SYP"
                    If (CurrencyTXTBox.Text.Trim = "Lilangeni") Then invoice98.CurrencyCode = "SZL"
                    If (CurrencyTXTBox.Text.Trim = "Baht") Then invoice98.CurrencyCode = "THB"
                    If (CurrencyTXTBox.Text.Trim = "Somoni") Then invoice98.CurrencyCode = "TJS"
                    If (CurrencyTXTBox.Text.Trim = "Manat") Then invoice98.CurrencyCode = "TMM"
                    If (CurrencyTXTBox.Text.Trim = "Tunisian Dinar") Then invoice98.CurrencyCode = "TND"
                    If (CurrencyTXTBox.Text.Trim = "Pa'anga") Then invoice98.CurrencyCode = "TOP"
                    If (CurrencyTXTBox.Text.Trim = "Turkish Lira") Then invoice98.CurrencyCode = "TRY"
                    If (CurrencyTXTBox.Text.Trim = "Trinidad and Tobago Dollar") Then invoice98.CurrencyCode = "TTD"
                    If (CurrencyTXTBox.Text.Trim = "New Taiwan Dollar") Then invoice98.CurrencyCode = "TWD"
                    If (CurrencyTXTBox.Text.Trim = "Tanzanian Shilling") Then invoice98.CurrencyCode = "TZS"
                    If (CurrencyTXTBox.Text.Trim = "Hryvnia") Then invoice98.CurrencyCode = "UAH"
                    If (CurrencyTXTBox.Text.Trim = "Shilling") Then invoice98.CurrencyCode = "UGX"
                    If (CurrencyTXTBox.Text.Trim = "U.S. Dollar") Then invoice98.CurrencyCode = "USD"
                    If (CurrencyTXTBox.Text.Trim = "Peso Uruguayo") Then invoice98.CurrencyCode = "UYU"
                    If (CurrencyTXTBox.Text.Trim = "Uzbekistan Som") Then invoice98.CurrencyCode = "UZS"
                    If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice98.CurrencyCode = "VEB"
                    If (CurrencyTXTBox.Text.Trim = "Dong") Then invoice98.CurrencyCode = "VND"
                    If (CurrencyTXTBox.Text.Trim = "Vanuatu Vatu") Then invoice98.CurrencyCode = "VUV"
                    If (CurrencyTXTBox.Text.Trim = "Tala") Then invoice98.CurrencyCode = "WST"
                    If (CurrencyTXTBox.Text.Trim = "CFA Franc BEAC") Then invoice98.CurrencyCode = "XAF"
                    If (CurrencyTXTBox.Text.Trim = "Silver Ounces") Then invoice98.CurrencyCode = "XAG"
                    If (CurrencyTXTBox.Text.Trim = "Gold Ounces") Then invoice98.CurrencyCode = "XAU"
                    If (CurrencyTXTBox.Text.Trim = "European Composite Unit") Then invoice98.CurrencyCode = "XBA"
                    If (CurrencyTXTBox.Text.Trim = "European Monetary Unit") Then invoice98.CurrencyCode = "XEU"
                    If (CurrencyTXTBox.Text.Trim = "Special Drawing Rights") Then invoice98.CurrencyCode = "XDR"
                    If (CurrencyTXTBox.Text.Trim = "CFA Franc BCEAO") Then invoice98.CurrencyCode = "XOF"
                    If (CurrencyTXTBox.Text.Trim = "CFP Franc") Then invoice98.CurrencyCode = "XPF"
                    If (CurrencyTXTBox.Text.Trim = "Yemeni Rial") Then invoice98.CurrencyCode = "YER"
                    If (CurrencyTXTBox.Text.Trim = "Rand") Then invoice98.CurrencyCode = "ZAR"
                    If (CurrencyTXTBox.Text.Trim = "Zambian Kwacha") Then invoice98.CurrencyCode = "ZMK"
                    If (CurrencyTXTBox.Text.Trim = "Zimbabwe Dollar") Then invoice98.CurrencyCode = "ZWL"
                    If (CurrencyTXTBox.Text.Trim = "Bolivar") Then invoice98.CurrencyCode = "VEF"
                    invoice98.InvoiceAmount = CurrencyAmountTXTBox.Text.Trim
                    ' ControlID is assigned even when blank on this path.
                    invoice98.ControlID = ControlIDTXTBox.Text.Trim

                    shprAcct101.InvoiceInfo = invoice98

                    manageAcctreq.ShipperAccount = shprAcct101
                    Dim security4 As New RegistrationWSSample2.UPSSecurity()
                    Dim serviceAccessToken4 As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
                    serviceAccessToken4.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
                    security4.ServiceAccessToken = serviceAccessToken4
                    Dim UsernameToken4 As New RegistrationWSSample2.UPSSecurityUsernameToken()
                    UsernameToken4.Username = "<UPS_USERNAME>"
                    UsernameToken4.Password = "<UPS_PASSWORD>"
                    security4.UsernameToken = UsernameToken4
                    ' registerService2 was created at the start of the reference branch, and on
                    ' this path this is the only header ever set on it.
                    registerService2.UPSSecurityValue = security4
                    Try
                        ' Returns a ManageAccountResponse whose status list is handled much like
                        ' the follow-up registration, with a few extra codes.
                        Dim manageAcctResponse As RegistrationWSSample2.ManageAccountResponse = registerService2.ProcessManageAccount(manageAcctreq)

                        Dim shipperStatus4 As RegistrationWSSample2.RegCodeDescriptionType() = manageAcctResponse.ShipperAccountStatus

                        ' On this status only Customers is updated to 'Yes'; tblUsers is not
                        ' touched, since no new username is created on this path.
                        If shipperStatus4(0).Code.Contains("0250099") Then
                            MessageBox.Show("Account already exists.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            Dim path1 As String = Application.StartupPath
                            Dim continu1 As Integer = 0
                            Dim connection1 As OleDbConnection = New OleDbConnection
                            Dim query1 As OleDbCommand
                            Dim cmdText1 As String

                            ' A database failure here is rethrown into the general Exception
                            ' handler of this Try, which keeps the form open.
                            Try
                                'Connect to database via connection string
                                connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                  "\Data\database.mdb")
                                connection1.Open()
                                'Set field for account existing in UPS
                                cmdText1 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                'Define the querying command
                                query1 = New OleDbCommand(cmdText1, connection1)
                                'Adds the variables required for form
                                query1.Parameters.AddWithValue("@isRegisteredwithups", "Yes")
                                ' The registration time is stored as text in the current culture's
                                ' format, the same way as in the other branches.
                                query1.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                query1.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)

                                query1.ExecuteNonQuery()

                            Catch ex As Exception
                                'Throw the error message
                                Throw ex

                            Finally
                                'Close connection to database
                                connection1.Close()

                            End Try
                            ' The flag stays True, so the final check after this branch also calls
                            ' Close.
                            accountExistsError = True
                            Close()
                        ElseIf shipperStatus4(0).Code.Contains("0240189") Then
                            ' Unlike the same code on the Register path, this branch re-enables
                            ' the button so the user can correct the details and try again.
                            MessageBox.Show("Invalid customer information.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            accountExistsError = False
                            BeginValintBTN.Enabled = True
                        ElseIf shipperStatus4(0).Code.Contains("0240126") Then
                            ' Shows the username rule message and allows a retry.
                            MessageBox.Show("The Username must contain at least one character [0-9]", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            accountExistsError = False
                            BeginValintBTN.Enabled = True
                        ElseIf shipperStatus4(0).Code.Contains("0240126") Then
                            MessageBox.Show("Username must contain a minimum of one character [0-9]", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            accountExistsError = False
                            BeginValintBTN.Enabled = True
                        ElseIf shipperStatus4(0).Code.Contains("0250096") Then
                            ' Handled like the status tested first on this path: the same message,
                            ' the Customers update and the close.
                            MessageBox.Show("Account already exists.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            Dim path1 As String = Application.StartupPath
                            Dim connection1 As OleDbConnection = New OleDbConnection
                            Dim query1 As OleDbCommand
                            Dim cmdText1 As String
                            Try
                                'Connect to database via connection string
                                connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                  "\Data\database.mdb")
                                connection1.Open()
                                'Set field for account existing in UPS
                                cmdText1 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                'Define the querying command
                                query1 = New OleDbCommand(cmdText1, connection1)
                                'Adds the variables required for form
                                query1.Parameters.AddWithValue("@isRegisteredwithups", "Yes")
                                query1.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                query1.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)
                                query1.ExecuteNonQuery()
                            Catch ex As Exception
                                'Throw the error message
                                Throw ex
                            Finally
                                'Close connection to database
                                connection1.Close()
                            End Try
                            accountExistsError = True
                            Close()
                        ElseIf shipperStatus4(0).Code.Contains("0240146") Then
                            ' Re-enables the button so the account number can be corrected.
                            MessageBox.Show("Invalid Account Number", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        ElseIf shipperStatus4(0).Code.Contains("0240137") Then
                            ' Re-enables the button so the postcode can be filled in and the
                            ' request sent again.
                            MessageBox.Show("Postal Code is a required field.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        Else
                            ' Every status code not matched above lands here with the
                            ' inactive-account message.
                            MessageBox.Show("Error: Account is inactive in UPS. Please contact UPS to activate.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        End If
                    Catch ex As SoapException
                        ' 'inactive' faults show the detail text; other faults show the service
                        ' message. Both re-enable the button and clear the flag.
                        If ex.Message.ToLower.Contains("inactive") Then
                            MessageBox.Show("Error: Account Manager Username is invalid as don't have a Manager Account; please see UPS. " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        Else
                            MessageBox.Show("Error: UPS Registration Service Error " & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        End If
                    Catch ex As Exception
                        ' This handler shows the message, re-enables the button and clears
                        ' accountExistsError, so the final check keeps the form open.
                        MessageBox.Show("Error: UPS Registration Service Error(General Exception)" & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                        BeginValintBTN.Enabled = True
                        accountExistsError = False
                    Finally

                    End Try
                End If
            Else
                ' No reference: register without invoice details. The flag is set to True first,
                ' so every path that does not clear it closes the form at the end. That includes a
                ' non-blank existingAcctUsername, for which nothing is sent at all, and a blank
                ' suggested username.
                Dim registerService3 As New RegistrationWSSample2.RegisterMgrAcctService()
                Dim subusr3 As Boolean = False   'check whether ManageAccount or AddSubuser
                accountExistsError = True
                ' Same choice rule as in the reference branch, but here there is no Else branch
                ' for the ManageAccount case.
                If existingAcctUsername.Trim = String.Empty Then subusr3 = True
                If subusr3 Then
                    ' The same registration as the first request, sent again here to obtain the
                    ' suggested username.
                    Dim registerReq5 As New RegistrationWSSample2.RegisterRequest()
                    Dim reqt5 As New RegistrationWSSample2.RequestType()
                    Dim reqval5() As String = {"001"}
                    reqt5.RequestOption = reqval5
                    Dim tref5 As New RegistrationWSSample2.TransactionReferenceType()
                    tref5.CustomerContext = "Create_SubUser_DRAVAVEL_NAM"
                    reqt5.TransactionReference = tref5
                    registerReq5.Request = reqt5
                    registerReq5.Username = "<UPS_USERNAME>"
                    registerReq5.Password = "<UPS_REGISTRATION_PASSWORD>"
                    registerReq5.CompanyName = companyName
                    registerReq5.CustomerName = customerName
                    registerReq5.Title = customerPosition
                    Dim addr5 As New RegistrationWSSample2.AddressType()
                    Dim addrval5() As String = {customerAddress}
                    addr5.AddressLine = addrval5
                    If customerSuburb = String.Empty Then
                    Else : addr5.City = customerSuburb
                    End If
                    If customerPostcode = String.Empty Then
                    Else : addr5.PostalCode = customerPostcode
                    End If
                    If customerState = String.Empty Then
                    Else : addr5.StateProvinceCode = customerState
                    End If
                    addr5.CountryCode = CountryCode
                    registerReq5.Address = addr5
                    registerReq5.PhoneNumber = customerPhone
                    registerReq5.EmailAddress = customerEmail
                    registerReq5.NotificationCode = "Y"
                    Dim shprAcct5 As New RegistrationWSSample2.ShipperAccountType()
                    shprAcct5.AccountName = "Shipper Acct Name Y"
                    shprAcct5.AccountNumber = AccountNoTXTBox.Text.Trim.ToUpper
                    If customerPostcode.Trim = String.Empty Then
                    Else : shprAcct5.PostalCode = customerPostcode
                    End If
                    shprAcct5.CountryCode = CountryCode
                    registerReq5.ShipperAccount = shprAcct5
                    registerReq5.SuggestUsernameIndicator = "Y"
                    Dim security5 As New RegistrationWSSample2.UPSSecurity()
                    Dim serviceAccessToken5 As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
                    serviceAccessToken5.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
                    security5.ServiceAccessToken = serviceAccessToken5
                    Dim UsernameToken5 As New RegistrationWSSample2.UPSSecurityUsernameToken()
                    UsernameToken5.Username = "<UPS_USERNAME>"
                    UsernameToken5.Password = "<UPS_PASSWORD>"
                    security5.UsernameToken = UsernameToken5
                    registerService3.UPSSecurityValue = security5
                    Try
                        ' The suggestion in this response decides whether a user is registered
                        ' next; without one the flag stays True and the form closes.
                        Dim registerResponse5 As RegistrationWSSample2.RegisterResponse = registerService3.ProcessRegister(registerReq5)
                        Dim shipperStatus5 As RegistrationWSSample2.RegCodeDescriptionType() = registerResponse5.ShipperAccountStatus
                        If registerResponse5 IsNot Nothing AndAlso registerResponse5.SuggestedUsername IsNot Nothing Then
                            If (registerResponse5.SuggestedUsername.ToString.Trim = String.Empty) Then
                            Else
                                'Registers the suggested username as a subuser
                                Dim registerReq6 As New RegistrationWSSample2.RegisterRequest()
                                Dim reqt6 As New RegistrationWSSample2.RequestType()
                                Dim reqval6() As String = {"001"}
                                reqt6.RequestOption = reqval5
                                Dim tref6 As New RegistrationWSSample2.TransactionReferenceType()
                                tref6.CustomerContext = "Create_SubUser_DRAVAVEL_NAM"
                                reqt6.TransactionReference = tref6
                                registerReq6.Request = reqt6
                                ' The suggested name becomes the request username and, later, the
                                ' tblUsers key.
                                registerReq6.Username = registerResponse5.SuggestedUsername.ToString.Trim
                                registerReq6.Password = "<UPS_REGISTRATION_PASSWORD>"
                                registerReq6.CompanyName = companyName
                                registerReq6.CustomerName = customerName
                                registerReq6.Title = customerPosition
                                Dim addr6 As New RegistrationWSSample2.AddressType()
                                Dim addrval6() As String = {customerAddress}
                                addr6.AddressLine = addrval6
                                ' City is set even when blank, as in the other follow-up request.
                                addr6.City = customerSuburb
                                If customerPostcode = String.Empty Then
                                Else : addr6.PostalCode = customerPostcode
                                End If
                                If customerState = String.Empty Then
                                Else : addr6.StateProvinceCode = customerState
                                End If
                                addr6.CountryCode = CountryCode
                                registerReq6.Address = addr6
                                registerReq6.PhoneNumber = customerPhone
                                registerReq6.EmailAddress = customerEmail
                                registerReq6.NotificationCode = "Y"
                                Dim shprAcct6 As New RegistrationWSSample2.ShipperAccountType()
                                shprAcct6.AccountName = "Shipper Acct Name 2"
                                ' Trimmed but not upper-cased, as in the other follow-up request.
                                shprAcct6.AccountNumber = AccountNoTXTBox.Text.Trim
                                If PostcodeTxtBox.Text.Trim = String.Empty Then
                                Else : shprAcct6.PostalCode = PostcodeTxtBox.Text.Trim
                                End If
                                shprAcct6.CountryCode = CountryCode
                                ' No invoice information is attached on this path.
                                registerReq6.ShipperAccount = shprAcct6
                                registerReq6.SuggestUsernameIndicator = "Y"
                                Dim security6 As New RegistrationWSSample2.UPSSecurity()
                                Dim serviceAccessToken6 As New RegistrationWSSample2.UPSSecurityServiceAccessToken()
                                serviceAccessToken6.AccessLicenseNumber = "<UPS_ACCESS_LICENSE_NUMBER>"
                                security6.ServiceAccessToken = serviceAccessToken6
                                Dim UsernameToken6 As New RegistrationWSSample2.UPSSecurityUsernameToken()
                                UsernameToken6.Username = "<UPS_USERNAME>"
                                UsernameToken6.Password = "<UPS_PASSWORD>"
                                security6.UsernameToken = UsernameToken6
                                registerService3.UPSSecurityValue = security6
                                Try
                                    ' Status handling here mirrors the reference branch, with two
                                    ' differences: no message is shown for the completed statuses,
                                    ' and Customers gets 'No' instead of 'Yes'.
                                    Dim registerResponse6 As RegistrationWSSample2.RegisterResponse = registerService3.ProcessRegister(registerReq6)
                                    Dim shipperStatus6 As RegistrationWSSample2.RegCodeDescriptionType() = registerResponse6.ShipperAccountStatus
                                    ' On this status the user is disabled in tblUsers, the
                                    ' customer row is marked 'No' with the current time, and the
                                    ' form closes without a message.
                                    If (shipperStatus6(0).Code.Contains("0250099")) Then
                                        Dim path1 As String = Application.StartupPath
                                        Dim connection1 As OleDbConnection = New OleDbConnection
                                        Dim query1 As OleDbCommand
                                        Dim cmdText1 As String
                                        Try
                                            'Connect to database via connection string
                                            connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            connection1.Open()
                                            'Set the field in the accounts database by updating the table
                                            cmdText1 = "UPDATE tblUsers SET AccEnabled=@enabledinupsn WHERE [username]=@usrn"
                                            'Define the querying command
                                            query1 = New OleDbCommand(cmdText1, connection1)
                                            'Adds the variables required for form
                                            query1.Parameters.AddWithValue("@enabledinupsn", "False")
                                            ' The key is the suggested username sent in this
                                            ' request.
                                            query1.Parameters.AddWithValue("@usrn", registerReq6.Username.ToString)
                                            query1.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection1.Close()
                                        End Try
                                        Dim connection2 As OleDbConnection = New OleDbConnection
                                        Dim query2 As OleDbCommand
                                        Dim cmdText2 As String
                                        Try
                                            'Connect to database via connection string
                                            connection2 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            ' Database failures in either step are rethrown into
                                            ' the general handler of this Try, which shows the
                                            ' error, re-enables the button and clears the flag.
                                            connection2.Open()
                                            'Set field for account existing in UPS
                                            cmdText2 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                            'Define the querying command
                                            query2 = New OleDbCommand(cmdText2, connection2)
                                            'Adds the variables required for form
                                            query2.Parameters.AddWithValue("@isRegisteredwithups", "No")
                                            ' The current time is stored as text next to the 'No'
                                            ' value.
                                            query2.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                            query2.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)
                                            query2.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection2.Close()
                                        End Try
                                        accountExistsError = True
                                        ' Close does not return; the method continues to the final
                                        ' check, where the flag is still True.
                                        Close()
                                    ElseIf (shipperStatus6(0).Code.Contains("0240189")) Then
                                        ' Clears the flag so the form stays open; the button keeps
                                        ' the state it had before this call.
                                        MessageBox.Show("Invalid customer information.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                    ElseIf (shipperStatus6(0).Code.Contains("0250096")) Then
                                        Dim path1 As String = Application.StartupPath
                                        Dim connection1 As OleDbConnection = New OleDbConnection
                                        Dim query1 As OleDbCommand
                                        Dim cmdText1 As String
                                        Try
                                            'Connect to database via connection string
                                            connection1 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            connection1.Open()
                                            'Set the field in the accounts database by updating the table
                                            cmdText1 = "UPDATE tblUsers SET AccEnabled=@enabledinupsn WHERE [username]=@usrn"
                                            'Define the querying command
                                            query1 = New OleDbCommand(cmdText1, connection1)
                                            'Adds the variables required for form
                                            query1.Parameters.AddWithValue("@enabledinupsn", "False")
                                            query1.Parameters.AddWithValue("@usrn", registerReq6.Username.ToString)
                                            query1.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection1.Close()
                                        End Try
                                        Dim connection2 As OleDbConnection = New OleDbConnection
                                        Dim query2 As OleDbCommand
                                        Dim cmdText2 As String
                                        Try
                                            'Connect to database via connection string
                                            connection2 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 + _
                                                                              "\Data\database.mdb")
                                            connection2.Open()
                                            'Set field for account existing in UPS
                                            cmdText2 = "Update Customers SET [Is Registered with UPS]=@isregisteredwithups, [Date Registered with UPS]=@DateCreated WHERE [Account No]=@customeraccountnumber"
                                            'Define the querying command
                                            query2 = New OleDbCommand(cmdText2, connection2)
                                            'Adds the variables required for form
                                            query2.Parameters.AddWithValue("@isRegisteredwithups", "No")
                                            query2.Parameters.AddWithValue("@DateCreated", Date.Now.ToString)
                                            query2.Parameters.AddWithValue("@customeraccountnumber", AccountNoTXTBox.Text.Trim.ToUpper)
                                            query2.ExecuteNonQuery()
                                        Catch ex As Exception
                                            'Throw the error message
                                            Throw ex
                                        Finally
                                            'Close connection to database
                                            connection2.Close()
                                        End Try
                                        accountExistsError = True
                                        Close()
                                    ElseIf (shipperStatus6(0).Code.Contains("0240146")) Then
                                        ' Re-enables the button so the account number can be
                                        ' corrected and sent again.
                                        MessageBox.Show("Invalid Account Number", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        BeginValintBTN.Enabled = True
                                        accountExistsError = False
                                    Else
                                        ' Any other status code gets the inactive-account message
                                        ' and allows a retry.
                                        MessageBox.Show("Error: Account is inactive in UPS. Please contact UPS to activate.", "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                        BeginValintBTN.Enabled = True
                                    End If
                                Catch ex As SoapException
                                    ' For 'inactive' faults the detail text is shown after 'UPS
                                    ' Account Number is ', as in the first stage; other faults
                                    ' show the service message.
                                    If ex.Message.ToLower.Contains("inactive") Then
                                        MessageBox.Show("UPS Account Number is " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        BeginValintBTN.Enabled = True
                                        accountExistsError = False
                                    Else
                                        MessageBox.Show("Error: UPS Registration Service Error " & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                        accountExistsError = False
                                        BeginValintBTN.Enabled = True
                                    End If
                                Catch ex As Exception
                                    ' General exceptions end here, including rethrown database
                                    ' errors and a missing or empty status array.
                                    MessageBox.Show("Error: UPS Registration Service Error(General Exception)" & ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                                    BeginValintBTN.Enabled = True
                                    accountExistsError = False
                                Finally

                                End Try
                            End If
                        End If
                    Catch ex As SoapException
                        ' Faults from the registration on this path. Both branches re-enable the
                        ' button and clear the flag that was set to True at the start of this
                        ' branch, so the form stays open.
                        If (ex.Message.ToLower.Contains("inactive")) Then
                            MessageBox.Show("UPS Account Number is " & ex.Detail.LastChild.InnerText, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        Else
                            MessageBox.Show(ex.Message, "UPS Registration Service Response", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                            BeginValintBTN.Enabled = True
                            accountExistsError = False
                        End If
                    End Try
                End If
            End If
        End If
        ' The flag is True after an account-exists fault whose local insert succeeded, after a
        ' completed status, or on the no-reference path when nothing cleared it; in those cases
        ' the form closes here. Paths that cleared it leave the form open for another attempt.
        If accountExistsError = True Then
            Close()
        End If
    End Sub

End Class
