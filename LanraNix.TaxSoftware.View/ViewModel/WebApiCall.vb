Imports System.Collections.Specialized
Imports System.Net
Imports System.Text

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' Calls of the e-file web service at baseUrl, for the partner's e-file site efileSite.
    ''' </summary>
    Public Class WebApiCall
        Public Class AuthorizationRequest
            Public Property ClientId As String
            Public Property Secret As String
            Public Property Scope As String
        End Class

        ''' <summary>
        ''' A token for RegisterNewUser, or Nothing when the service gives none.
        ''' </summary>
        Public Shared Function GetToken(request As AuthorizationRequest, baseUrl As String, efileSite As String) As String
            Try
                Return Post(baseUrl & "api/token", Nothing, New NameValueCollection From {
                    {"ClientId", request.ClientId}, {"Secret", request.Secret}, {"Scope", request.Scope}, {"Site", efileSite}})
            Catch ex As WebException
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' ValidUser, ValidUserNoPass (an account without a password yet), InValidUser (no
        ''' account) or InactivePartnerProductKey.
        ''' </summary>
        Public Shared Function VerifyUserAccount(baseUrl As String, efileSite As String, email As String, productKey As String) As String
            Using client As New WebClient
                Return client.DownloadString($"{baseUrl}api/users/verify?site={Uri.EscapeDataString(efileSite)}&email={Uri.EscapeDataString(email)}&productKey={Uri.EscapeDataString(productKey)}")
            End Using
        End Function

        ''' <summary>
        ''' "true" when the account was created.
        ''' </summary>
        Public Shared Function RegisterNewUser(baseUrl As String, efileSite As String, token As String, email As String, productKey As String,
                                               password As String, name1 As String, name2 As String, company As String) As String
            Return Post(baseUrl & "api/users", token, New NameValueCollection From {
                {"site", efileSite}, {"email", email}, {"productKey", productKey}, {"password", password},
                {"name1", name1}, {"name2", name2}, {"company", company}})
        End Function

        Private Shared Function Post(url As String, token As String, values As NameValueCollection) As String
            Using client As New WebClient
                If token IsNot Nothing Then client.Headers(HttpRequestHeader.Authorization) = "Bearer " & token
                Return Encoding.UTF8.GetString(client.UploadValues(url, values))
            End Using
        End Function
    End Class
End Namespace
