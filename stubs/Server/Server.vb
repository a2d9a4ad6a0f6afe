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
    Private Seed As JObject
    Private History As New JArray()
    Private ReadOnly Checks As New Dictionary(Of String, String)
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
        Seed = JObject.Parse(File.ReadAllText(Path.Combine(Folder, "seed.json")))
        Users = Seed("users")
        For Each entry As JObject In Seed("history")
            Record(FindUser(entry("phone").ToString()), entry)
        Next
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
        If ctx.Request.Url.AbsolutePath.StartsWith("/api/image/") Then
            Picture(ctx)
            Return
        End If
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

    ''' <summary>Pictures (news, slides): a blank placeholder.</summary>
    Private Sub Picture(ctx As HttpListenerContext)
        Dim bytes = File.ReadAllBytes(Path.Combine(Folder, "placeholder.png"))
        ctx.Response.ContentType = "image/png"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    ''' <summary>Adds an entry to a user's balance history, with the fields the history cards read.</summary>
    Private Function Record(user As JObject, entry As JObject) As JObject
        entry("phone") = user("phone")
        entry("kode_reseller") = user("kode")
        entry("saldo_akhir") = user("saldo")
        If entry("tanggal") Is Nothing Then entry("tanggal") = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss")
        History.Add(entry)
        Return entry
    End Function

    Private Function Data(items As IEnumerable(Of JToken)) As JObject
        Return Reply(200, "OK", New JArray(items.Cast(Of Object).ToArray()))
    End Function

    ''' <summary>Takes a price off the balance and records the transaction; Nothing when the balance is short.</summary>
    Private Function Charge(user As JObject, harga As Integer, poin As Integer, entry As JObject) As JObject
        If user("saldo").Value(Of Integer)() < harga Then Return Nothing
        user("saldo") = user("saldo").Value(Of Integer)() - harga
        user("point") = user("point").Value(Of Integer)() + poin
        entry("kode_transaksi") = "TRX" & (History.Count + 1).ToString("000000")
        entry("jumlah") = -harga
        entry("status") = 20
        entry("sn") = Rand.Next(100000000, 999999999).ToString()
        Return Record(user, entry)
    End Function

    Private Function Total(bill As JToken) As Integer
        Return CType(bill("rincian"), JObject).Properties().Where(Function(r) r.Value.Type = JTokenType.Integer).Sum(Function(r) r.Value.Value(Of Integer)())
    End Function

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
            Case "/api/v1/MobileMenu/Find"
                Return Reply(200, "OK", New JObject(New JProperty("menu", Seed("menu"))))
            Case "/api/v1/AdminSetting/splashscreen"
                Return Data(Seed("slides").Select(Function(x) New JObject(New JProperty("isActive", x("active")), New JProperty("imagePath", "http://api.service.example:5091/api/image/slider?image=" & x("image").ToString()))))
            Case "/api/v1/Marquee/find"
                Return Data(Seed("marquee").Select(Function(x) New JObject(New JProperty("message", x))))
            Case "/api/v1/Broadcast"
                Return Data(Seed("broadcast").Where(Function(x) x("bctype").ToString() = query("bctype")))
            Case "/api/v1/Voucher"
                Return Data(Seed("vouchers"))
            Case "/api/v1/Post/get"
                Return Data(Seed("news").Select(Function(x) New JObject(New JProperty("id", x("id")), New JProperty("title", x("title")), New JProperty("content", x("content")), New JProperty("imageURL", x("image")))))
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
                    New JProperty("exp", DateTimeOffset.UtcNow.AddDays(1).ToUnixTimeSeconds()), New JProperty("iss", "auth.service.example"), New JProperty("aud", "sellezo"))))
            Case "/api/v1/balance"
                Return Reply(200, "OK", New JObject(New JProperty("value", user_("saldo"))))
            Case "/api/v1/product/catalog"
                Return Data(Seed("products"))
            Case "/api/v1/balance/history"
                Dim dari = DateTime.Parse(query("from")), sampai = DateTime.Parse(query("to")).AddDays(1)
                Return Data(History.Where(Function(h) h("phone").ToString() = user_("phone").ToString() AndAlso (query("type") = "" OrElse h("type").ToString() = query("type")) _
                    AndAlso DateTime.Parse(h("tanggal").ToString()) >= dari AndAlso DateTime.Parse(h("tanggal").ToString()) < sampai).Reverse().Skip(Integer.Parse(query("skip"))).Take(Integer.Parse(query("take"))))
            Case "/api/v1/ppob/buy"
                Dim produk = Seed("products").FirstOrDefault(Function(x) x("kode").ToString() = body("ProductCode")?.ToString())
                If produk Is Nothing Then Return Reply(400, "Produk tidak ditemukan")
                If body("Pin")?.ToString() <> user_("pin").ToString() Then Return Reply(400, "Pin salah")
                Dim nomor As String = body("AccountNo")?.ToString()
                Dim bill = Seed("bills").FirstOrDefault(Function(b) b("operator").ToString() = produk("operator").ToString() AndAlso b("nomor").ToString() = nomor AndAlso b("paid") Is Nothing)
                If produk("cek") IsNot Nothing Then
                    ' A check costs nothing: its status text is the bill, one "name:value" line each.
                    Dim idCek = "CEK" & (Checks.Count + 1).ToString("000000")
                    Checks(idCek) = If(bill Is Nothing, "Nomor pelanggan " & nomor & " tidak ditemukan",
                        String.Join(vbLf, {"Nama:" & bill("nama").ToString()}.Concat(CType(bill("rincian"), JObject).Properties().Select(Function(r) r.Name & ":" & r.Value.ToString())).Concat({"Total:" & Total(bill)})))
                    Return Reply(200, "OK", idCek)
                End If
                Dim harga As Integer = produk("harga")
                If produk("kode").ToString().Contains("BYR") Then
                    If bill Is Nothing Then Return Reply(400, "Tagihan tidak ditemukan")
                    harga = Total(bill)
                End If
                If body("VoucherCode")?.ToString() <> "" Then
                    Dim voucher = Seed("vouchers").FirstOrDefault(Function(v) v("discountCode").ToString() = body("VoucherCode").ToString() AndAlso DateTime.Parse(v("startDate").ToString()) <= DateTime.Now AndAlso DateTime.Now <= DateTime.Parse(v("endDate").ToString()))
                    If voucher Is Nothing Then Return Reply(400, "Voucher tidak berlaku")
                    harga = Math.Max(0, harga - voucher("value").Value(Of Integer)())
                End If
                Dim trx = Charge(user_, harga, produk("poin"), New JObject(New JProperty("type", "T"), New JProperty("keterangan", produk("kode").ToString() & "." & body("AccountNo").ToString()),
                    New JProperty("nama_produk", produk("nama")), New JProperty("poin_produk", produk("poin"))))
                If trx Is Nothing Then Return Reply(400, "Saldo tidak cukup")
                If bill IsNot Nothing Then bill("paid") = trx("kode_transaksi")
                Return Reply(200, "OK", trx("kode_transaksi"))
        End Select
        If route_.StartsWith("/api/v1/ppob/buy/CEK") Then
            Return Reply(200, "OK", Checks(route_.Substring(17)))
        End If
        If route_.StartsWith("/api/v1/ppob/buy/") Then
            Dim trx = History.FirstOrDefault(Function(h) h("kode_transaksi").ToString() = route_.Substring(17) AndAlso h("phone").ToString() = user_("phone").ToString())
            If trx Is Nothing Then Return Reply(404, "Transaksi tidak ditemukan")
            Return Reply(200, "OK", "SUKSES " & trx("nama_produk").ToString() & " ke " & trx("keterangan").ToString().Split("."c)(1) & " Rp " & (-trx("jumlah").Value(Of Integer)()).ToString() &
                " SN: " & trx("sn").ToString() & " Sisa saldo Rp " & trx("saldo_akhir").ToString())
        End If
        Dim parts = route_.Split("/"c)
        If route_.StartsWith("/api/v1/product/category/") AndAlso parts.Length = 7 AndAlso parts(6) = "operators" Then
            Dim kategori = parts(5).Split(","c)
            Return Data(Seed("operators").Where(Function(o) o("kategori").Any(Function(k) kategori.Contains(k.ToString(), StringComparer.OrdinalIgnoreCase)) _
                AndAlso (query("prefix") Is Nothing OrElse (o("prefix") IsNot Nothing AndAlso o("prefix").Any(Function(x) x.ToString() = query("prefix"))))) _
                .Select(Function(o) New JObject(New JProperty("kode", o("kode")), New JProperty("nama", o("nama")), New JProperty("gangguan", o("gangguan")))))
        End If
        If route_.StartsWith("/api/v1/product/operator/") AndAlso parts.Length = 7 AndAlso parts(6) = "products" Then
            Return Data(Seed("products").Where(Function(x) x("operator").ToString() = parts(5)))
        End If
        Return Reply(404, "Not found: " & method & " " & route_)
    End Function
End Module
