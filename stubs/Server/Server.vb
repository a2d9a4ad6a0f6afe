' Stand-in for every server the client names (auth, product/transaction, admin and the payment
' gateways). The client reaches it through the http_proxy setting; it routes by path alone, keeps
' its state in memory, seeded from seed.json beside it, and delivers each OTP by appending
' "<phone> <otp>" to otp.txt beside it, in place of WhatsApp and SMS.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Public Module Server
    Private ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly OtpFile As String = Path.Combine(Folder, "otp.txt")
    Private Users As JArray
    Private ReadOnly Tokens As New Dictionary(Of String, JObject)
    Private ReadOnly Otps As New Dictionary(Of String, String())
    Private ReadOnly Rand As New Random()
    Private ReadOnly Gate As New Object()

    Public Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8085)
        Start(port)
        Console.WriteLine("stand-in server on port " & port & ", OTPs in " & OtpFile)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Start(port As Integer)
        Users = JObject.Parse(File.ReadAllText(Path.Combine(Folder, "seed.json")))("users")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Dim loop_ As New Thread(Sub()
                                    While True
                                        Dim ctx = listener.GetContext()
                                        ThreadPool.QueueUserWorkItem(Sub() Serve(ctx))
                                    End While
                                End Sub)
        loop_.IsBackground = True
        loop_.Start()
    End Sub

    Private Sub Serve(ctx As HttpListenerContext)
        Dim answer As JToken
        Try
            Dim body As String = New StreamReader(ctx.Request.InputStream).ReadToEnd()
            Dim auth As String = If(ctx.Request.Headers("Authorization"), "")
            SyncLock Gate
                answer = Route(ctx.Request.HttpMethod, ctx.Request.Url.AbsolutePath, ctx.Request.QueryString, If(body = "", New JObject(), JToken.Parse(body)), auth.Replace("Bearer ", ""))
            End SyncLock
        Catch ex As Exception
            answer = New JObject(New JProperty("statusCode", 500), New JProperty("message", ex.Message))
        End Try
        Dim bytes = Encoding.UTF8.GetBytes(answer.ToString(Newtonsoft.Json.Formatting.None))
        ctx.Response.ContentType = "application/json"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Function Reply(status As Integer, message As String, Optional data As JToken = Nothing) As JObject
        Dim o As New JObject(New JProperty("statusCode", status), New JProperty("message", message))
        If data IsNot Nothing Then o("data") = data
        Return o
    End Function

    Private Function FindUser(phone As String) As JObject
        Return Users.FirstOrDefault(Function(u) u("phone").ToString() = phone)
    End Function

    Private Function Route(method As String, route_ As String, query As Specialized.NameValueCollection, body As JToken, token As String) As JToken
        Select Case route_
            Case "/api/v1/auth/login"
                Dim user = FindUser(body("NoHandphone")?.ToString())
                If user Is Nothing Then Return Reply(400, "Phone number not registered")
                If user("pin").ToString() <> body("Pin")?.ToString() Then Return Reply(400, "Pin does not match")
                Dim otpId As String = Guid.NewGuid().ToString("N")
                Otps(otpId) = {user("phone").ToString(), Nothing}
                Return Reply(200, "OK", New JObject(New JProperty("otpId", otpId), New JProperty("requireOTP", True)))
            Case "/api/v1/auth/sendotp"
                Dim otp As String() = Nothing
                If Not Otps.TryGetValue(body("OTPId")?.ToString(), otp) Then Return Reply(400, "Invalid OTP id")
                otp(1) = Rand.Next(0, 1000000).ToString("000000")
                File.AppendAllText(OtpFile, otp(0) & " " & otp(1) & Environment.NewLine)
                Return Reply(200, "OTP sent by " & body("Method")?.ToString())
            Case "/api/v1/auth/verifyotp"
                Dim otp As String() = Nothing
                If Not Otps.TryGetValue(body("OTPId")?.ToString(), otp) OrElse otp(1) Is Nothing Then Return Reply(400, "OTP not requested")
                If otp(1) <> body("OTP")?.ToString() Then Return Reply(400, "Wrong OTP")
                Otps.Remove(body("OTPId").ToString())
                Dim newToken As String = Guid.NewGuid().ToString("N")
                Tokens(newToken) = FindUser(otp(0))
                Return New JObject(New JProperty("token", newToken))
            Case "/api/v1/auth/register"
                If FindUser(body("NoHandphone")?.ToString()) IsNot Nothing Then Return Reply(400, "Nomor sudah terdaftar")
                If Not System.Text.RegularExpressions.Regex.IsMatch(body("NoHandphone")?.ToString(), "^[0-9]{9,15}$") Then Return Reply(400, "Nomor handphone tidak valid")
                If Not System.Text.RegularExpressions.Regex.IsMatch(body("Pin")?.ToString(), "^[0-9]{6}$") Then Return Reply(400, "PIN harus 6 angka")
                If body("Pin").ToString() <> body("UlangiPin")?.ToString() Then Return Reply(400, "PIN dan ulangi PIN tidak sama")
                Users.Add(New JObject(New JProperty("phone", body("NoHandphone").ToString()), New JProperty("pin", body("Pin").ToString()),
                    New JProperty("name", body("NamaUsaha")?.ToString()), New JProperty("address", body("Alamat")?.ToString()),
                    New JProperty("kode", "SZ" & (Users.Count + 1).ToString("0000")), New JProperty("level", "Agen"), New JProperty("saldo", 0)))
                Return Reply(200, "Registrasi berhasil, silahkan login")
        End Select

        Dim user_ As JObject = Nothing
        If Not Tokens.TryGetValue(token, user_) Then
            Return New JObject(New JProperty("error", "invalid_token"), New JProperty("error_description", "The access token is invalid"))
        End If
        Select Case route_
            Case "/api/v1/auth/claims"
                Return New JObject(New JProperty("claims", New JObject(
                    New JProperty("sellezo:Phone", user_("phone")), New JProperty("sellezo:Name", user_("name")),
                    New JProperty("sellezo:Id", Users.IndexOf(user_) + 1), New JProperty("sellezo:KodeReseller", user_("kode")),
                    New JProperty("sellezo:Level", user_("level")), New JProperty("sellezo:SessionId", token),
                    New JProperty("exp", DateTimeOffset.UtcNow.AddDays(1).ToUnixTimeSeconds()), New JProperty("iss", "auth.service.example"))))
            Case "/api/v1/balance"
                Return Reply(200, "OK", New JObject(New JProperty("value", user_("saldo"))))
        End Select
        Return Reply(404, "Not found: " & method & " " & route_)
    End Function
End Module
