Imports System.Net
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' As an ICertificatePolicy, this decides per request whether the server certificate returned for a
''' web request is accepted.
''' </summary>
Public Class clsMyPolicy
    Implements ICertificatePolicy

    Function CheckValidationResult(ByVal srvPoint As ServicePoint, _
       ByVal certificate As X509Certificate, ByVal request As WebRequest, _
       ByVal certificateProblem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult

        ' Accept the certificate only when no problem was reported.
        Return certificateProblem = 0

    End Function 'CheckValidationResult

End Class
