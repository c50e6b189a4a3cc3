Imports System.Net
Imports System.Security.Cryptography.X509Certificates

Public NotInheritable Class ServiceCertificatePolicy
    Implements ICertificatePolicy

    Public Function CheckValidationResult(ByVal srvPoint As ServicePoint, ByVal certificate As X509Certificate, ByVal request As WebRequest, ByVal certificateProblem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult
        ' Accept the server certificate only when the framework reported no problem (code 0).
        Return certificateProblem = 0
    End Function
End Class
