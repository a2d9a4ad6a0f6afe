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
    Private ReadOnly Topups As New Dictionary(Of String, String)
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
        ' One request a connection: the client's pooled connections never wait on one the listener has dropped.
        ctx.Response.KeepAlive = False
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

    ''' <summary>
    ''' A purchase's answer as the client reads it: an id in data, whose status text (a bill
    ''' check, or the reason of a refusal) /api/v1/ppob/buy/{id} gives back.
    ''' </summary>
    Private Function Status(statusCode As Integer, text As String) As JObject
        Dim id = "CEK" & (Checks.Count + 1).ToString("000000")
        Checks(id) = text
        Return Reply(statusCode, If(statusCode = 200, "OK", text), id)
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
            Case "/api/faspay"
                ' The faspay gateway: the payment page of this Alfamart request.
                Return Reply(200, "OK", New JObject(New JProperty("faspayResponseContent", New JObject(
                    New JProperty("redirect_url", "http://gateway.example:8989/pay/" & query("transid") & "?amount=" & (Integer.Parse(query("amount")) + Integer.Parse(query("charge"))))))))
            Case "/sellezo/linkqu/creatertl/json"
                ' The LinkQu gateway: a payment code at the retail counter, or another code when refused.
                Dim setting = Seed("topup")
                Dim amount As Integer
                If Not Integer.TryParse(body("amount")?.ToString(), amount) OrElse amount < setting("minimum").Value(Of Integer)() Then
                    Return New JObject(New JProperty("response_code", "002"), New JProperty("response_desc", "Nominal minimal " & setting("minimum").ToString()))
                End If
                Return New JObject(New JProperty("response_code", "000"), New JProperty("response_desc", "Bayar di kasir " & body("bank_cd").ToString() & " dengan kode pembayaran"),
                    New JProperty("amount", amount), New JProperty("feeadmin", setting("feeadmin")), New JProperty("feesellezo", setting("feesellezo")),
                    New JProperty("virtual_account", Rand.Next(100000, 999999).ToString() & Rand.Next(100000, 999999).ToString()), New JProperty("reff", body("kd_agen").ToString() & "-" & (Topups.Count + 1).ToString("0000")))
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
            Case "/api/v1/cashback"
                Return Reply(200, "OK", New JObject(New JProperty("totalCashback", user_("cashback"))))
            Case "/api/v1/point"
                Return Reply(200, "OK", New JObject(New JProperty("value", user_("point"))))
            Case "/api/v1/profile"
                Return Reply(200, "OK", New JObject(New JProperty("email", user_("email")), New JProperty("nama", user_("name")), New JProperty("namaPemilik", user_("owner")),
                    New JProperty("kota", user_("city")), New JProperty("statusVerifikasi", user_("verified"))))
            Case "/api/v1/rewards"
                If method = "GET" Then Return Data(Seed("rewards").Where(Function(r) r("name").ToString().ToLower().Contains(If(query("find"), "").ToLower())))
                ' Exchange: the points are taken and the reward waits to be redeemed.
                Dim reward = Seed("rewards").FirstOrDefault(Function(r) r("code").ToString() = body("code")?.ToString())
                If reward Is Nothing Then Return Reply(404, "Reward tidak ditemukan")
                If user_("point").Value(Of Integer)() < reward("points").Value(Of Integer)() Then Return Reply(400, "Poin tidak cukup")
                user_("point") = user_("point").Value(Of Integer)() - reward("points").Value(Of Integer)()
                user_("reward") = reward("code")
                Return Reply(200, "Poin ditukar")
            Case "/api/v1/rewards/redeem"
                If user_("reward")?.ToString() <> body("code")?.ToString() Then Return Reply(400, "Reward belum ditukar")
                user_.Remove("reward")
                Return Reply(200, "Reward diproses")
            Case "/api/v1/komisi/request"
                If body("Pin")?.ToString() <> user_("pin").ToString() Then Return Reply(400, "Pin salah")
                Dim jumlah As Integer = body("Amount")
                If jumlah < 1 OrElse jumlah > user_("cashback").Value(Of Integer)() Then Return Reply(400, "Komisi tidak cukup")
                user_("cashback") = user_("cashback").Value(Of Integer)() - jumlah
                user_("saldo") = user_("saldo").Value(Of Integer)() + jumlah
                Record(user_, New JObject(New JProperty("type", "K"), New JProperty("kode_transaksi", "KMS" & (History.Count + 1).ToString("000000")), New JProperty("keterangan", "KOMISI." & user_("kode").ToString()),
                    New JProperty("jumlah", jumlah), New JProperty("status", 20), New JProperty("sn", "-"), New JProperty("nama_produk", "Tukar komisi"), New JProperty("poin_produk", 0)))
                Return Reply(200, "Komisi ditukar")
            Case "/api/v1/downline"
                If method = "GET" Then Return Data(Users.Where(Function(u) u("upline")?.ToString() = user_("kode").ToString()).Select(Function(u) New JObject(New JProperty("kode", u("kode")), New JProperty("nama", u("name")), New JProperty("saldo", u("saldo")))))
                If FindUser(body("NoHandphone")?.ToString()) IsNot Nothing Then Return Reply(400, "Nomor sudah terdaftar")
                Dim baru As New JObject(New JProperty("phone", body("NoHandphone").ToString()), New JProperty("pin", body("Pin")?.ToString()), New JProperty("name", body("Nama")?.ToString()),
                    New JProperty("address", body("Catatan")?.ToString()), New JProperty("kode", "SZ" & (Users.Count + 1).ToString("0000")), New JProperty("level", "Downline"), New JProperty("saldo", 0),
                    New JProperty("cashback", 0), New JProperty("point", 0), New JProperty("email", ""), New JProperty("owner", body("Nama")?.ToString()), New JProperty("city", body("Catatan")?.ToString()),
                    New JProperty("verified", "Belum"), New JProperty("refcode", "REF" & (Users.Count + 1).ToString()), New JProperty("markup", body("Markup")), New JProperty("upline", user_("kode")))
                Users.Add(baru)
                Return Reply(200, "OK", New JObject(New JProperty("kode", baru("kode"))))
            Case "/api/v1/refcode"
                If method = "GET" Then Return Reply(200, "OK", New JObject(New JProperty("referenceCode", user_("refcode")), New JProperty("markup", user_("markup"))))
                If Users.Any(Function(u) u IsNot user_ AndAlso u("refcode").ToString().ToUpper() = body("ReferenceCode")?.ToString().ToUpper()) Then Return Reply(400, "Kode referral sudah dipakai")
                user_("refcode") = body("ReferenceCode")
                Return Reply(200, "Kode referral diubah")
            Case "/api/v1/defmarkup"
                If body("Markup")?.ToString() = user_("markup").ToString() Then Return Reply(400, "Markup tidak berubah")
                user_("markup") = body("Markup")
                Return Reply(200, "Markup diubah")
            Case "/api/v1/topup/request"
                If body("Pin")?.ToString() <> user_("pin").ToString() Then Return Reply(400, "Pin salah")
                Dim setting = Seed("topup")
                If body("Amount").Value(Of Integer)() < setting("minimum").Value(Of Integer)() Then Return Reply(400, "Nominal minimal " & setting("minimum").ToString())
                Dim idTopup = "TOP" & (Topups.Count + 1).ToString("000000")
                ' The unique code added to the amount lets the transfer be matched to this request.
                Dim total = body("Amount").Value(Of Integer)() + Topups.Count + 1
                Dim rekening = CType(setting("accounts"), JObject)
                Topups(idTopup) = "Silahkan transfer untuk topup saldo " & user_("kode").ToString() & " || Silahkan transfer sebesar Rp. " & total & "(HRS SAMA) ke salah satu rekening:" & vbLf &
                    String.Join("", rekening.Properties().Where(Function(r) r.Name <> "BNI").Select(Function(r) r.Name & " " & r.Value.ToString() & vbLf)) &
                    "BNI " & rekening("BNI").ToString() & " " & setting("holder").ToString() & vbLf & ".Brlaku" & setting("hours").ToString() & "jm"
                Return Reply(200, "OK", idTopup)
            Case "/api/v1/product/catalog"
                Return Data(Seed("products"))
            Case "/api/v1/balance/history"
                Dim dari = DateTime.Parse(query("from")), sampai = DateTime.Parse(query("to")).AddDays(1)
                Return Data(History.Where(Function(h) h("phone").ToString() = user_("phone").ToString() AndAlso (query("type") = "" OrElse h("type").ToString() = query("type")) _
                    AndAlso DateTime.Parse(h("tanggal").ToString()) >= dari AndAlso DateTime.Parse(h("tanggal").ToString()) < sampai).Reverse().Skip(Integer.Parse(query("skip"))).Take(Integer.Parse(query("take"))))
            Case "/api/v1/ppob/buy"
                Dim produk = Seed("products").FirstOrDefault(Function(x) x("kode").ToString() = body("ProductCode")?.ToString())
                If produk Is Nothing Then Return Status(400, "Produk tidak ditemukan")
                If body("Pin")?.ToString() <> user_("pin").ToString() Then Return Status(400, "Pin salah")
                Dim nomor As String = body("AccountNo")?.ToString()
                Dim bill = Seed("bills").FirstOrDefault(Function(b) b("operator").ToString() = produk("operator").ToString() AndAlso b("nomor").ToString() = nomor AndAlso b("paid") Is Nothing)
                If produk("cek") IsNot Nothing Then
                    ' A check costs nothing: its status text is the bill, one "name:value" line each.
                    Return Status(200, If(bill Is Nothing, "Nomor pelanggan " & nomor & " tidak ditemukan",
                        String.Join(vbLf, {"Nama:" & bill("nama").ToString()}.Concat(CType(bill("rincian"), JObject).Properties().Select(Function(r) r.Name & ":" & r.Value.ToString())).Concat({"Total:" & Total(bill)}))))
                End If
                Dim harga As Integer = produk("harga")
                ' A bank transfer costs its fee plus the nominal the user sends.
                If produk("operator").ToString() = "TRF-DANA" Then harga = Math.Max(harga, body("Price").Value(Of Integer)())
                If produk("kode").ToString().Contains("BYR") Then
                    If bill Is Nothing Then Return Status(400, "Tagihan tidak ditemukan")
                    harga = Total(bill)
                End If
                If body("VoucherCode")?.ToString() <> "" Then
                    Dim voucher = Seed("vouchers").FirstOrDefault(Function(v) v("discountCode").ToString() = body("VoucherCode").ToString() AndAlso DateTime.Parse(v("startDate").ToString()) <= DateTime.Now AndAlso DateTime.Now <= DateTime.Parse(v("endDate").ToString()))
                    If voucher Is Nothing Then Return Status(400, "Voucher tidak berlaku")
                    harga = Math.Max(0, harga - voucher("value").Value(Of Integer)())
                End If
                Dim trx = Charge(user_, harga, produk("poin"), New JObject(New JProperty("type", If(produk("operator").ToString() = "TRF-DANA", "2", "T")), New JProperty("keterangan", produk("kode").ToString() & "." & body("AccountNo").ToString()),
                    New JProperty("nama_produk", produk("nama")), New JProperty("poin_produk", produk("poin"))))
                If trx Is Nothing Then Return Status(400, "Saldo tidak cukup")
                If bill IsNot Nothing Then bill("paid") = trx("kode_transaksi")
                Return Reply(200, "OK", trx("kode_transaksi"))
        End Select
        If route_.StartsWith("/api/v1/topup/request/") Then
            Dim pesan As String = Nothing
            If Not Topups.TryGetValue(route_.Substring(22), pesan) Then Return Reply(404, "Request tidak ditemukan")
            Return Reply(200, "OK", New JObject(New JProperty("message", pesan)))
        End If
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
