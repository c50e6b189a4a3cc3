Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedExWebReference
    
    '''<remarks>
    '''The rate service proxy. Its address comes from My.Settings
    '''(ElnoLin_FedExWebReference_RateService).
    '''</remarks>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RateServiceSoapBinding", [Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RateService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            Me.Url = Global.ElnoLin.My.MySettings.Default.ElnoLin_FedExWebReference_RateService
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/rate/v13/getRates", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRates(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/rate/v13")> ByVal RateRequest As RateRequest) As <System.Xml.Serialization.XmlElementAttribute("RateReply", [Namespace]:="http://fedex.com/ws/rate/v13")> RateReply
            Dim results() As Object = Me.Invoke("getRates", New Object() {RateRequest})
            Return CType(results(0),RateReply)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://fedex.com/ws/rate/v13", IsNullable:=false)>  _
    Partial Public Class RateRequest
        Inherits Object
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private returnTransitAndCommitField As Boolean
        
        Private returnTransitAndCommitFieldSpecified As Boolean
        
        Private requestedShipmentField As RequestedShipment
        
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
        
        Public Property ReturnTransitAndCommit() As Boolean
            Get
                Return Me.returnTransitAndCommitField
            End Get
            Set
                Me.returnTransitAndCommitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnTransitAndCommitSpecified() As Boolean
            Get
                Return Me.returnTransitAndCommitFieldSpecified
            End Get
            Set
                Me.returnTransitAndCommitFieldSpecified = value
            End Set
        End Property
        
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RequestedShipment
        Inherits Object
        
        Private shipTimestampField As Date
        
        Private shipTimestampFieldSpecified As Boolean
        
        Private dropoffTypeField As DropoffType
        
        Private dropoffTypeFieldSpecified As Boolean
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        Private shipperField As Party
        
        Private recipientField As Party
        
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested
        
        Private rateRequestTypesField() As RateRequestType
        
        Private packageCountField As String
        
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>  _
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class Party
        Inherits Object
        
        Private addressField As Address
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class Money
        Inherits Object
        
        Private currencyField As String
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class ShipmentSpecialServicesRequested
        Inherits Object
        
        Private specialServiceTypesField() As ShipmentSpecialServiceType
        
        Private codDetailField As CodDetail
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class PackageSpecialServicesRequested
        Inherits Object
        
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        Private codDetailField As CodDetail
        
        Private signatureOptionDetailField As SignatureOptionDetail
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class SignatureOptionDetail
        Inherits Object
        
        Private optionTypeField As SignatureOptionType
        
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                Me.optionTypeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RequestedPackageLineItem
        Inherits Object
        
        Private sequenceNumberField As String
        
        Private groupPackageCountField As String
        
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
            End Set
        End Property
        
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class Dimensions
        Inherits Object
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        Private unitsFieldSpecified As Boolean
        
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://fedex.com/ws/rate/v13", IsNullable:=false)>  _
    Partial Public Class RateReply
        Inherits Object
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private rateReplyDetailsField() As RateReplyDetail
        
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("RateReplyDetails")>  _
        Public Property RateReplyDetails() As RateReplyDetail()
            Get
                Return Me.rateReplyDetailsField
            End Get
            Set
                Me.rateReplyDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class Notification
        Inherits Object
        
        Private messageField As String
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RateReplyDetail
        Inherits Object
        
        Private ratedShipmentDetailsField() As RatedShipmentDetail
        
        <System.Xml.Serialization.XmlElementAttribute("RatedShipmentDetails")>  _
        Public Property RatedShipmentDetails() As RatedShipmentDetail()
            Get
                Return Me.ratedShipmentDetailsField
            End Get
            Set
                Me.ratedShipmentDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RatedShipmentDetail
        Inherits Object
        
        Private shipmentRateDetailField As ShipmentRateDetail
        
        Public Property ShipmentRateDetail() As ShipmentRateDetail
            Get
                Return Me.shipmentRateDetailField
            End Get
            Set
                Me.shipmentRateDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class ShipmentRateDetail
        Inherits Object
        
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private totalBaseChargeField As Money
        
        Private freightDiscountsField() As RateDiscount
        
        Private surchargesField() As Surcharge
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class RateDiscount
        Inherits Object
        
        Private rateDiscountTypeField As RateDiscountType
        
        Private rateDiscountTypeFieldSpecified As Boolean
        
        Private amountField As Money
        
        Public Property RateDiscountType() As RateDiscountType
            Get
                Return Me.rateDiscountTypeField
            End Get
            Set
                Me.rateDiscountTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateDiscountTypeSpecified() As Boolean
            Get
                Return Me.rateDiscountTypeFieldSpecified
            End Get
            Set
                Me.rateDiscountTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Partial Public Class Surcharge
        Inherits Object
        
        Private surchargeTypeField As SurchargeType
        
        Private surchargeTypeFieldSpecified As Boolean
        
        Private amountField As Money
        
        Public Property SurchargeType() As SurchargeType
            Get
                Return Me.surchargeTypeField
            End Get
            Set
                Me.surchargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurchargeTypeSpecified() As Boolean
            Get
                Return Me.surchargeTypeFieldSpecified
            End Get
            Set
                Me.surchargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum NotificationSeverityType
        
        [ERROR]
        
        FAILURE
        
        NOTE
        
        SUCCESS
        
        WARNING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum DropoffType
        
        REGULAR_PICKUP
        
        REQUEST_COURIER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum ServiceType
        
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        FEDEX_1_DAY_FREIGHT
        
        FEDEX_2_DAY
        
        FEDEX_2_DAY_AM
        
        FEDEX_2_DAY_FREIGHT
        
        FEDEX_3_DAY_FREIGHT
        
        FEDEX_EXPRESS_SAVER
        
        FEDEX_GROUND
        
        FIRST_OVERNIGHT
        
        GROUND_HOME_DELIVERY
        
        INTERNATIONAL_ECONOMY
        
        INTERNATIONAL_ECONOMY_FREIGHT
        
        INTERNATIONAL_FIRST
        
        INTERNATIONAL_PRIORITY
        
        INTERNATIONAL_PRIORITY_FREIGHT
        
        PRIORITY_OVERNIGHT
        
        SMART_POST
        
        STANDARD_OVERNIGHT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum PackagingType
        
        FEDEX_BOX
        
        FEDEX_ENVELOPE
        
        FEDEX_PAK
        
        FEDEX_TUBE
        
        YOUR_PACKAGING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum RateRequestType
        
        LIST
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum ShipmentSpecialServiceType
        
        COD
        
        SATURDAY_DELIVERY
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum PackageSpecialServiceType
        
        COD
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum SignatureOptionType
        
        ADULT
        
        DIRECT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum CodCollectionType
        
        GUARANTEED_FUNDS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum WeightUnits
        
        KG
        
        LB
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum LinearUnits
        
        CM
        
        [IN]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum ReturnedRateType
        
        PAYOR_ACCOUNT_PACKAGE
        
        PAYOR_ACCOUNT_SHIPMENT
        
        PAYOR_LIST_PACKAGE
        
        PAYOR_LIST_SHIPMENT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum RateDiscountType
        
        BONUS
        
        EARNED
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Enum SurchargeType
        
        FUEL
        
        RESIDENTIAL_DELIVERY
    End Enum
    
End Namespace
