' WebApiCall: the e-file partner's web API (sign-in, account, session, landing pages, filings) over JSON.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web.Script.Serialization

Namespace ViewModel
    ''' <summary>
    ''' The shared fields hold the sign-in state. Login and GetToken fill them, and LandingPage,
    ''' RefreshToken, SubmitForms, FilingStatus and every request header read them. A successful
    ''' Login must therefore come before these calls.
    ''' </summary>
    Public NotInheritable Class WebApiCall
        ''' <summary>
        ''' A single serializer writes request bodies and parses answers. JSON objects come back as
        ''' Dictionary(Of String, Object), which is what Post casts to.
        ''' </summary>
        Private Shared ReadOnly Json As New JavaScriptSerializer()
        ''' <summary>
        ''' Set only when Login succeeds. LandingPage posts to this address.
        ''' </summary>
        Private Shared _baseUrl As String
        ''' <summary>
        ''' Set by GetToken and by a successful Login. RefreshToken, SubmitForms and FilingStatus
        ''' send it as the bearer token.
        ''' </summary>
        Private Shared _accessToken As String
        ''' <summary>
        ''' Set by Login and RefreshToken. Send adds it as a "Session" header whenever it is not
        ''' Nothing, and a new TokenRequestBody copies it.
        ''' </summary>
        Private Shared _sessionToken As String

        ''' <summary>
        ''' True after a refused refresh, and False after a successful Login or refresh.
        ''' </summary>
        Friend Shared Property SessionExpired As Boolean

        ''' <summary>
        ''' The body carries only the three request properties and no token. When the answer has no
        ''' "access_token", the result is an empty string and the token stored earlier is kept.
        ''' </summary>
        Public Shared Function GetToken(request As WebApiCall.AuthorizationRequest, baseUrl As String, partnerSite As String) As String
            Dim answer = Post(baseUrl, "connect/token", New With {request.ClientId, request.Secret, request.Scope}, Nothing)
            If Not answer.ContainsKey("access_token") Then Return String.Empty
            _accessToken = answer("access_token").ToString()
            Return _accessToken
        End Function

        ''' <summary>
        ''' Posts to the address stored by Login, not to a parameter. Returns the answer's "Url"
        ''' member, and a missing member throws KeyNotFoundException.
        ''' </summary>
        Public Shared Function LandingPage(sitePartner As String, token As String, path As String, sessionToken As Object) As Object
            Return Post(_baseUrl, "api/landing", New With {.Site = sitePartner, .Path = path, .SessionToken = sessionToken}, token)("Url")
        End Function

        ''' <summary>
        ''' State is stored only when the answer has a "SessionToken". "Message" is returned in
        ''' either case, so the caller has to read the text to tell success from refusal.
        ''' </summary>
        Public Shared Function Login(apisite As String, clientsite As String, usertoken As String, email As String, password As String, softwarekey As String) As String
            Dim answer = Post(apisite, "api/account/login", New With {.Email = email, .Password = password, .ProductKey = softwarekey, .Site = clientsite}, usertoken)
            If answer.ContainsKey("SessionToken") Then
                _baseUrl = apisite
                _accessToken = usertoken
                _sessionToken = answer("SessionToken").ToString()
                SessionExpired = False
            End If
            Return answer("Message").ToString()
        End Function

        ''' <summary>Opens a web page or a local file with the desktop's default program; a missing local file, or no program
        ''' to open it with, gets a message with the address.</summary>
        Public Shared Sub OpenSite(supportSite As String)
            ' Text with ":/" is treated as a web address and "mailto:" as mail. Anything else must
            ' be an existing local file, or a message is shown and no process starts.
            If Not supportSite.Contains(":/") AndAlso Not supportSite.StartsWith("mailto:", StringComparison.OrdinalIgnoreCase) AndAlso Not IO.File.Exists(supportSite) Then
                MsgBox("The file " & supportSite & " was not found.", MsgBoxStyle.Exclamation, "Open File")
                Return
            End If
            Try
                ' UseShellExecute lets the shell choose the program registered for the address or
                ' file type.
                Process.Start(New ProcessStartInfo(supportSite) With {.UseShellExecute = True})
            Catch ex As ComponentModel.Win32Exception
                MsgBox("Cannot open default browser. Please visit following link." & vbCrLf & supportSite, MsgBoxStyle.ApplicationModal)
            End Try
        End Sub

        ''' <summary>
        ''' Uses the stored access token, while the session to renew comes from the body. On refusal
        ''' it marks the session expired and returns the server's message. On success it replaces
        ''' the stored session and returns an empty string.
        ''' </summary>
        Public Shared Function RefreshToken(body As WebApiCall.TokenRequestBody, baseUrl As String, partnerSite As String) As String
            Dim answer = Post(baseUrl, "api/session/refresh", body, _accessToken)
            If Not answer.ContainsKey("SessionToken") Then
                SessionExpired = True
                Return answer("Message").ToString()
            End If
            _sessionToken = answer("SessionToken").ToString()
            SessionExpired = False
            Return String.Empty
        End Function

        Public Shared Function RegisterNewUser(baseUrl As String, sitePartner As String, token As String, email As String, productKey As String, password As String, firstName As String, lastName As String, company As String) As Object
            ' Returns the parsed answer as is, without the dictionary cast that Post applies.
            Return Send(baseUrl, "api/account/register", New With {.Site = sitePartner, .Email = email, .ProductKey = productKey, .Password = password, .FirstName = firstName, .LastName = lastName, .Company = company}, token)
        End Function

        ''' <summary>
        ''' Nothing until a Login or refresh succeeds.
        ''' </summary>
        Public Shared ReadOnly Property SessionToken As Object
            Get
                Return _sessionToken
            End Get
        End Property

        Public Shared Function VerifyUserAccount(baseUrl As String, sitePartner As String, email As String, productKey As String) As String
            ' Sent with no bearer token. Returns the "Result" member as text.
            Return Post(baseUrl, "api/account/verify", New With {.Email = email, .ProductKey = productKey, .Site = sitePartner}, Nothing)("Result").ToString()
        End Function

        ''' <summary>Sends forms of one type for filing; returns the partner's filing ids in order.</summary>
        Friend Shared Function SubmitForms(baseUrl As String, formType As String, forms As List(Of Object)) As List(Of Integer)
            ' The body carries the stored session, and the request uses the stored access token.
            Dim answer = Post(baseUrl, "api/filings", New With {.SessionToken = _sessionToken, .FormType = formType, .Forms = forms}, _accessToken)
            ' An answer without "Ids" becomes an InvalidOperationException that carries the
            ' server's message.
            If Not answer.ContainsKey("Ids") Then Throw New InvalidOperationException(answer("Message").ToString())
            Dim ids As New List(Of Integer)
            ' Ids are converted with CInt and kept in the order the answer lists them.
            For Each id In CType(answer("Ids"), IEnumerable)
                ids.Add(CInt(id))
            Next
            Return ids
        End Function

        Friend Shared Function FilingStatus(baseUrl As String, id As Integer) As String
            ' A Nothing body makes Send issue a GET.
            Dim answer = Send(baseUrl, "api/filings/" & id, Nothing, _accessToken)
            Return CType(answer, Dictionary(Of String, Object))("Status").ToString()
        End Function

        Private Shared Function Post(baseUrl As String, path As String, body As Object, token As String) As Dictionary(Of String, Object)
            ' Throws InvalidCastException when the answer is not a JSON object.
            Return CType(Send(baseUrl, path, body, token), Dictionary(Of String, Object))
        End Function

        Private Shared Function Send(baseUrl As String, path As String, body As Object, token As String) As Object
            ' A new WebClient per call, so no headers carry over from one request to the next.
            Using client As New WebClient()
                client.Encoding = Encoding.UTF8
                client.Headers(HttpRequestHeader.ContentType) = "application/json"
                ' The Authorization header is sent only when a non-empty token is given.
                If Not String.IsNullOrEmpty(token) Then client.Headers(HttpRequestHeader.Authorization) = "Bearer " & token
                If _sessionToken IsNot Nothing Then client.Headers("Session") = _sessionToken
                ' Trimming the slash gives one separator whether or not baseUrl ends in "/".
                Dim url As String = baseUrl.TrimEnd("/"c) & "/" & path
                Dim text As String
                Try
                    ' With no body the request is a GET. Otherwise the body is serialized and
                    ' posted as JSON.
                    text = If(body Is Nothing, client.DownloadString(url), client.UploadString(url, Json.Serialize(body)))
                Catch ex As WebException When ex.Response IsNot Nothing
                    text = New StreamReader(ex.Response.GetResponseStream()).ReadToEnd()
                End Try
                Return Json.DeserializeObject(text)
            End Using
        End Function

        Public Class AuthorizationRequest
            Public Property ClientId As String

            Public Property Scope As String

            Public Property Secret As String
        End Class

        Public Class TokenRequestBody
            ''' <summary>
            ''' The default is copied from the stored session when the object is created, so New
            ''' TokenRequestBody() asks to renew the current session.
            ''' </summary>
            Public Property SessionToken As String = _sessionToken
        End Class
    End Class
End Namespace
