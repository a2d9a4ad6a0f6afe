Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

''' <summary>
''' Holds shared application state and helpers: service base addresses, the local SQLite connection
''' string, session and content fields filled by other forms, registry storage, error logging and
''' the request dispatchers. A caller fills a MyParameters with url, path, body and aksi. fungsiAuth
''' or fungsiAuth2 then picks a ClassApi call by aksi and returns its raw response text.
''' fungsiTRXBUY chains a balance check, a purchase request and a status lookup into a
''' "message|code" string, and bayarTRX splits that string to choose between the history view, the
''' login screen and a popup. Failures are written by ErrorLog to a daily file, and callMsgbox and
''' the purchase flow also record rows in the local inbox and outbox tables.
''' </summary>
Module PublicVar
#Region "parameter di kirim serta request"

    ''' <summary>
    ''' Request descriptor for fungsiAuth and fungsiAuth2. url and path are concatenated into the
    ''' request address and aksi selects the branch. body is passed only by the POST and PUT
    ''' branches; the GET branches pass the address alone.
    ''' </summary>
    Public Class MyParameters
        Public Property path As String
        Public Property url As String
        Public Property body As String
        Public Property aksi As String
    End Class
    ''' <summary>
    ''' Purchase input for fungsiTRXBUY. harga is compared with the fetched balance and sent as
    ''' Price. pin is read there, but the Pin sent is the module's PinTransaksi.
    ''' </summary>
    Public Class MyTRXParameters
        Public Property kodeProd As String
        Public Property tujuan As String
        Public Property pin As String
        Public Property harga As Integer
        Public Property voucher As String
    End Class

    ''' <summary>
    ''' Has the same fields and types as MyTRXParameters, but it is a separate type. fungsiTRXBUY
    ''' converts its argument to MyTRXParameters, so passing this type there throws.
    ''' </summary>
    Public Class MyTRXParameterswithdraw
        Public Property kodeProd As String
        Public Property tujuan As String
        Public Property pin As String
        Public Property harga As Integer
        Public Property voucher As String
    End Class

#End Region
#Region "setting koneksi"
    ''' <summary>
    ''' Window title text: a fixed prefix followed by the product version from the assembly.
    ''' </summary>
    Public nameApp = "Sellezo Desktop V" + Application.ProductVersion
    ''' <summary>
    ''' The database file is resolved beside the executing assembly, so it does not depend on the
    ''' working directory.
    ''' </summary>
    Public databasePath As String = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "Sellezo.db")
    ''' <summary>
    ''' insertDB uses this connection string. WAL journal mode lets readers continue while a write
    ''' is in progress.
    ''' </summary>
    Public koneksiLite As String = "Data Source=" & databasePath & ";Version=3;journal mode=Wal;"

    ''' <summary>
    ''' Callers pass one of these as MyParameters.url and append paths that begin with "/", so these
    ''' bases end without a slash.
    ''' </summary>
    Public AuthSvc As String = "http://auth.service.example:5069"
    Public apisvc As String = "http://produk.service.example:5002"
    Public AdmSvc As String = "http://api.service.example:5091"
