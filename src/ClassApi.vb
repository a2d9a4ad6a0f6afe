' Sends HTTP requests through RestSharp and returns the response body as a string. Each public
' method builds a new RestClient and RestRequest on every call and applies one timeout value.
' Headers come either from a caller's collection or from fixed values plus PublicVar.bearerToken.
' When ssl is True the methods change process-wide ServicePointManager settings, and those
' settings stay in force for later calls, including calls made with ssl False. Failures do not
' propagate: the exception is logged through PublicVar.ErrorLog and its message is returned in
' place of a body, so callers get the same String type for both outcomes.
Imports System.Collections.Specialized
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports RestSharp
Imports System.Net.WebRequestMethods
Imports System.Web

Public Class ClassApi
    Public Event eventLog(infoLog As String, keterangan As String)

    ''' <summary>
    ''' Accepts a server certificate only when SslPolicyErrors is None, so a name mismatch, an
    ''' untrusted chain or a missing certificate makes the TLS handshake fail. Each method called
    ''' with ssl True hooks it in as the global validation callback.
    ''' </summary>
    Public Function ValidateServerCertificate(sender As Object, certification As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Sends a GET with caller-supplied headers and returns the raw body unchanged. Headers are
    ''' copied by position. For a key holding several values, NameValueCollection returns them
    ''' joined by commas, so key X with values 1 and 2 is sent as one header "1,2". The HTTP status
    ''' is not examined, so an error page body is returned just like a success body.
    ''' </summary>
    Public Function KirimGetApi(URL As String, Optional header As NameValueCollection = Nothing, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ' This is a static setting, so it affects every connection in the process, not only this
        ' client.
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ' SecurityProtocol is assigned rather than combined, so after this call only TLS
                ' 1.2 is offered for the rest of the process.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            ' The timeout is in milliseconds, so the default 60000 allows one minute both for the
            ' overall request and for stream reads and writes.
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.GET)

            If header IsNot Nothing Then
                For index As Integer = 0 To header.Count - 1
                    request.AddHeader(header.GetKey(index), header(index))
                Next
            End If
            request.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim response As IRestResponse

            response = client.Execute(request)
            Dim body As String = response.Content

            Return body
        Catch ex As Exception
            PublicVar.ErrorLog("GET | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function
    ''' <summary>
    ''' Posts data as form fields rather than as a raw body, with a fixed mobile-browser User-Agent.
    ''' An empty data string splits into one empty field, so it takes the no-"=" path described
    ''' below. Data of Nothing throws on Split and is likewise returned as the message.
    ''' </summary>
    Public Function KirimPostApi(URL As String, data As String, Optional header As NameValueCollection = Nothing, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestSharp.RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            client.UserAgent = "Mozilla/5.0 (Linux; Android 9; SAMSUNG SM-G960U) AppleWebKit/537.36 (KHTML, like Gecko) SamsungBrowser/10.1 Chrome/71.0.3578.99 Mobile Safari/537.36"
            Dim request As New RestRequest(Method.POST)
            If header IsNot Nothing Then
                For index As Integer = 0 To header.Count - 1
                    request.AddHeader(header.GetKey(index), header(index))
                Next
            End If
            ' Each "&"-joined field is sent, split at its first "=", so "a=b=c" sends field a with
            ' value "b=c". Names and values are decoded after the split: an encoded "%3D" or "%26"
            ' stays inside its value, and a "+" stays a plus sign. With no "=", index 1 throws,
            ' and the catch returns the message.
            For Each field As String In data.Split("&"c)
                Dim pair As String() = field.Split(New Char() {"="c}, 2)
                request.AddParameter(Uri.UnescapeDataString(pair(0)), Uri.UnescapeDataString(pair(1)))
            Next
  
            request.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim response As IRestResponse

            response = client.Execute(request)
            Dim body As String = response.Content

            ' Removes CR LF pairs first, then any lone CR and every tab, while a lone LF is kept.
            ' For example, "a" & vbCrLf & "b" & vbLf & vbTab & "c" becomes "ab" & vbLf & "c".
            Return body.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbTab, "")
        Catch ex As Exception
            PublicVar.ErrorLog("POST | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function
    ''' <summary>
    ''' GET that authenticates with PublicVar.bearerToken, read at call time, so a token changed
    ''' between calls is picked up without recreating anything.
    ''' </summary>
    Public Function KirimGet(URL As String, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.GET)
            request.AddHeader("Authorization", "Bearer " & PublicVar.bearerToken)
            ' The Host header is fixed, whatever host appears in URL.
            request.AddHeader("Host", "api.example")
            request.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim response As IRestResponse

            response = client.Execute(request)
            Dim body As String = response.Content

            Return body
        Catch ex As Exception
            PublicVar.ErrorLog("GET | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function

    ''' <summary>
    ''' Same request shape as KirimGet but without an Authorization header, so only the fixed Host
    ''' header is added.
    ''' </summary>
    Public Function KirimGetFP(URL As String, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.GET)
            request.AddHeader("Host", "api.example")
            request.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim response As IRestResponse

            response = client.Execute(request)
            Dim body As String = response.Content

            Return body
        Catch ex As Exception
            PublicVar.ErrorLog("GET | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function


    ''' <summary>
    ''' Posts data verbatim as a JSON request body with the bearer token. The string is not parsed
    ''' or checked here, so any text reaches the server as given. Unlike the GET methods and
    ''' KirimPostApi, this method sets only the client-level timeouts and leaves request.Timeout at
    ''' its default.
    ''' </summary>
    Public Function KirimPostTRX(URL As String, data As String, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.POST)
            request.AddHeader("Content-Type", "application/json")
            request.AddHeader("Authorization", "Bearer " & PublicVar.bearerToken)
            ' With ParameterType.RequestBody, the first argument is taken as the content type
            ' rather than a field name, and data becomes the whole body.
            request.AddParameter("application/json", data, ParameterType.RequestBody)

            Dim response As RestResponse = client.Execute(request)
            Dim body As String = response.Content

            Return body.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbTab, "")
        Catch ex As Exception
            PublicVar.ErrorLog("POST | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function
    ''' <summary>
    ''' Same as KirimPostTRX but sends the JSON body with the PUT method. The response is stripped
    ''' of CR and tab characters in the same way.
    ''' </summary>
    Public Function Kirimput(URL As String, data As String, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.PUT)
            request.AddHeader("Content-Type", "application/json")
            request.AddHeader("Authorization", "Bearer " & PublicVar.bearerToken)
            request.AddParameter("application/json", data, ParameterType.RequestBody)

            Dim response As RestResponse = client.Execute(request)
            Dim body As String = response.Content

            Return body.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbTab, "")
        Catch ex As Exception
            PublicVar.ErrorLog("POST | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function


    ''' <summary>
    ''' Posts a JSON body without an Authorization header. Instead it sends the fixed Host header
    ''' and an explicit Content-Length taken from data.Length, which is the count of characters in
    ''' the string.
    ''' </summary>
    Public Function KirimPost(URL As String, data As String, Optional ssl As Boolean = False, Optional timeout As Integer = 60000) As String
        ServicePointManager.DefaultConnectionLimit = Integer.MaxValue

        Try
            If ssl = True Then
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                ServicePointManager.Expect100Continue = False
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            End If

            Dim client As New RestClient(URL)
            client.Timeout = timeout
            client.ReadWriteTimeout = timeout
            Dim request As New RestRequest(Method.POST)
            request.AddHeader("Content-Type", "application/json")
            request.AddHeader("Content-Length", data.Length)
            request.AddHeader("Host", "api.example")
            request.AddParameter("application/json", data, ParameterType.RequestBody)

            Dim response As RestResponse = client.Execute(request)
            Dim body As String = response.Content

            Return body.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbTab, "")
        Catch ex As Exception
            PublicVar.ErrorLog("POST | Log Server", ex.Message(), ex.ToString)
            Return ex.Message()
        End Try
    End Function
End Class
