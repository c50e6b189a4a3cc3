' Defines data classes that the .NET XmlSerializer turns into and reads from rate-service SOAP
' XML. Each class holds plain private fields behind get/set properties, and all of them share the
' XML namespace set in their XmlType attributes. Classes nest by reference: CommitDetail and
' Commodity carry Address, Money, Weight and similar objects, and ContactAndAddress pairs a
' Contact with an Address. For each value-type member, a companion Boolean "Specified" property
' decides whether that element is written. The serializer sets that flag when it reads the
' element, but the value setters never touch it.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedExWebReference
    
    ''' <summary>
    ''' Holds delivery-commitment data for one service option. Value-type members such as enums and
    ''' dates cannot be null, so each one is paired with a Specified flag. Reference-type members
    ''' such as strings, arrays and nested objects are left out of the XML whenever they are
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CommitDetail
        
        Private commodityNameField As String
        
        ''' <summary>
        ''' Enum backing store; its default is the enum's zero member, which is why
        ''' serviceTypeFieldSpecified is needed to tell "unset" from that member.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        ''' <summary>
        ''' False by default, so a new CommitDetail writes no ServiceType element until a caller
        ''' sets this to True.
        ''' </summary>
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored array reference; the property getter returns this same array, so editing its
        ''' items changes this object directly.
        ''' </summary>
        Private appliedOptionsField() As ServiceOptionType
        
        Private appliedSubOptionsField As ServiceSubOptionDetail
        
        ''' <summary>
        ''' Date defaults to its minimum value when unset; commitTimestampFieldSpecified marks
        ''' whether it is real data.
        ''' </summary>
        Private commitTimestampField As Date
        
        Private commitTimestampFieldSpecified As Boolean
        
        Private dayOfWeekField As DayOfWeekType
        
        Private dayOfWeekFieldSpecified As Boolean
        
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain text; no format checking is done here.
        ''' </summary>
        Private destinationServiceAreaField As String
        
        ''' <summary>
        ''' Nested Address object; Nothing means no BrokerAddress element is produced.
        ''' </summary>
        Private brokerAddressField As Address
        
        Private brokerLocationIdField As String
        
        Private brokerCommitTimestampField As Date
        
        Private brokerCommitTimestampFieldSpecified As Boolean
        
        Private brokerCommitDayOfWeekField As DayOfWeekType
        
        Private brokerCommitDayOfWeekFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a String although the XML type is a non-negative integer, so the value passes
        ''' through as text with no numeric parsing or range check in this class.
        ''' </summary>
        Private brokerToDestinationDaysField As String
        
        ''' <summary>
        ''' Written as a calendar date only (see the DataType on ProofOfDeliveryDate), unlike the
        ''' timestamp fields, which keep the time of day.
        ''' </summary>
        Private proofOfDeliveryDateField As Date
        
        Private proofOfDeliveryDateFieldSpecified As Boolean
        
        Private proofOfDeliveryDayOfWeekField As DayOfWeekType
        
        Private proofOfDeliveryDayOfWeekFieldSpecified As Boolean
        
        ''' <summary>
        ''' Repeated Notification elements; Nothing or an empty array both produce no CommitMessages
        ''' elements.
        ''' </summary>
        Private commitMessagesField() As Notification
        
        Private deliveryMessagesField() As String
        
        Private delayDetailsField() As DelayDetail
        
        ''' <summary>
        ''' Enum value guarded by documentContentFieldSpecified, following the same pattern as
        ''' serviceTypeField.
        ''' </summary>
        Private documentContentField As InternationalDocumentContentType
        
        Private documentContentFieldSpecified As Boolean
        
        Private requiredDocumentsField() As RequiredShippingDocumentType
        
        ''' <summary>
        ''' Field and property share the type's name; the property declaration still resolves "As
        ''' FreightCommitDetail" to the class.
        ''' </summary>
        Private freightCommitDetailField As FreightCommitDetail
        
        Public Property CommodityName() As String
            Get
                Return Me.commodityNameField
            End Get
            Set
                Me.commodityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not set ServiceTypeSpecified. A caller who assigns a service type must
        ''' also set the flag to True, or the element is dropped from the request.
        ''' </summary>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer reads it to decide
        ''' whether ServiceType is emitted, and sets it to True while reading when a ServiceType
        ''' element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlElement, and no XmlArray, each option is written as its own sibling
        ''' AppliedOptions element directly inside CommitDetail, with no wrapping list element.
        ''' Three items yield three AppliedOptions elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AppliedOptions")>  _
        Public Property AppliedOptions() As ServiceOptionType()
            Get
                Return Me.appliedOptionsField
            End Get
            Set
                Me.appliedOptionsField = value
            End Set
        End Property
        
        Public Property AppliedSubOptions() As ServiceSubOptionDetail
            Get
                Return Me.appliedSubOptionsField
            End Get
            Set
                Me.appliedSubOptionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DataType is given, so the full date and time is serialized. Emitted only when
        ''' CommitTimestampSpecified is True.
        ''' </summary>
        Public Property CommitTimestamp() As Date
            Get
                Return Me.commitTimestampField
            End Get
            Set
                Me.commitTimestampField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside CommitTimestamp; otherwise an assigned timestamp is
        ''' silently left out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitTimestampSpecified() As Boolean
            Get
                Return Me.commitTimestampFieldSpecified
            End Get
            Set
                Me.commitTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property DayOfWeek() As DayOfWeekType
            Get
                Return Me.dayOfWeekField
            End Get
            Set
                Me.dayOfWeekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DayOfWeekSpecified() As Boolean
            Get
                Return Me.dayOfWeekFieldSpecified
            End Get
            Set
                Me.dayOfWeekFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum value; written only when TransitTimeSpecified is True, because the enum's zero
        ''' member is also the default.
        ''' </summary>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set
                Me.transitTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set
                Me.transitTimeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of TransitTime; each has its own Specified flag, so either can be sent
        ''' without the other.
        ''' </summary>
        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set
                Me.maximumTransitTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property
        
        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference type with no Specified flag; assigning Nothing is how this element is omitted.
        ''' </summary>
        Public Property BrokerAddress() As Address
            Get
                Return Me.brokerAddressField
            End Get
            Set
                Me.brokerAddressField = value
            End Set
        End Property
        
        Public Property BrokerLocationId() As String
            Get
                Return Me.brokerLocationIdField
            End Get
            Set
                Me.brokerLocationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Full date-time value, gated by BrokerCommitTimestampSpecified in the same way as
        ''' CommitTimestamp.
        ''' </summary>
        Public Property BrokerCommitTimestamp() As Date
            Get
                Return Me.brokerCommitTimestampField
            End Get
            Set
                Me.brokerCommitTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BrokerCommitTimestampSpecified() As Boolean
            Get
                Return Me.brokerCommitTimestampFieldSpecified
            End Get
            Set
                Me.brokerCommitTimestampFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from DayOfWeek; the broker commit day has its own value and flag.
        ''' </summary>
        Public Property BrokerCommitDayOfWeek() As DayOfWeekType
            Get
                Return Me.brokerCommitDayOfWeekField
            End Get
            Set
                Me.brokerCommitDayOfWeekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BrokerCommitDayOfWeekSpecified() As Boolean
            Get
                Return Me.brokerCommitDayOfWeekFieldSpecified
            End Get
            Set
                Me.brokerCommitDayOfWeekFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML type is a non-negative integer but the value is text. A string such as "3" is
        ''' written as-is, and whatever text the caller stores is written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property BrokerToDestinationDays() As String
            Get
                Return Me.brokerToDestinationDaysField
            End Get
            Set
                Me.brokerToDestinationDaysField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" makes the serializer write only the day part. Any time of day on the
        ''' assigned Date is lost on output and comes back as midnight when read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ProofOfDeliveryDate() As Date
            Get
                Return Me.proofOfDeliveryDateField
            End Get
            Set
                Me.proofOfDeliveryDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates ProofOfDeliveryDate; the date's default minimum value would otherwise be
        ''' indistinguishable from a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProofOfDeliveryDateSpecified() As Boolean
            Get
                Return Me.proofOfDeliveryDateFieldSpecified
            End Get
            Set
                Me.proofOfDeliveryDateFieldSpecified = value
            End Set
        End Property
        
        Public Property ProofOfDeliveryDayOfWeek() As DayOfWeekType
            Get
                Return Me.proofOfDeliveryDayOfWeekField
            End Get
            Set
                Me.proofOfDeliveryDayOfWeekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProofOfDeliveryDayOfWeekSpecified() As Boolean
            Get
                Return Me.proofOfDeliveryDayOfWeekFieldSpecified
            End Get
            Set
                Me.proofOfDeliveryDayOfWeekFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Notification is serialized as a separate CommitMessages element. Reading rebuilds
        ''' the array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CommitMessages")>  _
        Public Property CommitMessages() As Notification()
            Get
                Return Me.commitMessagesField
            End Get
            Set
                Me.commitMessagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each string becomes its own DeliveryMessages element; a Nothing entry inside the array
        ''' is skipped rather than written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DeliveryMessages")>  _
        Public Property DeliveryMessages() As String()
            Get
                Return Me.deliveryMessagesField
            End Get
            Set
                Me.deliveryMessagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated DelayDetails elements, following the same array pattern as AppliedOptions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DelayDetails")>  _
        Public Property DelayDetails() As DelayDetail()
            Get
                Return Me.delayDetailsField
            End Get
            Set
                Me.delayDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum member; included only when DocumentContentSpecified is True.
        ''' </summary>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Array of enum values, each written as a RequiredDocuments element. Arrays need no
        ''' Specified flag because Nothing already means absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequiredDocuments")>  _
        Public Property RequiredDocuments() As RequiredShippingDocumentType()
            Get
                Return Me.requiredDocumentsField
            End Get
            Set
                Me.requiredDocumentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested freight commitment data; Nothing omits it entirely.
        ''' </summary>
        Public Property FreightCommitDetail() As FreightCommitDetail
            Get
                Return Me.freightCommitDetailField
            End Get
            Set
                Me.freightCommitDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one item in a shipment for customs and rating: counts, weight, value, licensing
    ''' and origin. Only the export license expiration date is a value type, so it is the only
    ''' member with a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class Commodity
        
        Private nameField As String
        
        ''' <summary>
        ''' Piece count kept as text to match the schema's non-negative integer. No conversion or
        ''' validation happens here.
        ''' </summary>
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        ''' <summary>
        ''' Weight object; its units and value are defined by that class, not here.
        ''' </summary>
        Private weightField As Weight
        
        Private quantityField As String
        
        Private quantityUnitsField As String
        
        Private additionalMeasuresField() As Measure
        
        ''' <summary>
        ''' Price of a single unit. Whether customsValueField is derived from it is not computed in
        ''' this class; both are stored independently.
        ''' </summary>
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        ''' <summary>
        ''' Date-only value paired with exportLicenseExpirationDateFieldSpecified.
        ''' </summary>
        Private exportLicenseExpirationDateField As Date
        
        Private exportLicenseExpirationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text stored exactly as given.
        ''' </summary>
        Private cIMarksAndNumbersField As String
        
        Private partNumberField As String
        
        Private naftaDetailField As NaftaCommodityDetail
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized with the non-negative integer schema type while held as a String. Callers
        ''' convert counts with ToString before assigning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfPieces() As String
            Get
                Return Me.numberOfPiecesField
            End Get
            Set
                Me.numberOfPiecesField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property CountryOfManufacture() As String
            Get
                Return Me.countryOfManufactureField
            End Get
            Set
                Me.countryOfManufactureField = value
            End Set
        End Property
        
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property shares its type's name; assigning Nothing drops the Weight element.
        ''' </summary>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text like NumberOfPieces; QuantityUnits carries the unit that gives this
        ''' number meaning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Measure is emitted as a separate AdditionalMeasures element with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalMeasures")>  _
        Public Property AdditionalMeasures() As Measure()
            Get
                Return Me.additionalMeasuresField
            End Get
            Set
                Me.additionalMeasuresField = value
            End Set
        End Property
        
        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate Money object; setting UnitPrice does not update this value.
        ''' </summary>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated ExciseConditions elements, one per array item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ExciseConditions")>  _
        Public Property ExciseConditions() As EdtExciseCondition()
            Get
                Return Me.exciseConditionsField
            End Get
            Set
                Me.exciseConditionsField = value
            End Set
        End Property
        
        Public Property ExportLicenseNumber() As String
            Get
                Return Me.exportLicenseNumberField
            End Get
            Set
                Me.exportLicenseNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the date part is serialized. The value is written only when
        ''' ExportLicenseExpirationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExportLicenseExpirationDate() As Date
            Get
                Return Me.exportLicenseExpirationDateField
            End Get
            Set
                Me.exportLicenseExpirationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False; set it to True whenever ExportLicenseExpirationDate holds a real date
        ''' to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExportLicenseExpirationDateSpecified() As Boolean
            Get
                Return Me.exportLicenseExpirationDateFieldSpecified
            End Get
            Set
                Me.exportLicenseExpirationDateFieldSpecified = value
            End Set
        End Property
        
        Public Property CIMarksAndNumbers() As String
            Get
                Return Me.cIMarksAndNumbersField
            End Get
            Set
                Me.cIMarksAndNumbersField = value
            End Set
        End Property
        
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested detail object; Nothing means the element is absent.
        ''' </summary>
        Public Property NaftaDetail() As NaftaCommodityDetail
            Get
                Return Me.naftaDetailField
            End Get
            Set
                Me.naftaDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps one label zone to either a data field or a literal text value. Its attributes match the
    ''' other classes in effect; System.Serializable and SerializableAttribute name the same
    ''' attribute.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class ConfigurableLabelReferenceEntry
        
        Private zoneNumberField As String
        
        Private headerField As String
        
        Private dataFieldField As String
        
        Private literalValueField As String
        
        ''' <summary>
        ''' Schema type is a positive integer, so zero is outside the schema range, but this String
        ''' property accepts any text unchecked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set
                Me.zoneNumberField = value
            End Set
        End Property
        
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored alongside LiteralValue; this class does not enforce that only one of the two is
        ''' filled in.
        ''' </summary>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set
                Me.dataFieldField = value
            End Set
        End Property
        
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set
                Me.literalValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a person or company's contact details. Every member is a String, so no Specified flags
    ''' exist, and unset members are simply omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class Contact
        
        Private contactIdField As String
        
        Private personNameField As String
        
        Private titleField As String
        
        Private companyNameField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' Held apart from phoneNumberField so the extension is sent as its own element.
        ''' </summary>
        Private phoneExtensionField As String
        
        Private tollFreePhoneNumberField As String
        
        Private pagerNumberField As String
        
        Private faxNumberField As String
        
        Private eMailAddressField As String
        
        Public Property ContactId() As String
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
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
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set
                Me.phoneExtensionField = value
            End Set
        End Property
        
        Public Property TollFreePhoneNumber() As String
            Get
                Return Me.tollFreePhoneNumberField
            End Get
            Set
                Me.tollFreePhoneNumberField = value
            End Set
        End Property
        
        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set
                Me.pagerNumberField = value
            End Set
        End Property
        
        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text only; this class does no address-format validation.
        ''' </summary>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a Contact with an Address. Each is a separate nested object that may be Nothing on its
    ''' own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class ContactAndAddress
        
        Private contactField As Contact
        
        Private addressField As Address
        
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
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
    End Class
    
    ''' <summary>
    ''' One line of content: part and item identifiers, a received quantity and a description, all
    ''' held as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class ContentRecord
        
        Private partNumberField As String
        
        Private itemNumberField As String
        
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML type is a non-negative integer but the value is a String, so "0" and "12" pass
        ''' through unchanged, and non-numeric text is not rejected here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Conversion rate between two currencies, given as currency code strings. Rate is a Decimal,
    ''' so it carries a Specified flag while the two codes do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CurrencyExchangeRate
        
        Private fromCurrencyField As String
        
        Private intoCurrencyField As String
        
        ''' <summary>
        ''' Decimal defaults to 0, which could be mistaken for a real rate of zero;
        ''' rateFieldSpecified separates the two cases.
        ''' </summary>
        Private rateField As Decimal
        
        Private rateFieldSpecified As Boolean
        
        Public Property FromCurrency() As String
            Get
                Return Me.fromCurrencyField
            End Get
            Set
                Me.fromCurrencyField = value
            End Set
        End Property
        
        Public Property IntoCurrency() As String
            Get
                Return Me.intoCurrencyField
            End Get
            Set
                Me.intoCurrencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a rate does not mark it for output. For example, Rate = 1.25 with
        ''' RateSpecified still False writes no Rate element.
        ''' </summary>
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, this becomes True only if a Rate element was present. Check it before
        ''' using Rate, since an absent rate reads as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
