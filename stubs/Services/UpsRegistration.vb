' The UPS registration service (ProcessRegister, ProcessManageAccount): it keeps the user names it
' registered, each with its shipper account, and answers every request from what it carries.
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Module UpsRegistration

    Private ReadOnly ns As XNamespace = "http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0"
    Private ReadOnly users As New Dictionary(Of String, String)

    ''' <summary>
    ''' The answer and whether it is a SOAP fault (sent with HTTP status 500).
    ''' </summary>
    Public Function Answer(body As String, ByRef fault As Boolean) As String
        Dim request = XDocument.Parse(body)
        Dim manage = Find(request, "ManageAccountRequest") IsNot Nothing
        Dim username = Value(Find(request, If(manage, "ManageAccountRequest", "RegisterRequest")), "Username")
        Dim account = Find(request, "ShipperAccount")
        Dim accountNumber = Value(account, "AccountNumber").ToUpperInvariant()
        fault = False
        SyncLock users
            If Not Regex.IsMatch(accountNumber, "^[A-Z0-9]{6}$") Then Return Status(manage, "0240146", "Invalid Account Number", Nothing)
            ' A request that asks for a suggestion for a taken name gets one whatever its invoice
            ' says: the invoice is judged on the request that registers a name.
            Dim suggesting = Not manage AndAlso users.ContainsKey(username) AndAlso Value(request, "SuggestUsernameIndicator") = "Y"
            Dim invoice = Find(account, "InvoiceInfo")
            If invoice IsNot Nothing AndAlso Not suggesting AndAlso Not InvoiceIsRight(invoice) Then Return Status(manage, "0240189", "Invalid customer information", Nothing)

            If manage Then
                ' A manager login adds the shipper account to that manager's user.
                If Not users.ContainsKey(username) Then
                    fault = True
                    Return SoapFault("Manager account " & username & " is inactive", username & ": no such manager account")
                End If
                users(username) = accountNumber
                Return Status(True, "0250099", "Account added", Nothing)
            End If

            If Not users.ContainsKey(username) Then
                users(username) = accountNumber
                Return Status(False, "0250099", "Account registered", Nothing)
            End If
            Dim suggested = Suggest(username)
            If users(username) = accountNumber Then
                ' The account is already this user's: a further user name is suggested for it.
                Return Status(False, "0250096", "Account already exists", suggested)
            End If
            fault = True
            Return SoapFault("Account already exists", Value(account, "AccountName") & ": Account already exists. Suggested username: " & suggested)
        End SyncLock
    End Function

    ''' <summary>
    ''' An invoice is right when it has a number, a date (yyyyMMdd) that is not in the future and a
    ''' positive amount.
    ''' </summary>
    Private Function InvoiceIsRight(invoice As XElement) As Boolean
        Dim issued As Date, amount As Decimal
        Return Value(invoice, "InvoiceNumber") <> String.Empty _
            AndAlso Date.TryParseExact(Value(invoice, "InvoiceDate"), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, issued) AndAlso issued <= Date.Today _
            AndAlso Decimal.TryParse(Value(invoice, "InvoiceAmount"), NumberStyles.Number, CultureInfo.InvariantCulture, amount) AndAlso amount > 0
    End Function

    Private Function Suggest(username As String) As String
        Dim n = 1
        While users.ContainsKey(username & n)
            n += 1
        End While
        Return username & n
    End Function

    Private Function Status(manage As Boolean, code As String, description As String, suggested As String) As String
        Dim reply = New XElement(ns + If(manage, "ManageAccountResponse", "RegisterResponse"),
            New XElement(ns + "ShipperAccountStatus", New XElement(ns + "Code", code), New XElement(ns + "Description", description)))
        If suggested IsNot Nothing Then reply.Add(New XElement(ns + "SuggestedUsername", suggested))
        Return Envelope(reply)
    End Function

    Private Function SoapFault(message As String, detail As String) As String
        Dim soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        Dim err As XNamespace = "http://www.ups.com/XMLSchema/XOLTWS/Error/v1.1"
        Return Envelope(New XElement(soap + "Fault",
            New XElement("faultcode", "soap:Client"), New XElement("faultstring", message),
            New XElement("detail", New XElement(err + "Errors", New XElement(err + "ErrorDetail",
                New XElement(err + "Severity", "Hard"), New XElement(err + "Description", detail))))))
    End Function

End Module
