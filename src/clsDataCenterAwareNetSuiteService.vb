''' <summary>
''' Sets the configured URL first so the data center lookup has an endpoint to call, then moves that
''' URL's path and query onto the web services domain returned for the account.
''' </summary>
Public Class clsDataCenterAwareNetSuiteService
    Inherits com.netsuite.webservices.NetSuiteService
    Public Sub New(ByVal strAccount As String)
        Dim myUri As New Uri(g_strNetSuiteURL)
        Me.Url = myUri.ToString

        Dim myUris As com.netsuite.webservices.DataCenterUrls = getDataCenterUrls(strAccount).dataCenterUrls
        Dim newUri As New Uri(myUris.webservicesDomain + myUri.PathAndQuery)
        Me.Url = newUri.ToString
    End Sub
End Class
