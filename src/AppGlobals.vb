''' <summary>
''' What the main window's licence check (CheckFirstTime) works out at start-up.
''' </summary>
Public Class AppGlobals
    ''' <summary>
    ''' This machine's id, "aaaa-bbbb-cccc": the last four characters of the processor, disk and
    ''' board ids. Nothing until CheckFirstTime has run.
    ''' </summary>
    Public Shared MachineId As String
    ''' <summary>
    ''' The trial or licence expiry.
    ''' </summary>
    Public Shared ExpiryDate As Date
    Public Shared SysCode As String
    Public Shared MailAddress As String
    Public Shared MailServer As String
End Class

''' <summary>
''' The UPS account screen's (upsAccessLic) company and country: the sender's company and country
''' stored with the report export settings (frmSetup2's CustomerInfo in CourierData.mdb).
''' </summary>
Public Class Customer
    ''' <summary>
    ''' True while the account screen is reopened for a company just added; nothing in this code
    ''' sets it.
    ''' </summary>
    Public Shared ReturningFromAddNewCompany As Boolean

    Public Shared ReadOnly Property Sender As String
        Get
            Return CustomerInfo("cCompany")
        End Get
    End Property

    Public Shared ReadOnly Property Country As String
        Get
            Return CustomerInfo("cCountry")
        End Get
    End Property

    Private Shared Function CustomerInfo(ByVal column As String) As String
        Using cn As New OleDb.OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source='" & Application.StartupPath & "\CourierData.mdb';Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';")
            cn.Open()
            Dim s As OleDb.OleDbDataReader = New OleDb.OleDbCommand("SELECT * FROM CustomerInfo", cn).ExecuteReader(CommandBehavior.SingleRow)
            Return If(s.Read(), s(column).ToString(), String.Empty)
        End Using
    End Function
End Class

''' <summary>
''' The shipper's negotiated UPS account, once the Add Account screen (upsAddNegotiated) found it.
''' </summary>
Public Class shipper
    Public Shared upsAccount As Boolean
    Public Shared upsAccountNumber As String
End Class

''' <summary>
''' The booking that the order tracking screen (Order_Tracking) prepares: its payer and pickup.
''' </summary>
Public Class Booking
    Public Shared Payer_Name, Payer_Number, Payer_Email As String
    Public Shared Pickup_Company, Pickup_Address, Pickup_City, Pickup_State, Pickup_Zip, Pickup_Country As String
    Public Shared Pickup_Phone, Pickup_Email, Pickup_Fax, Pickup_Contact_Phone, Pickup_Label, Pickup_Alternative_No As String
End Class