#End Region
#Region "variable public"
    Public tempMessagelog As String

    Public tinggi As Double = 0
    ''' <summary>
    ''' The field is declared String, so the False initializer stores the text "False".
    ''' </summary>
    Public menuPil As String = False
    Public PinTransaksi As String
    Public autoPin As Boolean = False
    Public phoneNumber As String


    Public bearerToken As String
    Public broadcastText1 As String
    Public broadcastText2 As String
    Public broadcastText3 As String
    Public broadcastText4 As String
    Public broadcastText5 As String
    Public broadcastText6 As String
    Public broadcastText7 As String
    Public broadcastText8 As String
    Public broadcastText9 As String
    Public broadcastText10 As String
    Public broadcastText11 As String
    Public broadcastText12 As String
    Public refferal As String
    Public markup As String

    Public newsTitle1 As String
    Public newsTitle2 As String
    Public newsTitle3 As String
    Public newsTitle4 As String
    Public newsTitle5 As String
    Public newsTitle6 As String
    Public newsTitle7 As String
    Public newsTitle8 As String
    Public newsTitle9 As String
    Public newsTitle10 As String
    Public newsTitle11 As String
    Public newsTitle12 As String

    ''' <summary>
    ''' Untyped, so it is an Object used through late binding.
    ''' </summary>
    Public MenuAll
    ''' <summary>
    ''' Each name in the list takes the trailing As String, so all forty Menu fields over these four
    ''' lines are String.
    ''' </summary>
    Public Menu1, Menu2, Menu3, Menu4, Menu5, Menu6, Menu7, Menu8, Menu9, Menu10 As String
    Public Menu11, Menu12, Menu13, Menu14, Menu15, Menu16, Menu17, Menu18, Menu19, Menu20 As String
    Public Menu21, Menu22, Menu23, Menu24, Menu25, Menu26, Menu27, Menu28, Menu29, Menu30 As String
    Public Menu31, Menu32, Menu33, Menu34, Menu35, Menu36, Menu37, Menu38, Menu39, Menu40 As String


    ''' <summary>
    ''' All five names share the Integer clause and start at zero.
    ''' </summary>
    Public countSlider, countSlider1, countmarquee, countnews, countTextjalan As Integer

    Public produkAll
    ''' <summary>
    ''' fungsiTRXBUY overwrites this with the balance it reads before each purchase.
    ''' </summary>
    Public saldo As Integer


    Public Phone As String
    Public namaagen As String
    Public Id As String
    Public KodeReseller As String
    Public Level As String
    Public SessionId As String
    Public exp As String
    Public iss As String
    Public aud As String

    Public kunciApp As Boolean = False


    Public slider1, slider2, slider3, slider4, slider5, slider6, slider7, slider8, slider9, slider10 As String
    Public slider11, slider12 As String


    ''' <summary>
    ''' setreg and getreg share this handle. Each call opens and closes it, so it holds no usable
    ''' key between calls.
    ''' </summary>
    Private regKey As Microsoft.Win32.RegistryKey
    ''' <summary>
    ''' Searches depth-first below parent for a control whose Name equals ctlName exactly; the
    ''' comparison is case-sensitive and parent itself is never compared. It returns the first match
    ''' in Controls order. It returns Nothing when there is no match, and also when an exception is
    ''' caught, because the function then ends without a Return.
    ''' </summary>
    Public Function FindControl(ByVal parent As Control, ByVal ctlName As String) As Control
        Dim ctl As Control
        Try
            For Each ctl In parent.Controls
                If ctl.Name.Equals(ctlName) Then
                    Return ctl
                Else
                    ' Recursing into each child that does not match searches nested containers
                    ' fully before the search moves on to the next sibling.
                    Dim found As Control = FindControl(ctl, ctlName)
                    If found IsNot Nothing Then Return found
                End If
            Next
            Return Nothing
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Synchronous dispatcher that requests url &amp; path. It uses ClassApi.KirimPost for login,
    ''' selectsender, verify and daftar, and KirimGet for every other listed aksi. An unlisted aksi
    ''' leaves hasil unset, so Nothing is returned. "daftar" appears here but not in fungsiAuth.
    ''' </summary>
    Public Function fungsiAuth2(datafungsiapihost) As String
        Dim hasil
        ' The argument is converted implicitly, so anything other than a MyParameters throws here.
        Dim param As MyParameters = datafungsiapihost

        Dim urlsvc As String = param.url
        Dim path As String = param.path
        Dim datacontent As String = param.body
        Dim aks As String = param.aksi
        Select Case aks
            Case "login"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "selectsender"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "verify"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "daftar"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "claim"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getSlider"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getBroadcast"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getNews"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getMenu"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getProd"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getProdukall"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)

            Case Else

        End Select

        Return hasil
    End Function

    ''' <summary>
    ''' Records the message in the inbox table and then shows popUp. jenis is lowercased before the
    ''' check for "infotrx", so bayarTRX's "infoTRX" matches, but "infonotif" must match exactly.
    ''' Any other jenis, such as "info", shows the popup with no row. Single quotes are doubled, so
    ''' it's is stored from it''s.
    ''' </summary>
    Public Function callMsgbox(pesan As String, header As String, jenis As String, buttonname As String)
        If jenis.ToLower = "infotrx" Then
            insertDB("insert into inbox (dateinsert,jenis, pesan) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','inboxtrx','" & Replace(pesan, "'", "''") & "')")
        ElseIf jenis = "infonotif" Then
            insertDB("insert into inbox (dateinsert,jenis, pesan) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','inboxnotif','" & Replace(pesan, "'", "''") & "')")
        End If
        ' popUp is the form's default instance, so repeated calls refill and reshow the same
        ' window.
        popUp.Button6.Text = buttonname
        popUp.nameForm.Text = header
        popUp.TextBox1.Text = pesan
        popUp.Show()
    End Function

    ''' <summary>
    ''' Creates the application's subkey under HKCU\SOFTWARE. CreateSubKey opens the key if it
    ''' already exists, so repeated calls are harmless. setreg and getreg open this subkey and fail
    ''' until it exists.
    ''' </summary>
    Public Function setregkey() As Boolean
        Dim softwaresubKey As Microsoft.Win32.RegistryKey
        softwaresubKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
        softwaresubKey.CreateSubKey("SELLEZO")
        softwaresubKey.Close()
        Return True
    End Function

    ''' <summary>
    ''' Writes a string value into the subkey. Appending "" turns Nothing arguments into empty
    ''' strings. It returns True on success. On an exception it logs the error and ends without a
    ''' Return, giving False.
    ''' </summary>
    Public Function setreg(key As String, val As String) As Boolean
        Try
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\" & "SELLEZO", True)
            regKey.SetValue(key & "", val & "")
            regKey.Close()
            Return True
        Catch ex As Exception
            ErrorLog("PublicVariable", ex.Message, ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' One result buffer shared by every getreg call; each call overwrites it.
    ''' </summary>
    Dim Hasilreg As String = ""
    ''' <summary>
    ''' If the subkey is missing, OpenSubKey yields Nothing and GetValue throws, so "" is returned
    ''' and the error is logged. A value missing under an existing subkey returns Nothing instead.
    ''' </summary>
    Public Function getreg(key As String) As String
        Try
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\" & "SELLEZO", True)
            Hasilreg = regKey.GetValue(key & "")
            regKey.Close()
        Catch ex As Exception
            Hasilreg = ""
            ErrorLog("PublicVariable", ex.Message, ex.ToString)
        End Try
        Return Hasilreg
    End Function

