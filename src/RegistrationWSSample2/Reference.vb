' Declares the handler signatures for the two asynchronous completion events of the registration
' service proxy, one for account management and one for registration, each receiving the sender
' and its own operation-specific event arguments.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RegistrationWSSample2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ProcessManageAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessManageAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ProcessRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessRegisterCompletedEventArgs)
    
End Namespace
