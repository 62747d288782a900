' WebApiCall: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class WebApiCall
        Public Shared Function GetToken(arg1 As WebApiCall.AuthorizationRequest, arg2 As String, arg3 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function LandingPage(sitePartner As String, token As String, arg3 As String, sessionToken As Object) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared Function Login(apisite As String, clientsite As String, usertoken As String, email As String, password As String, softwarekey As String) As String
            Throw New NotImplementedException()
        End Function

        ''' <summary>Opens a web page or a local file with the desktop's default program; a missing local file gets a message.</summary>
        Public Shared Sub OpenSite(supportSite As String)
            If Not supportSite.Contains(":/") AndAlso Not supportSite.StartsWith("mailto:", StringComparison.OrdinalIgnoreCase) AndAlso Not IO.File.Exists(supportSite) Then
                MsgBox("The file " & supportSite & " was not found.", MsgBoxStyle.Exclamation, "Open File")
                Return
            End If
            Process.Start(New ProcessStartInfo(supportSite) With {.UseShellExecute = True})
        End Sub

        Public Shared Function RefreshToken(body As WebApiCall.TokenRequestBody, baseUrl As String, partnerSite As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function RegisterNewUser(arg1 As String, arg2 As String, arg3 As String, arg4 As String, arg5 As String, arg6 As String, arg7 As String, arg8 As String, arg9 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared ReadOnly Property SessionToken As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Function VerifyUserAccount(baseUrl As String, sitePartner As String, email As String, productKey As String) As String
            Throw New NotImplementedException()
        End Function

        Public Class AuthorizationRequest
            Public Property ClientId As String

            Public Property Scope As String

            Public Property Secret As String
        End Class

        Public Class TokenRequestBody
        End Class
    End Class
End Namespace