#End Region
#Region "function umum"

    Public myPath As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' Adds an entry to ErrorLog\Log-yyyyMMdd.log beside the assembly, so a new file starts each
    ''' day. It skips the write when message equals tempMessagelog. It appends by reading the whole
    ''' file, adding a separator line and the new entry, and rewriting the file, so each write costs
    ''' more as the file grows.
    ''' </summary>
    Public Sub ErrorLog(location As String, message As String, coordinate As String)
        Try

            If message = tempMessagelog Then
            Else
                Dim dirInfo As New System.IO.DirectoryInfo(System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\ErrorLog\")
                dirInfo.Create()

                Dim savepath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\ErrorLog\Log-" & DateTime.Now.ToString("yyyyMMdd") & ".log"
                Dim errorstring As String = "Waktu : " & Now.ToString("") & "Location : " & location & vbCrLf & "Message : " & message & vbCrLf & "Coordinate : " & coordinate
                Dim writer As System.IO.StreamWriter
                If System.IO.File.Exists(savepath) Then
                    Dim reader As New System.IO.StreamReader(savepath)
                    errorstring = reader.ReadToEnd & vbCrLf & "==========================================" & vbCrLf & errorstring
                    reader.Close()
                End If

                writer = New System.IO.StreamWriter(savepath)
                writer.Write(errorstring)
                writer.Close()
            End If

        Catch ex As Exception
            ' If the first attempt throws, the same write is retried without the time text. An
            ' exception raised here reaches the caller.
            Dim dirInfo As New System.IO.DirectoryInfo(System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\ErrorLog\")
            dirInfo.Create()

            Dim savepath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\ErrorLog\Log-" & DateTime.Now.ToString("yyyyMMdd") & ".log"
            Dim errorstring As String = "location : " & location & vbCrLf & "Message : " & message & vbCrLf & "Coordinate : " & coordinate
            Dim writer As System.IO.StreamWriter
            If System.IO.File.Exists(savepath) Then
                Dim reader As New System.IO.StreamReader(savepath)
                errorstring = reader.ReadToEnd & vbCrLf & "==========================================" & vbCrLf & errorstring
                reader.Close()
            End If

            writer = New System.IO.StreamWriter(savepath)
            writer.Write(errorstring)
            writer.Close()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Runs one non-query statement on the local database through ClassDB. Any failure is logged
    ''' and returns False; otherwise it returns True. Finally closes connLite on both paths.
    ''' </summary>
    Public Async Function insertDB(query) As Task(Of Boolean)
        Dim clstrx As New ClassDB
        Try
            clstrx.KoneksiSQLite(koneksiLite)
            clstrx.sqlstringLite = query
            clstrx.commandLite.CommandText = clstrx.sqlstringLite
            clstrx.commandLite.ExecuteNonQuery()
        Catch ex As Exception
            ErrorLog("insertDB", ex.Message, ex.ToString)
            Return False
        Finally
            If clstrx.connLite IsNot Nothing Then clstrx.connLite.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns "message|code". 200 means success or insufficient balance, 201 an unusable balance
    ''' response, 202 an expired token, 203 a server error description, and 204 that the outcome
    ''' must be checked in the history.
    ''' </summary>
    Public Async Function fungsiTRXBUY(datafungsiapihost) As Task(Of String)
        Dim hasil = ""
        Dim parameter As MyTRXParameters = datafungsiapihost
        Dim kodeProd As String = parameter.kodeProd
        Dim accountnumberbuy As String = parameter.tujuan
        Dim pinbuy As String = parameter.pin
        Dim pricebuy As Integer = parameter.harga
        Dim voucherbuy As String = parameter.voucher


        Dim objekjsonsaldo As Object = Nothing
        Try
            Dim pars As New MyParameters
            pars.path = "/api/v1/balance"
            pars.url = apisvc
            pars.body = "GET"
            pars.aksi = "getSaldo"
            ' The balance response's "data" holds JSON text, so it is parsed a second time to read
            ' "value".
            Dim h As String = Await fungsiAuth(pars)
            objekjsonsaldo = JsonConvert.DeserializeObject(h)
            Dim objeckvalueSaldo = objekjsonsaldo.GetValue("data").ToString

            Dim objekjsonsaldo2 = JsonConvert.DeserializeObject(objeckvalueSaldo)
            saldo = objekjsonsaldo2.GetValue("value")
            ' Example: saldo 10000 and pricebuy 15000 give the insufficient-balance message with
            ' code 200, and no purchase request is sent.
            If saldo < pricebuy Then
                hasil = "Saldo anda tidak cukup, silahkan lakukan penambahan saldo|200"
                Return hasil
            End If
        Catch ex As Exception
            ' Classifies a balance failure by the parsed body. No body, or no "error" field, gives
            ' 201. "invalid_token" gives 202, which makes bayarTRX return to login. Any other
            ' error gives error_description with 203.
            If IsNothing(objekjsonsaldo) OrElse IsNothing(objekjsonsaldo.GetValue("error")) Then
                hasil = "Mohon periksa koneksi jaringan internet anda !|201"
                Return hasil
            End If
            If objekjsonsaldo.GetValue("error").ToString = "invalid_token" Then
                hasil = "Sesi login anda sudah habis pada perangkat ini,silahkan lakukan login ulang kembali !|202"
                Return hasil
            End If
            hasil = objekjsonsaldo.GetValue("error_description").ToString & "|203"
            Return hasil
        End Try

        Try
            ' Trim on a Nothing field throws, and the outer Catch turns that into 204.
            Dim obj_json As New JObject(
    New JProperty("ProductCode", kodeProd.Trim()),
    New JProperty("Price", pricebuy),
    New JProperty("AccountNo", accountnumberbuy.Trim()),
    New JProperty("Pin", PinTransaksi.Trim()),
    New JProperty("VoucherCode", voucherbuy.Trim()))

            Dim jsonStr As String = JsonConvert.SerializeObject(obj_json)
            Dim param2 As New MyParameters
            param2.path = "/api/v1/ppob/buy"
            param2.url = apisvc
            param2.body = jsonStr
            param2.aksi = "RequestBuy"

            Dim requestBuy As String = Await fungsiAuth(param2)
            Dim pars2 = JsonConvert.DeserializeObject(requestBuy)
            ' "data" of the purchase response is the transaction ID placed in the status path
            ' below.
            Dim TRXID = pars2.getvalue("data").ToString

            Await Task.Delay(5000)

            ' Records the product code and destination joined by a dot; for example, kode "X" and
            ' tujuan "123" are stored as "X.123".
            insertDB("insert into outbox (dateinsert,jenis, pesan) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','outboxtrx','" & Replace(kodeProd, "'", "''") & "." & Replace(accountnumberbuy, "'", "''") & "')")

            Try
                Dim param3 As New MyParameters
                param3.path = "/api/v1/ppob/buy/" & TRXID
                param3.url = apisvc
                param3.body = "get"
                param3.aksi = "Getbuydata"

                Dim getSaldo2 As String = Await fungsiAuth(param3)

                Dim pars3 = JsonConvert.DeserializeObject(getSaldo2)
                Dim histori = pars3.getvalue("data").ToString

                ' An empty "data" in the status response yields 204 rather than a success message.
                If histori = "" Then
                    hasil = "Silahkan cek status transaksi anda pada halaman histori transaksi|204"
                    Return hasil
                End If

                hasil = histori.ToString & "|200"

            Catch ex As Exception
                hasil = "Silahkan cek status transaksi anda pada halaman histori transaksi|204"
            End Try

        Catch ex As Exception
            hasil = "Silahkan cek status transaksi anda pada halaman histori transaksi|204"
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' The transaction PIN saved in the user settings, kept encrypted for the current user.
    ''' </summary>
    Public Property pinTersimpan As String
        Get
            ' Reverses the setter: decodes the Base64 setting, unprotects it with DPAPI under the
            ' current Windows user and decodes the bytes as UTF-8. It throws if the setting is not
            ' Base64 or was protected under another user.
            Return Text.Encoding.UTF8.GetString(Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.pin), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
        End Get
        Set(value As String)
            My.Settings.pin = Convert.ToBase64String(Security.Cryptography.ProtectedData.Protect(Text.Encoding.UTF8.GetBytes(value), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
        End Set
    End Property

    ''' <summary>
    ''' Hides the transaction window and shows the login form on its phone and PIN panel.
    ''' </summary>
    Public Sub kembaliLogin()
        transaksiFix.Hide()
        loginFix.login.Visible = True
        loginFix.pilihanotp.Visible = False
        loginFix.verifOTP.Visible = False
        loginFix.Show()
    End Sub

    ''' <summary>
    ''' Empties a list panel and disposes the controls taken out of it, so their handles are freed.
    ''' </summary>
    Public Sub kosongkan(daftar As Control)
        ' The snapshot is taken before Clear because Clear empties the collection without
        ' disposing the controls; without it, the references would be lost.
        Dim lama = daftar.Controls.Cast(Of Control).ToArray()
        daftar.Controls.Clear()
        For Each c In lama
            c.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The operators of a product category; none when the request or its answer fails.
    ''' </summary>
    Public Function GetOperator(kategori As String) As Object
        Dim par As New MyParameters
        ' kategori is inserted as given; for example, "X" gives
        ' /api/v1/product/category/X/operators.
        par.path = "/api/v1/product/category/" + kategori + "/operators"
        par.url = apisvc
        par.body = "GET"
        par.aksi = "getProd"
        Try
            ' The response is parsed twice: the outer object's "data" is turned into text and
            ' parsed again. That gives the list isiOperator iterates, reading each entry with
            ' late-bound GetValue.
            Return JsonConvert.DeserializeObject(JsonConvert.DeserializeObject(fungsiAuth2(par)).GetValue("data").ToString)
        Catch ex As Exception
            ' An empty array makes the For Each in isiOperator add no tiles.
            Return New Object() {}
        End Try
    End Function

    ''' <summary>
    ''' Fills a page with the category's operators as UserControl2 tiles.
    ''' </summary>
    Public Sub isiOperator(kategori As String, daftar As Control)
        ' Removes old tiles without disposing them, unlike kosongkan.
        daftar.Controls.Clear()
        ' A malformed entry ends the loop silently, and tiles added before it stay on the page.
        Try
            For Each operasi In GetOperator(kategori)
                Dim NumIcon As New UserControl2
                ' Name and kode.Text both hold the operator code, so FindControl(daftar, code)
                ' finds the tile.
                NumIcon.Name = operasi.GetValue("kode").ToString
                NumIcon.Label1.Text = operasi.GetValue("nama").ToString.ToUpper
                NumIcon.kode.Text = operasi.GetValue("kode").ToString
                NumIcon.btnTranswhite.Visible = False
                daftar.Controls.Add(NumIcon)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends a purchase and handles its "message|status" answer as UserControl3.Button9_Click does.
    ''' </summary>
    Public Async Function bayarTRX(kodeProd As String, tujuan As String, harga As String, voucher As String) As Task
        Try
            ' harga "Rp 15000" becomes 15000. Text that Integer.Parse rejects throws into the
            ' Catch, which shows the maintenance popup.
            Dim par As New MyTRXParameters With {.kodeProd = kodeProd.Trim, .tujuan = tujuan.Trim, .pin = PinTransaksi.Trim, .harga = Integer.Parse(harga.Replace("Rp ", "")), .voucher = voucher.Trim}
            ' Every return from fungsiTRXBUY contains "|", so datx(1) exists.
            Dim datx As String() = (Await fungsiTRXBUY(par)).Split("|")
            ' 204 only opens the history. 202 goes to login. Any other code opens the history and
            ' shows a popup with the code in its header, and callMsgbox records it in the inbox.
            If datx(1) = "204" Then
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
            ElseIf datx(1) = "202" Then
                kembaliLogin()
            Else
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
                callMsgbox(datx(0), "Sellezo Informasi Transaksi#" + datx(1), "infoTRX", "OKE")
            End If
        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Function

    ''' <summary>
    ''' Asynchronous dispatcher that requests url &amp; path, choosing the ClassApi method by aksi.
    ''' It uses KirimGet for reads and KirimPost for login, selectsender, verify and GetAlfaLK. It
    ''' uses KirimPostTRX for RequestBuy, tukarkomisi, reedempoin and reffedit, Kirimput for
    ''' tukarpoin, and KirimGetFP for GetAlfaFP. An unlisted aksi, such as "daftar", returns
    ''' Nothing.
    ''' </summary>
    Public Async Function fungsiAuth(datafungsiapihost) As Task(Of String)
        Dim hasil
        Dim param As MyParameters = datafungsiapihost


        Dim urlsvc As String = param.url
        Dim path As String = param.path
        Dim datacontent As String = param.body
        Dim aks As String = param.aksi
        Select Case aks
            Case "getSaldo"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "GetAlfaLK"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "RequestBuy"
                Dim client As New ClassApi
                ' fungsiTRXBUY's purchase goes through KirimPostTRX rather than KirimPost.
                hasil = client.KirimPostTRX(urlsvc & path, datacontent, False, 30000)
            Case "tukarkomisi"
                Dim client As New ClassApi
                hasil = client.KirimPostTRX(urlsvc & path, datacontent, False, 30000)
            Case "reedempoin"
                Dim client As New ClassApi
                hasil = client.KirimPostTRX(urlsvc & path, datacontent, False, 30000)
            Case "tukarpoin"
                Dim client As New ClassApi
                hasil = client.Kirimput(urlsvc & path, datacontent, False, 30000)
            Case "login"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "Getbuydata"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "reffedit"
                Dim client As New ClassApi
                hasil = client.KirimPostTRX(urlsvc & path, datacontent, False, 30000)
            Case "GetHistori"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "selectsender"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "verify"
                Dim client As New ClassApi
                hasil = client.KirimPost(urlsvc & path, datacontent, False, 30000)
            Case "claim"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getSlider"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getBroadcast"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getNews"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getMenu"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getProd"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getProdukall"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case "getProddetail"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)

            Case "GetAlfaFP"
                Dim client As New ClassApi
                hasil = client.KirimGetFP(urlsvc & path, False, 30000)
            Case "GetReward"
                Dim client As New ClassApi
                hasil = client.KirimGet(urlsvc & path, False, 30000)
            Case Else

        End Select
        Return hasil
    End Function


End Module
