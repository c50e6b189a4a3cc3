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
    ''' Every class here is bound to the addressvalidation v2 XML namespace. XmlSerializer reads and
    ''' writes their elements only in that namespace, so a changed URI stops them matching the
    ''' service messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class Address
        
        ''' <summary>
        ''' XmlElement on an array writes one StreetLines element per entry, with no wrapping
        ''' element. For example, two lines give two sibling StreetLines elements in array order.
        ''' </summary>
        Private streetLinesField() As String
        
        ''' <summary>
        ''' String properties left as Nothing are left out of the XML rather than sent empty.
        ''' </summary>
        Private cityField As String
        
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private residentialField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes Residential only when this flag is True, and sets the flag True
        ''' when it reads a message that contains Residential. Leaving it False drops Residential
        ''' from the request even when Residential is True.
        ''' </summary>
        Private residentialFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressToValidate
        
        ''' <summary>
        ''' One Address together with its identifying text. An Address left as Nothing leaves out
        ''' the whole Address element.
        ''' </summary>
        Private addressIdField As String
        
        Private companyNameField As String
        
        Private addressField As Address
        
        '''<remarks/>
        Public Property AddressId() As String
            Get
                Return Me.addressIdField
            End Get
            Set
                Me.addressIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class addressValidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build these. The results array holds the values of the
        ''' finished call, with the reply at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AddressValidationReply
            Get
                ' This throws if the call failed or was cancelled. The stored Error is rethrown
                ' wrapped in a TargetInvocationException, and cancellation gives
                ' InvalidOperationException. Check Error and Cancelled before reading Result to
                ' avoid this.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this CType is a runtime conversion. A first entry that is
                ' not an AddressValidationReply throws InvalidCastException here, and a Nothing
                ' entry returns Nothing.
                Return CType(Me.results(0),AddressValidationReply)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressValidationOptions
        
        ''' <summary>
        ''' Each option below is paired with a Specified flag of the same name. While a flag is
        ''' False its option is not written at all, whatever its value. For example, setting
        ''' VerifyAddresses = True alone sends nothing until VerifyAddressesSpecified is also True.
        ''' </summary>
        Private verifyAddressesField As Boolean
        
        Private verifyAddressesFieldSpecified As Boolean
        
        Private checkResidentialStatusField As Boolean
        
        Private checkResidentialStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is sent as the plain text of the string under the positiveInteger schema type, for
        ''' example "3". This class does no numeric check, and Nothing leaves the element out.
        ''' </summary>
        Private maximumNumberOfMatchesField As String
        
        ''' <summary>
        ''' Enum fields start at the zero member of AddressValidationAccuracyType. So the matching
        ''' Specified flag, not the value, decides whether an accuracy is requested.
        ''' </summary>
        Private streetAccuracyField As AddressValidationAccuracyType
        
        Private streetAccuracyFieldSpecified As Boolean
        
        Private directionalAccuracyField As AddressValidationAccuracyType
        
        Private directionalAccuracyFieldSpecified As Boolean
        
        Private companyNameAccuracyField As AddressValidationAccuracyType
        
        Private companyNameAccuracyFieldSpecified As Boolean
        
        Private convertToUpperCaseField As Boolean
        
        Private convertToUpperCaseFieldSpecified As Boolean
        
        Private recognizeAlternateCityNamesField As Boolean
        
        Private recognizeAlternateCityNamesFieldSpecified As Boolean
        
        Private returnParsedElementsField As Boolean
        
        Private returnParsedElementsFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property VerifyAddresses() As Boolean
            Get
                Return Me.verifyAddressesField
            End Get
            Set
                Me.verifyAddressesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VerifyAddressesSpecified() As Boolean
            Get
                Return Me.verifyAddressesFieldSpecified
            End Get
            Set
                Me.verifyAddressesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CheckResidentialStatus() As Boolean
            Get
                Return Me.checkResidentialStatusField
            End Get
            Set
                Me.checkResidentialStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CheckResidentialStatusSpecified() As Boolean
            Get
                Return Me.checkResidentialStatusFieldSpecified
            End Get
            Set
                Me.checkResidentialStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property MaximumNumberOfMatches() As String
            Get
                Return Me.maximumNumberOfMatchesField
            End Get
            Set
                Me.maximumNumberOfMatchesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StreetAccuracy() As AddressValidationAccuracyType
            Get
                Return Me.streetAccuracyField
            End Get
            Set
                Me.streetAccuracyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StreetAccuracySpecified() As Boolean
            Get
                Return Me.streetAccuracyFieldSpecified
            End Get
            Set
                Me.streetAccuracyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DirectionalAccuracy() As AddressValidationAccuracyType
            Get
                Return Me.directionalAccuracyField
            End Get
            Set
                Me.directionalAccuracyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DirectionalAccuracySpecified() As Boolean
            Get
                Return Me.directionalAccuracyFieldSpecified
            End Get
            Set
                Me.directionalAccuracyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyNameAccuracy() As AddressValidationAccuracyType
            Get
                Return Me.companyNameAccuracyField
            End Get
            Set
                Me.companyNameAccuracyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CompanyNameAccuracySpecified() As Boolean
            Get
                Return Me.companyNameAccuracyFieldSpecified
            End Get
            Set
                Me.companyNameAccuracyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConvertToUpperCase() As Boolean
            Get
                Return Me.convertToUpperCaseField
            End Get
            Set
                Me.convertToUpperCaseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConvertToUpperCaseSpecified() As Boolean
            Get
                Return Me.convertToUpperCaseFieldSpecified
            End Get
            Set
                Me.convertToUpperCaseFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecognizeAlternateCityNames() As Boolean
            Get
                Return Me.recognizeAlternateCityNamesField
            End Get
            Set
                Me.recognizeAlternateCityNamesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecognizeAlternateCityNamesSpecified() As Boolean
            Get
                Return Me.recognizeAlternateCityNamesFieldSpecified
            End Get
            Set
                Me.recognizeAlternateCityNamesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnParsedElements() As Boolean
            Get
                Return Me.returnParsedElementsField
            End Get
            Set
                Me.returnParsedElementsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnParsedElementsSpecified() As Boolean
            Get
                Return Me.returnParsedElementsFieldSpecified
            End Get
            Set
                Me.returnParsedElementsFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2")>  _
    Public Class AddressValidationReply
        
        ''' <summary>
        ''' HighestSeverity and ReplyTimestamp have no Specified flag, so they are always written
        ''' when serializing. When a reply lacks them they keep their defaults: the zero enum member
        ''' and Date.MinValue.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Notifications and AddressResults are unwrapped arrays. Each repeated element in the
        ''' reply becomes one entry, in document order.
        ''' </summary>
        Private notificationsField() As Notification
        
        ''' <summary>
        ''' Reference-typed members such as TransactionDetail and Version stay Nothing when the
        ''' reply has no matching element, so check them before use.
        ''' </summary>
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private replyTimestampField As Date
        
        Private addressResultsField() As AddressValidationResult
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReplyTimestamp() As Date
            Get
                Return Me.replyTimestampField
            End Get
            Set
                Me.replyTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AddressResults")>  _
        Public Property AddressResults() As AddressValidationResult()
            Get
                Return Me.addressResultsField
            End Get
            Set
                Me.addressResultsField = value
            End Set
        End Property
    End Class
End Namespace
