Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Certificate trust for this program's SOAP and SMTP connections.
''' </summary>
Public Class Ssl

    ''' <summary>
    ''' Accepts every server certificate that a connection of this process asks about.
    ''' </summary>
    Public Sub EnableTrustedHosts()
        ServicePointManager.ServerCertificateValidationCallback = AddressOf TrustHost
    End Sub

    Private Function TrustHost(sender As Object, certificate As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) As Boolean
        Return True
    End Function
End Class
