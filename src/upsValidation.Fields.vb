Partial Public Class upsValidation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The names the registration code uses for this screen's boxes and button.
    ''' </summary>
    Private ReadOnly Property AccountNoTXTBox As TextBox
        Get
            Return txtAcct
        End Get
    End Property

    Private ReadOnly Property PostcodeTxtBox As TextBox
        Get
            Return txtZip
        End Get
    End Property

    Private ReadOnly Property ReferenceTXTBox As TextBox
        Get
            Return txtInvoiceNum
        End Get
    End Property

    Private ReadOnly Property InvoiceDateTimePicker As DateTimePicker
        Get
            Return dtInvoiceDate
        End Get
    End Property

    Private ReadOnly Property CurrencyAmountTXTBox As TextBox
        Get
            Return txtInvoiceAmount
        End Get
    End Property

    Private ReadOnly Property ControlIDTXTBox As TextBox
        Get
            Return txtContrID
        End Get
    End Property

    Private ReadOnly Property CurrencyTXTBox As ComboBox
        Get
            Return cboCurrency
        End Get
    End Property

    Private ReadOnly Property CountryTXTBox As ComboBox
        Get
            Return cboCountry
        End Get
    End Property

    Private ReadOnly Property BeginValintBTN As Button
        Get
            Return Button1
        End Get
    End Property

    ''' <summary>
    ''' The company the registration is made for is the one in this screen's company box.
    ''' </summary>
    Private ReadOnly Property companyName As String
        Get
            Return companyTextBox.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' The stored customer row that Load reads (elnolin.mdb) is the customer the registration
    ''' sends: its street, city, state, postcode and telephone are the customer* fields.
    ''' </summary>
    Private Property streetAddress As String
        Get
            Return customerAddress
        End Get
        Set(value As String)
            customerAddress = value
        End Set
    End Property

    Private Property city As String
        Get
            Return customerSuburb
        End Get
        Set(value As String)
            customerSuburb = value
        End Set
    End Property

    Private Property stateProv As String
        Get
            Return customerState
        End Get
        Set(value As String)
            customerState = value
        End Set
    End Property

    Private Property postalCode As String
        Get
            Return customerPostcode
        End Get
        Set(value As String)
            customerPostcode = value
        End Set
    End Property

    Private Property telephone As String
        Get
            Return customerPhone
        End Get
        Set(value As String)
            customerPhone = value
        End Set
    End Property

    Private aptUnit, companyType, state, shipmentType, unitWeight, upsAccount, additionalId As String
End Class
