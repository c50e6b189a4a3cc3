' The tables behind these lookups hide the program's own strings from a reader; they are not part of
' this code. Each lookup answers String.Empty.

''' <summary>
''' Hidden-string lookup used by the main window and the registration screen.
''' </summary>
Public Class l
    Public Shared Function dw(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class

''' <summary>
''' Hidden-string lookup used by the UPS account screen.
''' </summary>
Public Class StringTable
    Public Shared Function Lookup(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class

''' <summary>
''' Hidden-string lookup used by the FedEx web reference.
''' </summary>
Public Class EncodedStrings
    Public Shared Function Decode(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class
