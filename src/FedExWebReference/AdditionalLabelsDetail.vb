' Holds one XML-serialized extra-label entry: a label kind and a count. The kind is an
' enumeration, so it always has a value, and a paired flag decides whether the serializer writes
' it at all.
Option Strict Off
Option Explicit On

Namespace FedExWebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class AdditionalLabelsDetail
        
        Private typeField As AdditionalLabelsType
        
        ''' <summary>
        ''' While this is False, XmlSerializer leaves the Type element out entirely. Callers must
        ''' set TypeSpecified to True after setting Type.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private countField As String
        
        Public Property Type() As AdditionalLabelsType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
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
        ''' The count is held as a String. DataType marks the element as XML Schema
        ''' nonNegativeInteger, so it should hold a digit string such as "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
End Namespace
