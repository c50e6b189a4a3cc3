' Defines the request and reply data for an address validation web service and the SOAP client
' that calls it. A caller fills an AddressValidationRequest with authentication, client,
' transaction and version details and the addresses to check, then passes it to
' AddressValidationService.addressValidation. That method serializes the request as the SOAP body
' and returns the deserialized reply. The asynchronous variant sends the same request and reports
' through the addressValidationCompleted event. AddressValidationResult groups
' ProposedAddressDetail entries, each with a score, change codes and a ParsedAddress built from
' ParsedElement arrays, while Notification carries service messages with their parameters.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedexAddress
    
    ''' <summary>
    ''' Top-level request object. Any reference-typed property left Nothing is omitted from the
    ''' serialized message rather than sent empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressValidationRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' VersionId presets its own values in its constructor, but this field starts as Nothing.
        ''' Callers must assign a VersionId for the version block to be sent at all.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' Date is a value type with no Specified companion, so the timestamp is always written. If
        ''' it is never set, it goes out as Date.MinValue.
        ''' </summary>
        Private requestTimestampField As Date
        
        Private optionsField As AddressValidationOptions
        
        Private addressesToValidateField() As AddressToValidate
        
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property RequestTimestamp() As Date
            Get
                Return Me.requestTimestampField
            End Get
            Set
                Me.requestTimestampField = value
            End Set
        End Property
        
        Public Property Options() As AddressValidationOptions
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each entry becomes its own AddressesToValidate
        ''' element directly under the request, with no wrapper element. An empty array or Nothing
        ''' writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AddressesToValidate")>  _
        Public Property AddressesToValidate() As AddressToValidate()
            Get
                Return Me.addressesToValidateField
            End Get
            Set
                Me.addressesToValidateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an address id string with the list of proposals returned for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressValidationResult
        
        Private addressIdField As String
        
        Private proposedAddressDetailsField() As ProposedAddressDetail
        
        Public Property AddressId() As String
            Get
                Return Me.addressIdField
            End Get
            Set
                Me.addressIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened the same way as AddressesToValidate: one ProposedAddressDetails element per
        ''' entry and no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProposedAddressDetails")>  _
        Public Property ProposedAddressDetails() As ProposedAddressDetail()
            Get
                Return Me.proposedAddressDetailsField
            End Get
            Set
                Me.proposedAddressDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SOAP client for the validation call. The endpoint comes from application settings, and the
    ''' base protocol class handles HTTP transport, serialization and fault handling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AddressValidationServiceSoapBinding", [Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressValidationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused afterwards, so every InvokeAsync call
        ''' hands over the same completion delegate.
        ''' </summary>
        Private addressValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once the credential mode is fixed, either by the caller or by the
        ''' constructor for a non-local endpoint. While it is False, the Url setter may switch
        ''' default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below. At this point no credential
            ' choice has been recorded yet.
            Me.Url = My.MySettings.Default.ElnoLin_FedexAddress_AddressValidationService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, which marks the choice as
                ' explicit. The next line must follow it to clear that mark, so that a later move
                ' to a non-local URL can undo this automatic setting.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential setting is treated as fixed, so the Url
                ' setter never changes it afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Turns default credentials off only when three things hold: the old endpoint is
                ' local, the new one is not, and nobody set the credentials explicitly. Example:
                ' the client is constructed on localhost port 8080, so credentials are on and the
                ' flag is False. Url is then set to a remote host on port 443, the condition
                ' holds, and credentials go off before the new URL is stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check reads the old
                ' value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any direct assignment, True or False, pins the choice, so later Url changes
                ' leave it alone.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnaddressValidationOperationCompleted with the reply results, the error, the
        ''' cancelled flag and the user state of the finished call.
        ''' </summary>
        Public Event addressValidationCompleted As addressValidationCompletedEventHandler
        
        ''' <summary>
        ''' Literal use with Bare parameters makes the request object itself the SOAP body element.
        ''' Invoke sends it and blocks until the reply arrives, returning an array whose first item
        ''' is the deserialized reply. A SOAP fault comes back as an exception thrown from Invoke,
        ''' not as a return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("addressValidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function addressValidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")> ByVal AddressValidationRequest As AddressValidationRequest) As <System.Xml.Serialization.XmlElementAttribute("AddressValidationReply", [Namespace]:="http://fedex.com/ws/addressvalidation/v2")> AddressValidationReply
            Dim results() As Object = Me.Invoke("addressValidation", New Object() {AddressValidationRequest})
            Return CType(results(0),AddressValidationReply)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so the only way to cancel this call is
        ''' CancelAsync(Nothing).
        ''' </summary>
        Public Overloads Sub addressValidationAsync(ByVal AddressValidationRequest As AddressValidationRequest)
            Me.addressValidationAsync(AddressValidationRequest, Nothing)
        End Sub
        
        Public Overloads Sub addressValidationAsync(ByVal AddressValidationRequest As AddressValidationRequest, ByVal userState As Object)
            If (Me.addressValidationOperationCompleted Is Nothing) Then
                Me.addressValidationOperationCompleted = AddressOf Me.OnaddressValidationOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the cached delegate receives an
            ' InvokeCompletedEventArgs through the synchronization context captured when the call
            ' started.
            Me.InvokeAsync("addressValidation", New Object() {AddressValidationRequest}, Me.addressValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddressValidationOperationCompleted(ByVal arg As Object)
            ' addressValidationCompletedEvent is the delegate field that Visual Basic declares for
            ' the event. When no handler is attached, the outcome of the call, including any
            ' error, is discarded here.
            If (Not (Me.addressValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array, error, cancelled flag and user state are copied into the
                ' typed event arguments unchanged.
                RaiseEvent addressValidationCompleted(Me, New addressValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the base cancellation. The base class cancels the pending asynchronous call that
        ''' was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an endpoint as local only when its host is localhost, compared without regard to
        ''' case, and its port is 1024 or above. Example: localhost on port 8080 gives True,
        ''' localhost on the default HTTP port 80 gives False, and any other host gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes this constructor throw UriFormatException,
            ' which propagates out of the Url setter or the client constructor.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries the account and meter numbers as plain strings, plus an optional Localization of the
    ''' same type used by TransactionDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class ClientDetail
        
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private localizationField As Localization
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property
        
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both codes are plain strings; this class does not check their format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class Localization
        
        Private languageCodeField As String
        
        Private localeCodeField As String
        
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A service message. Severity is an enumeration with no Specified flag, so it is always
    ''' written when the object is serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class Notification
        
        Private severityField As NotificationSeverityType
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        Private messageParametersField() As NotificationParameter
        
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property LocalizedMessage() As String
            Get
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: one MessageParameters element per entry, directly under the notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                Return Me.messageParametersField
            End Get
            Set
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single id and value pair attached to a notification message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class NotificationParameter
        
        Private idField As String
        
        Private valueField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each property is a wrapped list. The property name becomes the wrapper element, and each
    ''' ParsedElement inside it becomes an Elements child. IsNullable False makes the serializer
    ''' skip Nothing entries instead of writing nil elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class ParsedAddress
        
        Private parsedUrbanizationCodeField() As ParsedElement
        
        Private parsedStreetLineField() As ParsedElement
        
        Private parsedCityField() As ParsedElement
        
        Private parsedStateOrProvinceCodeField() As ParsedElement
        
        Private parsedPostalCodeField() As ParsedElement
        
        Private parsedCountryCodeField() As ParsedElement
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedUrbanizationCode() As ParsedElement()
            Get
                Return Me.parsedUrbanizationCodeField
            End Get
            Set
                Me.parsedUrbanizationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Names the item type explicitly. Because the array is already typed ParsedElement(), this
        ''' serializes the same way as the other parsed fields.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", GetType(ParsedElement), IsNullable:=false)>  _
        Public Property ParsedStreetLine() As ParsedElement()
            Get
                Return Me.parsedStreetLineField
            End Get
            Set
                Me.parsedStreetLineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedCity() As ParsedElement()
            Get
                Return Me.parsedCityField
            End Get
            Set
                Me.parsedCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedStateOrProvinceCode() As ParsedElement()
            Get
                Return Me.parsedStateOrProvinceCodeField
            End Get
            Set
                Me.parsedStateOrProvinceCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedPostalCode() As ParsedElement()
            Get
                Return Me.parsedPostalCodeField
            End Get
            Set
                Me.parsedPostalCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedCountryCode() As ParsedElement()
            Get
                Return Me.parsedCountryCodeField
            End Get
            Set
                Me.parsedCountryCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One named piece of a parsed field, holding its value and any change codes recorded for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class ParsedElement
        
        Private nameField As String
        
        Private valueField As String
        
        Private changesField() As AddressValidationChangeType
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: one Changes element per code, directly under this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Changes")>  _
        Public Property Changes() As AddressValidationChangeType()
            Get
                Return Me.changesField
            End Get
            Set
                Me.changesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class ProposedAddressDetail
        
        ''' <summary>
        ''' Score is held as a String with XML Schema integer type, so it should be a digit string,
        ''' optionally signed.
        ''' </summary>
        Private scoreField As String
        
        Private changesField() As AddressValidationChangeType
        
        Private residentialStatusField As ResidentialStatusType
        
        ''' <summary>
        ''' Controls whether ResidentialStatus is written. The enumeration alone cannot express
        ''' "absent", so this flag must be True for the value to be serialized.
        ''' </summary>
        Private residentialStatusFieldSpecified As Boolean
        
        Private deliveryPointValidationField As DeliveryPointValidationType
        
        ''' <summary>
        ''' Same role for DeliveryPointValidation: it must be True for that element to be written.
        ''' </summary>
        Private deliveryPointValidationFieldSpecified As Boolean
        
        Private companyNameField As String
        
        Private addressField As Address
        
        Private parsedCompanyNameField() As ParsedElement
        
        Private parsedAddressField As ParsedAddress
        
        Private removedNonAddressDataField As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Score() As String
            Get
                Return Me.scoreField
            End Get
            Set
                Me.scoreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened list of change codes, one Changes element each, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Changes")>  _
        Public Property Changes() As AddressValidationChangeType()
            Get
                Return Me.changesField
            End Get
            Set
                Me.changesField = value
            End Set
        End Property
        
        Public Property ResidentialStatus() As ResidentialStatusType
            Get
                Return Me.residentialStatusField
            End Get
            Set
                Me.residentialStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialStatusSpecified() As Boolean
            Get
                Return Me.residentialStatusFieldSpecified
            End Get
            Set
                Me.residentialStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryPointValidation() As DeliveryPointValidationType
            Get
                Return Me.deliveryPointValidationField
            End Get
            Set
                Me.deliveryPointValidationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryPointValidationSpecified() As Boolean
            Get
                Return Me.deliveryPointValidationFieldSpecified
            End Get
            Set
                Me.deliveryPointValidationFieldSpecified = value
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list like the ParsedAddress fields: a ParsedCompanyName wrapper holding Elements
        ''' children, with Nothing entries skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Elements", IsNullable:=false)>  _
        Public Property ParsedCompanyName() As ParsedElement()
            Get
                Return Me.parsedCompanyNameField
            End Get
            Set
                Me.parsedCompanyNameField = value
            End Set
        End Property
        
        Public Property ParsedAddress() As ParsedAddress
            Get
                Return Me.parsedAddressField
            End Get
            Set
                Me.parsedAddressField = value
            End Set
        End Property
        
        Public Property RemovedNonAddressData() As String
            Get
                Return Me.removedNonAddressDataField
            End Get
            Set
                Me.removedNonAddressDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a caller-chosen transaction id string and an optional Localization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class TransactionDetail
        
        Private customerTransactionIdField As String
        
        Private localizationField As Localization
        
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
            End Set
        End Property
        
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class VersionId
        
        Private serviceIdField As String
        
        Private majorField As Integer
        
        Private intermediateField As Integer
        
        Private minorField As Integer
        
        ''' <summary>
        ''' Presets ServiceId "aval" and version 2.0.0. XmlSerializer also calls this constructor
        ''' when it reads a reply, so elements missing from the incoming XML keep these values.
        ''' Changing them changes the version that every new request declares.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.serviceIdField = "aval"
            Me.majorField = 2
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub
        
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property
        
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Key and password are held as plain strings and written into the serialized request as text;
    ''' nothing here masks them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class WebAuthenticationCredential
        
        Private keyField As String
        
        Private passwordField As String
        
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the user credential in its own element; if UserCredential is Nothing, the element is
    ''' left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class WebAuthenticationDetail
        
        Private userCredentialField As WebAuthenticationCredential
        
        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set
                Me.userCredentialField = value
            End Set
        End Property
    End Class
End Namespace
