' Defines the enumerations that the address validation web service proxy uses for response values,
' along with the handler signature for its asynchronous completion event. Each enum carries an
' XmlType attribute with the service namespace, so XmlSerializer matches element text against
' member names. The integer values only order the members locally, because the serializer writes
' and reads enum names rather than numbers. Renaming a member therefore breaks deserialization of
' responses that use the old spelling, and XmlSerializer throws on any value it cannot match.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedexAddress
    
    ''' <summary>
    ''' Describes how the service changed or matched the submitted address; a single result may
    ''' report several of these.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    Public Enum AddressValidationChangeType As Integer
        
        APARTMENT_NUMBER_NOT_FOUND = 0
        
        APARTMENT_NUMBER_REQUIRED = 1
        
        NORMALIZED = 2
        
        REMOVED_DATA = 3
        
        BOX_NUMBER_REQUIRED = 4
        
        NO_CHANGES = 5
        
        MODIFIED_TO_ACHIEVE_MATCH = 6
        
        STREET_RANGE_MATCH = 7
        
        BOX_NUMBER_MATCH = 8
        
        RR_OR_HC_MATCH = 9
        
        CITY_MATCH = 10
        
        POSTAL_CODE_MATCH = 11
        
        RR_OR_HC_BOX_NUMBER_NEEDED = 12
        
        FORMATTED_FOR_COUNTRY = 13
        
        APO_OR_FPO_MATCH = 14
        
        GENERAL_DELIVERY_MATCH = 15
        
        FIELD_TRUNCATED = 16
        
        UNABLE_TO_APPEND_NON_ADDRESS_DATA = 17
        
        ''' <summary>
        ''' Shares its name with a ResidentialStatusType member, which does not clash because each
        ''' enum is its own type.
        ''' </summary>
        INSUFFICIENT_DATA = 18
        
        HOUSE_OR_BOX_NUMBER_NOT_FOUND = 19
        
        POSTAL_CODE_NOT_FOUND = 20
        
        INVALID_COUNTRY = 21
        
        SERVICE_UNAVAILABLE_FOR_ADDRESS = 22
    End Enum
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    Public Enum DeliveryPointValidationType As Integer
        
        CONFIRMED = 0
        
        UNCONFIRMED = 1
        
        UNAVAILABLE = 2
    End Enum
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    Public Enum NotificationSeverityType As Integer
        
        ''' <summary>
        ''' The brackets are needed because Error is a Visual Basic keyword; the serialized name is
        ''' still ERROR.
        ''' </summary>
        [ERROR] = 0
        
        FAILURE = 1
        
        NOTE = 2
        
        SUCCESS = 3
        
        WARNING = 4
    End Enum
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v2"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    Public Enum ResidentialStatusType As Integer
        
        UNDETERMINED = 0
        
        BUSINESS = 1
        
        RESIDENTIAL = 2
        
        INSUFFICIENT_DATA = 3
        
        UNAVAILABLE = 4
        
        NOT_APPLICABLE_TO_COUNTRY = 5
    End Enum
    
    ''' <summary>
    ''' Signature for handlers of the asynchronous address validation call's completion; e carries
    ''' that call's outcome or error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub addressValidationCompletedEventHandler(ByVal sender As Object, ByVal e As addressValidationCompletedEventArgs)
    
End Namespace
