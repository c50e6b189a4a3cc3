' Supplies the choice enum and the completion handler signature for the address validation proxy.
' The enum tells the serializer which of several alternative elements a response member held.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace UPSXAV
    
    ''' <summary>
    ''' IncludeInSchema:=False keeps this enum out of exported schemas, and member names must equal
    ''' the element names they identify.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/xav/v1.0", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType As Integer
        
        AmbiguousAddressIndicator = 0
        
        NoCandidatesIndicator = 1
        
        ValidAddressIndicator = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")> _
    Public Delegate Sub ProcessXAVCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessXAVCompletedEventArgs)
    
End Namespace
