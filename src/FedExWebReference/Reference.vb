' Defines plain data classes that carry address, broker, certificate-of-origin, client,
' cash-on-delivery and commercial-invoice details to and from the rate service as XML. Each class
' keeps its data in private fields behind pass-through properties that do no validation.
' XmlSerializer reads and writes those properties directly, and the classes nest by reference; for
' example, CodDetail holds a CodAddTransportationChargesDetail and a Money. Optional value-type
' members come in pairs: a value property plus an XmlIgnore'd Specified flag. The value reaches
' the XML only when its flag is True, so callers must set both. Reference and array members are
' left out of the XML when they are Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedExWebReference
    
    ''' <summary>
    ''' Binds Address to the rate service's XML namespace so its element names qualify correctly.
    ''' Serializable also allows runtime serialization, and DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class Address
        Inherits Object
        
        ''' <summary>
        ''' The getter hands back this same array instance rather than a copy, so editing its
        ''' entries after a get changes the object's state.
        ''' </summary>
        Private streetLinesField() As String
        
        Private cityField As String
        
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so an unset value looks the same as an explicit False unless
        ''' residentialFieldSpecified is checked too.
        ''' </summary>
        Private residentialField As Boolean
        
        ''' <summary>
        ''' Stays False until assigned, so setting Residential to True alone still leaves the
        ''' element out of the serialized XML.
        ''' </summary>
        Private residentialFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement without a wrapper writes one StreetLines element per entry. For example, a
        ''' two-entry array yields two sibling StreetLines elements, and Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value leaves the City element out entirely rather than writing an empty
        ''' element.
        ''' </summary>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any string as given, with no check of length, case or format here.
        ''' </summary>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this does not touch ResidentialSpecified; both must be set for a Residential
        ''' element to appear.
        ''' </summary>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with Residential
        ''' by the Specified suffix: it writes Residential only when this is True, and sets it True
        ''' when it reads a Residential element.
        ''' </summary>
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
    
    ''' <summary>
    ''' Pairs a broker kind, held as an enum with its own Specified flag, with the broker's Party
    ''' data, which is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class BrokerDetail
        Inherits Object
        
        Private typeField As BrokerType
        
        Private typeFieldSpecified As Boolean
        
        Private brokerField As Party
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Type; the serialized element name is still
        ''' Type.
        ''' </summary>
        Public Property [Type]() As BrokerType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unless this is True, Type is never written, even if it was assigned; when deserializing,
        ''' its value shows whether the incoming XML carried a Type element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to the caller's Party object, so later changes to that object show up
        ''' when this detail is serialized.
        ''' </summary>
        Public Property Broker() As Party
            Get
                Return Me.brokerField
            End Get
            Set
                Me.brokerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Couples the document format for a certificate of origin with any number of customer image
    ''' usages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CertificateOfOriginDetail
        Inherits Object
        
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' Null by default, so a new instance serializes with no CustomerImageUsages elements at
        ''' all.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes its own CustomerImageUsages element with no enclosing wrapper
        ''' element; an empty array and Nothing both write nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the caller's identifying strings with an optional region and a localization block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class ClientDetail
        Inherits Object
        
        ''' <summary>
        ''' Kept as a String rather than a number, so leading zeros and any non-digit characters
        ''' survive unchanged into the XML.
        ''' </summary>
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        Private regionField As ExpressRegionCode
        
        Private regionFieldSpecified As Boolean
        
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
        
        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An enum field defaults to its first declared member when never assigned, but that
        ''' default is only sent if RegionSpecified is True.
        ''' </summary>
        Public Property Region() As ExpressRegionCode
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside Region; after deserialization it is False when the XML had no
        ''' Region element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegionSpecified() As Boolean
            Get
                Return Me.regionFieldSpecified
            End Get
            Set
                Me.regionFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type; inside this class, Localization refers to
        ''' the property unless qualified.
        ''' </summary>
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
    ''' Holds three independent optional enum settings for adding transportation charges, each with
    ''' its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CodAddTransportationChargesDetail
        Inherits Object
        
        ''' <summary>
        ''' Default is the enum's first member; it is meaningful only when
        ''' rateTypeBasisFieldSpecified is True.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        Private chargeBasisLevelField As ChargeBasisLevelType
        
        Private chargeBasisLevelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only with RateTypeBasisSpecified True. For example, setting only ChargeBasis and
        ''' ChargeBasisSpecified yields XML containing just a ChargeBasis element.
        ''' </summary>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the other two settings; its flag alone decides whether it is written.
        ''' </summary>
        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                Me.chargeBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as its siblings: without ChargeBasisLevelSpecified set True, the assigned
        ''' level never reaches the XML.
        ''' </summary>
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Collects the collection amount, optional added charges, collection type, recipient,
    ''' institution contact, remit-to name, reference indicator and return tracking id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CodDetail
        Inherits Object
        
        ''' <summary>
        ''' A reference to a Money object; Nothing omits the amount element.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' Has no Specified companion, so it is always serialized. If never assigned, the enum's
        ''' first declared member is written.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        Private codRecipientField As Party
        
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        Private remitToNameField As String
        
        ''' <summary>
        ''' Unlike collectionTypeField, this enum is optional and is sent only when
        ''' referenceIndicatorFieldSpecified is True.
        ''' </summary>
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        Private returnTrackingIdField As TrackingId
        
        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set
                Me.codCollectionAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to a CodAddTransportationChargesDetail, whose own Specified flags
        ''' decide which of its settings appear inside this element.
        ''' </summary>
        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set
                Me.addTransportationChargesDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever value is here, including the default, appears in every serialized CodDetail,
        ''' because no flag guards it.
        ''' </summary>
        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set
                Me.collectionTypeField = value
            End Set
        End Property
        
        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set
                Me.codRecipientField = value
            End Set
        End Property
        
        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing name omits the element; an empty string still writes an empty RemitToName
        ''' element.
        ''' </summary>
        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set
                Me.remitToNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this without also setting ReferenceIndicatorSpecified to True leaves the
        ''' indicator out of the request.
        ''' </summary>
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set
                Me.referenceIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a TrackingId reference; Nothing omits the element.
        ''' </summary>
        Public Property ReturnTrackingId() As TrackingId
            Get
                Return Me.returnTrackingIdField
            End Get
            Set
                Me.returnTrackingIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries free-text comments, several Money charges, descriptive strings and three optional
    ''' enum settings (charge type, purpose and terms of sale), each guarded by its own Specified
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CommercialInvoice
        Inherits Object
        
        ''' <summary>
        ''' Null until assigned; the getter returns this same array rather than a copy.
        ''' </summary>
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        ''' <summary>
        ''' Enum default is its first member; it reaches the XML only with
        ''' taxesOrMiscellaneousChargeTypeFieldSpecified True.
        ''' </summary>
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        Private purposeField As PurposeOfShipmentType
        
        Private purposeFieldSpecified As Boolean
        
        Private originatorNameField As String
        
        Private termsOfSaleField As TermsOfSaleType
        
        Private termsOfSaleFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as one Comments element per entry with no wrapper; three strings produce three
        ''' sibling Comments elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Money member is an independent reference; the same Money instance could be assigned
        ''' to several charges, and they would then share later changes.
        ''' </summary>
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property
        
        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when TaxesOrMiscellaneousChargeTypeSpecified is also True.
        ''' </summary>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this True on read when the element is present, so it also reports
        ''' whether a response carried the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property
        
        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property
        
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property
        
        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Purpose follows the same pairing rule: it has effect only with PurposeSpecified True.
        ''' </summary>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property
        
        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If TermsOfSaleSpecified stays False, no TermsOfSale element is written, whatever value
        ''' is stored here.
        ''' </summary>
        Public Property TermsOfSale() As TermsOfSaleType
            Get
                Return Me.termsOfSaleField
            End Get
            Set
                Me.termsOfSaleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TermsOfSaleSpecified() As Boolean
            Get
                Return Me.termsOfSaleFieldSpecified
            End Get
            Set
                Me.termsOfSaleFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as CertificateOfOriginDetail, but the format property here serializes as Format
    ''' rather than DocumentFormat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CommercialInvoiceDetail
        Inherits Object
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        ''' <summary>
        ''' The element name is Format, so code that copies between this class and
        ''' CertificateOfOriginDetail must map it to DocumentFormat by hand.
        ''' </summary>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated CustomerImageUsages elements, one per entry; Nothing omits them all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
End Namespace
