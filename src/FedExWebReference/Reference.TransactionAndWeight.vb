' Defines the data classes that XmlSerializer maps to and from the rate web service's XML types:
' tracking identifiers, transaction details, uploaded documents and document references, variable
' handling charges, the version stamp, volume, weight and authentication credentials. Each class
' is a plain holder. Private backing fields sit behind public properties that do no validation, so
' values reach the XML exactly as a caller sets them. An optional value-type member is paired with
' an XmlIgnore Boolean whose name ends in Specified; the serializer reads that flag to decide
' whether to write the element, and sets it when it reads one. Reference members such as Money,
' Localization, strings and nested detail objects are left out when they are Nothing.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedExWebReference

    ''' <summary>
    ''' Pairs a tracking number with its form identifier and tracking type. As with every class in
    ''' this namespace, XmlTypeAttribute places the type in the rate service namespace, Serializable
    ''' permits runtime serialization, and DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class TrackingId

        ''' <summary>
        ''' An enum cannot be Nothing, so assigning a value here is not enough to send it: the
        ''' element is written only when TrackingIdTypeSpecified is also True.
        ''' </summary>
        Private trackingIdTypeField As TrackingIdType

        ''' <summary>
        ''' Starts False, so a new TrackingId carries no type until a caller sets both the value and
        ''' this flag.
        ''' </summary>
        Private trackingIdTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Strings need no Specified partner because a value of Nothing already marks them absent
        ''' and the element is then left out.
        ''' </summary>
        Private formIdField As String

        Private trackingNumberField As String

        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set(value As TrackingIdType)
                Me.trackingIdTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' TrackingIdType purely by the Specified suffix, so renaming either property breaks the
        ''' pairing and the serializer then writes the enum element every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property

        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set(value As String)
                Me.formIdField = value
            End Set
        End Property

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(value As String)
                Me.trackingNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request-level transaction data: a caller-chosen identifier plus localization settings, both
    ''' optional and both omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class TransactionDetail

        Private customerTransactionIdField As String

        ''' <summary>
        ''' Localization is a reference type defined with the other service types; Nothing here
        ''' means no localization element is written.
        ''' </summary>
        Private localizationField As Localization

        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set(value As String)
                Me.customerTransactionIdField = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one document carried inline with a request: its line number, the caller's
    ''' reference, who produced it, its type, a file name and the raw bytes. Two enum members are
    ''' optional through Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class UploadDocumentDetail

        ''' <summary>
        ''' Held as a String even though the schema type is numeric, so the serializer writes the
        ''' text unchanged.
        ''' </summary>
        Private lineNumberField As String

        Private customerReferenceField As String

        Private documentProducerField As UploadDocumentProducerType

        ''' <summary>
        ''' Must be set to True alongside DocumentProducer, or the producer element is dropped on
        ''' serialization.
        ''' </summary>
        Private documentProducerFieldSpecified As Boolean

        Private documentTypeField As UploadDocumentType

        ''' <summary>
        ''' Same rule for DocumentType: without this flag the type is not written, even after a
        ''' value is assigned.
        ''' </summary>
        Private documentTypeFieldSpecified As Boolean

        Private fileNameField As String

        ''' <summary>
        ''' The array is stored by reference. The getter returns the same instance, so changing its
        ''' elements after assignment changes what is later serialized.
        ''' </summary>
        Private documentContentField() As Byte

        ''' <summary>
        ''' DataType nonNegativeInteger makes the serializer treat the text as an XML integer. A
        ''' caller therefore assigns "1" rather than 1, and the setter does not check that the
        ''' string holds digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set(value As String)
                Me.lineNumberField = value
            End Set
        End Property

        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set(value As String)
                Me.customerReferenceField = value
            End Set
        End Property

        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set(value As UploadDocumentProducerType)
                Me.documentProducerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set(value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set(value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.documentTypeFieldSpecified = value
            End Set
        End Property

        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set(value As String)
                Me.fileNameField = value
            End Set
        End Property

        ''' <summary>
        ''' base64Binary turns the bytes into base64 text on write and back into a byte array on
        ''' read. For example, bytes 1, 2, 3 become the text AQID and return as a three-element
        ''' array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public Property DocumentContent() As Byte()
            Get
                Return Me.documentContentField
            End Get
            Set(value As Byte())
                Me.documentContentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Refers to a document by DocumentId and the party that produced that identifier, instead of
    ''' carrying a file name and content the way UploadDocumentDetail does. The shared members
    ''' follow the same serialization rules as in that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class UploadDocumentReferenceDetail

        Private lineNumberField As String

        Private customerReferenceField As String

        Private documentProducerField As UploadDocumentProducerType

        Private documentProducerFieldSpecified As Boolean

        Private documentTypeField As UploadDocumentType

        Private documentTypeFieldSpecified As Boolean

        Private documentIdField As String

        ''' <summary>
        ''' Third optional enum in this class; it travels only when DocumentIdProducerSpecified is
        ''' True.
        ''' </summary>
        Private documentIdProducerField As UploadDocumentIdProducer

        Private documentIdProducerFieldSpecified As Boolean

        ''' <summary>
        ''' As in UploadDocumentDetail, the line number is text carrying an integer schema type, and
        ''' the setter does not check its contents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set(value As String)
                Me.lineNumberField = value
            End Set
        End Property

        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set(value As String)
                Me.customerReferenceField = value
            End Set
        End Property

        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set(value As UploadDocumentProducerType)
                Me.documentProducerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set(value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set(value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.documentTypeFieldSpecified = value
            End Set
        End Property

        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set(value As String)
                Me.documentIdField = value
            End Set
        End Property

        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set(value As UploadDocumentIdProducer)
                Me.documentIdProducerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocumentIdProducerSpecified() As Boolean
            Get
                Return Me.documentIdProducerFieldSpecified
            End Get
            Set(value As Boolean)
                Me.documentIdProducerFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the inputs for a variable handling charge: a fixed Money amount, a percentage, and two
    ''' enum bases. Nothing in this class combines them; it only carries whatever the caller or the
    ''' service supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class VariableHandlingChargeDetail

        ''' <summary>
        ''' Money is a reference type, so a FixedValue left as Nothing is simply absent from the
        ''' XML.
        ''' </summary>
        Private fixedValueField As Money

        ''' <summary>
        ''' A Decimal defaults to 0, so an unset percentage and an explicit zero hold the same
        ''' value. Only PercentValueSpecified tells them apart on the wire.
        ''' </summary>
        Private percentValueField As Decimal

        Private percentValueFieldSpecified As Boolean

        ''' <summary>
        ''' Sent only together with RateElementBasisSpecified = True.
        ''' </summary>
        Private rateElementBasisField As RateElementBasisType

        Private rateElementBasisFieldSpecified As Boolean

        ''' <summary>
        ''' Sent only together with RateTypeBasisSpecified = True.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType

        Private rateTypeBasisFieldSpecified As Boolean

        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set(value As Money)
                Me.fixedValueField = value
            End Set
        End Property

        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set(value As Decimal)
                Me.percentValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set(value As Boolean)
                Me.percentValueFieldSpecified = value
            End Set
        End Property

        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set(value As RateElementBasisType)
                Me.rateElementBasisField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property

        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set(value As RateTypeBasisType)
                Me.rateTypeBasisField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Four Money amounts, typically read back from the service. No arithmetic happens here:
    ''' TotalCustomerCharge is whatever was set or deserialized, not a sum of the other three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class VariableHandlingCharges

        Private variableHandlingChargeField As Money

        Private fixedVariableHandlingChargeField As Money

        Private percentVariableHandlingChargeField As Money

        Private totalCustomerChargeField As Money

        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set(value As Money)
                Me.variableHandlingChargeField = value
            End Set
        End Property

        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set(value As Money)
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property

        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set(value As Money)
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property

        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set(value As Money)
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Version stamp made of a service identifier and three integer parts. The constructor
    ''' pre-fills all four, so a request built with a new VersionId already carries a complete
    ''' version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class VersionId

        Private serviceIdField As String

        ''' <summary>
        ''' The Integer parts have no Specified partner, so all three are always written, zeros
        ''' included.
        ''' </summary>
        Private majorField As Integer

        Private intermediateField As Integer

        Private minorField As Integer

        ''' <summary>
        ''' XmlSerializer also calls this parameterless constructor before reading an element. Any
        ''' part missing from the incoming XML therefore keeps the defaults set here rather than
        ''' falling back to 0 or Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The service identifier comes from EncodedStrings.Decode with a fixed argument and is
            ' computed once per instance. Callers can still replace it through ServiceId.
            Me.serviceIdField = EncodedStrings.Decode(-364679807)
            ' With these defaults, a VersionId serialized without changes writes Major 13,
            ' Intermediate 0 and Minor 0.
            Me.majorField = 13
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub

        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set(value As String)
                Me.serviceIdField = value
            End Set
        End Property

        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set(value As Integer)
                Me.majorField = value
            End Set
        End Property

        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set(value As Integer)
                Me.intermediateField = value
            End Set
        End Property

        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set(value As Integer)
                Me.minorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Volume with optional units and an optional amount. The two flags are independent, so a
    ''' caller can send units without a value or a value without units.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class Volume

        Private unitsField As VolumeUnits

        Private unitsFieldSpecified As Boolean

        ''' <summary>
        ''' Written only when ValueSpecified is True. If UnitsSpecified is True and ValueSpecified
        ''' is False, only the units element appears.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Public Property Units() As VolumeUnits
            Get
                Return Me.unitsField
            End Get
            Set(value As VolumeUnits)
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Key and password held as ordinary strings and serialized as plain elements, with no
    ''' transformation in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class WebAuthenticationCredential

        Private keyField As String

        Private passwordField As String

        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set(value As String)
                Me.keyField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a single credential. If UserCredential is Nothing, the whole element is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class WebAuthenticationDetail

        Private userCredentialField As WebAuthenticationCredential

        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set(value As WebAuthenticationCredential)
                Me.userCredentialField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike Volume, Weight has no Specified flags, so both members are always serialized. A
    ''' freshly created Weight writes Value 0 and the enum's default WeightUnits value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> _
    Public Class Weight

        ''' <summary>
        ''' No companion flag, so this element cannot be suppressed; callers must assign the
        ''' intended unit before sending.
        ''' </summary>
        Private unitsField As WeightUnits

        ''' <summary>
        ''' Always written; a weight that was never set goes out as 0 rather than being omitted.
        ''' </summary>
        Private valueField As Decimal

        Public Property Units() As WeightUnits
            Get
                Return Me.unitsField
            End Get
            Set(value As WeightUnits)
                Me.unitsField = value
            End Set
        End Property

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
