' Handles one tile click that picks a product flow by reading the transaction header text on the
' shared transaksiFix form. For most flows it fetches the operator's products with kode.Text
' through an awaited fungsiAuth call and sorts them by harga. It then adds one tile per product to
' a panel on the postpaid, prepaid or promo screen and switches which panels are visible. When the
' header mentions a token and Label1 contains "cek", it buys the first listed product with
' PinTransaksi instead, waits, and then fetches the purchase result to show it. Most branches
' rewrite the header, so the next click is routed by the rewritten text.
Imports System.Data.SQLite
Imports iTextSharp
Imports iTextSharp.text.pdf
Imports System.Drawing.Printing
Imports zxing
Imports Microsoft.Web.WebView2.WinForms
Imports System.Text.Json
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Runtime.Serialization.Formatters.Binary
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms.ComponentModel.Com2Interop

''' <summary>
''' The class has one member, the Button5 handler. It reads its own kode and Label1 controls, the
''' apisvc and PinTransaksi values, and controls on the transaksiFix form.
''' </summary>
Public Class UserControl2
    ''' <summary>
    ''' The handler is Async Sub, so each Await gives control back to the UI thread and the code
    ''' after it runs on that thread. The branches are tested top to bottom and the first match
    ''' wins. For example, a header holding both "token" and "pulsa" goes to a token branch.
    ''' </summary>
    Private Async Sub button5_click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Both tests run on lowercased text, so matching ignores case. VB's And evaluates both
        ' sides. For example, header "PLN TOKEN - X" and a Label1 containing "Cek" select the
        ' purchase path rather than the product listing.
        If transaksiFix.txHeadertrx.Text.ToLower.Contains("token") = True And Label1.Text.ToLower.Contains("cek") Then

            Try
                Dim param As New MyParameters()
                ' The path embeds kode.Text as it is. With kode "ABC" the path is
                ' "/api/v1/product/operator/ABC/products". The body carries the literal "get"
                ' instead of JSON, and aksi names the action for fungsiAuth.
                param.path = "/api/v1/product/operator/" & kode.Text & "/products"
                param.url = apisvc
                param.body = "get"
                param.aksi = "getProddetail"

                ' The response is parsed as JSON and its "data" property holds the payload. A
                ' parse failure or a missing "data" throws to the outermost Catch of this branch,
                ' which shows no message.
                Dim classauth As String = Await fungsiAuth(param)
                ' Mendeserialize token menjadi objek JSON
                Dim jsondt1 = JsonConvert.DeserializeObject(classauth)
                ' jsondt1 is late-bound, so getvalue resolves at run time on the parsed object.
                ' The "data" value is turned back into text and parsed again to index it as an
                ' array.
                Dim jsondt2 = jsondt1.getvalue("data").ToString
                Dim produkOperator = JsonConvert.DeserializeObject(jsondt2)

                ' Only the first product's kode is used for the purchase. An empty product array
                ' throws here, before the PIN is checked, and ends the branch without a message.
                Dim kodeProduk = produkOperator(0).getvalue("kode").ToString()
                ' An empty PinTransaksi stops the flow before any purchase request is sent. Only
                ' the prompt is shown.
                If PinTransaksi = "" Then
                    callMsgbox("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", "Informasi", 1, "")
                Else
                    Try
                        ' The purchase body sends Price 0 and an empty VoucherCode as literals. It
                        ' takes the account number from the postpaid screen's txTujuan and trims
                        ' the PIN.
                        Dim dataSend2 As New JObject From {
                                        New JProperty("ProductCode", kodeProduk),
                                        New JProperty("Price", 0),
                                        New JProperty("AccountNo", transaksiFix.TransaksiPostpaid.txTujuan.Text),
                                        New JProperty("Pin", PinTransaksi.Trim()),
                                        New JProperty("VoucherCode", "")
                                                        }
                        ' The body is serialized compactly, for example
                        ' {"ProductCode":"K1","Price":0,"AccountNo":"...","Pin":"...","VoucherCode":""}.
                        Dim bodyData As String = JsonConvert.SerializeObject(dataSend2)

                        Dim param2 As New MyParameters()
                        param2.path = "/api/v1/ppob/buy"
                        param2.url = apisvc
                        param2.body = bodyData
                        param2.aksi = "RequestBuy"

                        ' The purchase reply's "data" value is used below as the identifier of the
                        ' submitted purchase.
                        Dim classauth2 As String = Await fungsiAuth(param2)

                        Dim jsonbuy1 = JsonConvert.DeserializeObject(classauth2)
                        ' jsonbuy2 is the raw text of "data". If data is 123, the follow-up path
                        ' becomes "/api/v1/ppob/buy/123".
                        Dim jsonbuy2 = jsonbuy1.getvalue("data").ToString
                        ' Tunggu selama 5 detik sebelum melanjutkan eksekusi berikutnya
                        Await Task.Delay(5000)

                        ' This runs only after the fixed 5000 ms delay above, during which the form
                        ' keeps repainting.
                        Try
                            ' Follow-up request for the same purchase. It has its own Catch, so a
                            ' failure here gives the history-page hint instead of the maintenance
                            ' message.
                            Dim param4 As New MyParameters()
                            param4.path = "/api/v1/ppob/buy/" & jsonbuy2
                            param4.url = apisvc
                            param4.body = "get"
                            param4.aksi = "Getbuydata"

                            Dim classauth4 As String = Await fungsiAuth(param4)

                            Dim jsonbuy3 = JsonConvert.DeserializeObject(classauth4)
                            Dim jsonbuy4 = jsonbuy3.getvalue("data").ToString

                            ' Shows the status reply's "data" text as it is. If data is an object,
                            ' the box shows its JSON text.
                            callMsgbox(jsonbuy4, "Informasi", 1, "")
                        Catch ex As Exception
                            ' Reached when the status request or its parsing fails after the
                            ' purchase call has already returned. That is why the user is pointed
                            ' to transaction history rather than told to retry.
                            callMsgbox("Silahkan cek status transaksi anda pada halaman histori transaksi", "Informasi", 1, "")
                        End Try


                    Catch ex As Exception
                        ' Catches failures while building or sending the purchase request, or
                        ' reading its "data" value.
                        callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", 1, "")
                    End Try
                End If


            Catch ex As Exception

            End Try


        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("token") = True Then
            ' Lists token products when Label1 does not contain "cek".
            Try
                ' The rewritten header still contains "TOKEN". A later click therefore stays in
                ' the token branches, and the choice between them depends only on Label1.
                transaksiFix.txHeadertrx.Text = "PLN TOKEN" & " - " & Label1.Text.ToUpper
                Dim param As New MyParameters()

                param.path = "/api/v1/product/operator/" & kode.Text & "/products"
                param.url = apisvc
                param.body = "get"

                param.aksi = "getProddetail"

                Dim classauth As String = Await fungsiAuth(param)
                ' Mendeserialize token menjadi objek JSON
                Dim jsondt1 = JsonConvert.DeserializeObject(classauth)
                Dim jsondata = jsondt1.getvalue("data").ToString
                Dim cekjsondata As String = jsondata.ToString

                ' Mengurutkan data JSON array berdasarkan harga
                Dim produkElements As JsonElement = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(cekjsondata)
                ' Sorts with System.Text.Json. GetDouble needs harga to be a JSON number, so a
                ' quoted price throws and ends in the Catch. OrderBy is stable: prices 20000,
                ' 5000, 10000 become 5000, 10000, 20000, and equal prices keep the server's order.
                Dim sortedProduk As List(Of JsonElement) = produkElements.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("harga").GetDouble()).ToList()

                ' Menyimpan data JSON array yang sudah diurutkan kembali menjadi string JSON
                Dim sortedProdukJson As String = System.Text.Json.JsonSerializer.Serialize(sortedProduk, New JsonSerializerOptions With {.WriteIndented = True})

                ' Mendeserialize token menjadi objek JSON
                Dim jsondt4 = JsonConvert.DeserializeObject(sortedProdukJson)

                'hitung jumlah data array
                Dim batas As Integer = jsondt4.count 'mengetahui batas Getproduk array json data
                ' batas is the element count of the sorted array, which Newtonsoft parsed again
                ' from the re-serialized text.
                Dim baris As Integer = 0

                ' An empty list shows the Halamanhlrkosong page instead of the product panel.
                If batas >= 1 Then
                    For baris = 0 To batas - 1
                        ' Each product gets a new UserControl4 whose Name holds the product's
                        ' kode.
                        Dim UserControl4 As New UserControl4()

                        UserControl4.Name = jsondt4(baris).GetValue("kode").ToString
                        ' The literal "REGGULER" prefix is put before the uppercased product name.
                        UserControl4.txNamaProduk.Text = "REGGULER" & " " & jsondt4(baris).GetValue("nama").ToString.ToUpper
                        ' The price is the JSON value's plain text with no thousands grouping. For
                        ' example, 5000 shows as "Rp 5000".
                        UserControl4.TextBox1.Text = "Rp" & " " & jsondt4(baris).GetValue("harga").ToString
                        UserControl4.TextBox2.Text = jsondt4(baris).GetValue("poin").ToString & " POIN"

                        ' A product without a gangguan property makes ToString run on Nothing.
                        ' That throws and ends the loop in the Catch, keeping the tiles already
                        ' added.
                        Dim gangguan = jsondt4(baris).getvalue("gangguan").ToString

                        ' Tiles are appended to whatever Daftarproduk already holds. In this
                        ' handler only the flashsale branch clears its panel first.
                        transaksiFix.TransaksiPostpaid.Daftarproduk.Controls.Add(UserControl4)

                        ' This is set on every iteration. The effect is the same as setting it
                        ' once after the loop.
                        transaksiFix.TransaksiPostpaid.Daftarproduk.Visible = True

                    Next
                    ' Once at least one tile exists, the continue button appears and the empty and
                    ' category pages are hidden.
                    transaksiFix.TransaksiPostpaid.btnLanjuttrx.Visible = True
                    transaksiFix.TransaksiPostpaid.Halamanhlrkosong.Visible = False

                    transaksiFix.TransaksiPostpaid.Daftarkategori.Visible = False
                Else
                    ' With zero products only the empty page stays visible, and the product and
                    ' category panels are hidden.
                    transaksiFix.TransaksiPostpaid.Halamanhlrkosong.Visible = True
                    transaksiFix.TransaksiPostpaid.Daftarkategori.Visible = False
                    transaksiFix.TransaksiPostpaid.Daftarproduk.Visible = False
                End If
            Catch ex As Exception
                ' Any failure in fetching, parsing, sorting or building tiles ends here. Tiles
                ' added before the failure remain.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", 1, "")
            End Try

        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("pln pascabayar") Then
            ' The header becomes Label1 and kode joined by "|". For example, Label1 "PLN
            ' PASCABAYAR" and kode "P1" give "PLN PASCABAYAR|P1".
            transaksiFix.txHeadertrx.Text = Label1.Text & "|" & kode.Text
            ' Bill checking is handed to CekTagPPOB without awaiting it. The page switch below
            ' happens right after the call returns.
            transaksiFix.TransaksiPostpaid.CekTagPPOB(kode.Text, Label1.Text)
            transaksiFix.TransaksiPostpaid.HALAMANUTAMANONPPOB.Visible = False
            transaksiFix.TransaksiPostpaid.HALAMANUTAMAPPOB.Visible = True

        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("omni") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("cuan indosat") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("digi") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("cuan exis") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("cuan xl") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("aktivasi") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("pulsa") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("dana") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("ovo") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("grab") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("gojek") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("shopeepay") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("maxim") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("tix-id") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("brizzi") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("mitra shopee") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("tapcash") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("token") = True Then

            ' Covers the single-price prepaid products, which are shown as UserControl4 tiles on
            ' the prepaid screen.
            Try
                ' The prepaid screen is reset before the header is rewritten and the products are
                ' listed. This happens for every keyword in this branch.
                transaksiFix.Transaksiprepaid.ResetUc()
                ' The first matching keyword wins, with "pulsa" tested first. Headers that match
                ' only omni, cuan indosat, digi, cuan exis or cuan xl keep their header text
                ' unchanged.
                If transaksiFix.txHeadertrx.Text.ToLower.Contains("pulsa") = True Then
                    transaksiFix.txHeadertrx.Text = "PULSA" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("ovo") = True Then
                    transaksiFix.txHeadertrx.Text = "OVO" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("dana") = True Then
                    transaksiFix.txHeadertrx.Text = "DANA" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("grab") = True Then
                    transaksiFix.txHeadertrx.Text = "GRAB" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("gojek") = True Then
                    transaksiFix.txHeadertrx.Text = "GOJEK" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("shopeepay") = True Then
                    transaksiFix.txHeadertrx.Text = "SHOPEEPAY" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("maxim") = True Then
                    transaksiFix.txHeadertrx.Text = "MAXIM" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("tix-id") = True Then
                    transaksiFix.txHeadertrx.Text = "TIX-ID" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("tapcash") = True Then
                    ' This branch writes its prefix in lowercase, unlike the others.
                    transaksiFix.txHeadertrx.Text = "tapcash" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("mitra shopee") = True Then
                    transaksiFix.txHeadertrx.Text = "MITRA SHOPEE" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("brizzi") = True Then
                    transaksiFix.txHeadertrx.Text = "BRIZZI" & " - " & Label1.Text.ToUpper
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("aktivasi") = True Then
                    ' For activation the destination label and txTujuan are hidden on the prepaid
                    ' screen.
                    transaksiFix.txHeadertrx.Text = "AKTIVASI" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.Label1.Visible = False
                    transaksiFix.Transaksiprepaid.txTujuan.Visible = False
                End If

                Dim param As New MyParameters()

                ' Same product request as in the other branches, built from kode.Text.
                param.path = "/api/v1/product/operator/" & kode.Text & "/products"
                param.url = apisvc
                param.body = "get"

                param.aksi = "getProddetail"

                Dim classauth As String = Await fungsiAuth(param)
                ' Mendeserialize token menjadi objek JSON
                Dim jsondt1 = JsonConvert.DeserializeObject(classauth)
                Dim jsondata = jsondt1.getvalue("data").ToString
                Dim cekjsondata As String = jsondata.ToString

                ' Mengurutkan data JSON array berdasarkan harga
                Dim produkElements As JsonElement = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(cekjsondata)
                ' The same stable numeric sort by harga as in the token listing. A non-numeric
                ' harga throws to the Catch.
                Dim sortedProduk As List(Of JsonElement) = produkElements.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("harga").GetDouble()).ToList()

                ' Menyimpan data JSON array yang sudah diurutkan kembali menjadi string JSON
                Dim sortedProdukJson As String = System.Text.Json.JsonSerializer.Serialize(sortedProduk, New JsonSerializerOptions With {.WriteIndented = True})

                ' Mendeserialize token menjadi objek JSON
                Dim jsondt4 = JsonConvert.DeserializeObject(sortedProdukJson)

                'hitung jumlah data array
                Dim batas As Integer = jsondt4.count 'mengetahui batas Getproduk array json data
                Dim baris As Integer = 0

                ' As in the token listing, an empty result shows the empty page instead of tiles.
                If batas >= 1 Then
                    For baris = 0 To batas - 1
                        Dim UserControl4 As New UserControl4()

                        UserControl4.Name = jsondt4(baris).GetValue("kode").ToString
                        UserControl4.txNamaProduk.Text = "REGGULER" & " " & jsondt4(baris).GetValue("nama").ToString.ToUpper
                        UserControl4.TextBox1.Text = "Rp" & " " & jsondt4(baris).GetValue("harga").ToString
                        UserControl4.TextBox2.Text = jsondt4(baris).GetValue("poin").ToString & " POIN"

                        Dim gangguan = jsondt4(baris).getvalue("gangguan").ToString

                        ' The tiles go to Daftarproduk1 on the prepaid screen, which ResetUc
                        ' prepared above.
                        transaksiFix.Transaksiprepaid.Daftarproduk1.Controls.Add(UserControl4)

                        transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = True

                    Next
                    transaksiFix.Transaksiprepaid.btnLanjuttrx.Visible = True
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False

                    ' The category list is hidden and the product panel is shown after the loop.
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = True
                Else
                    ' No products: only the empty page is shown.
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = True
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
                End If

            Catch ex As Exception
                ' Failures anywhere in this branch show the maintenance or connection message.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", 1, "")
            End Try
        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("paket data") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("telepon dan sms") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("voucher data") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("masa aktif") = True Or transaksiFix.txHeadertrx.Text.ToLower.Contains("orbit") = True Then

            Try
                ' The outer condition guarantees that one of these five keywords matches, so
                ' ResetUc always runs before the listing.
                If transaksiFix.txHeadertrx.Text.ToLower.Contains("paket data") = True Then
                    transaksiFix.txHeadertrx.Text = "PAKET DATA" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.ResetUc()
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("telepon dan sms") = True Then
                    transaksiFix.txHeadertrx.Text = "TELEPON DAN SMS" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.ResetUc()
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("voucher data") = True Then
                    transaksiFix.txHeadertrx.Text = "VOUCHER DATA" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.ResetUc()
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("masa aktif") = True Then
                    transaksiFix.txHeadertrx.Text = "MASA AKTIF" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.ResetUc()
                ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("orbit") = True Then
                    transaksiFix.txHeadertrx.Text = "ORBIT" & " - " & Label1.Text.ToUpper
                    transaksiFix.Transaksiprepaid.ResetUc()
                End If

                ' Product request for the package-style products, which are shown as UserControl5
                ' tiles with an open or closed status.
                Dim param As New MyParameters()

                param.path = "/api/v1/product/operator/" & kode.Text & "/products"
                param.url = apisvc
                param.body = "get"

                param.aksi = "getProddetail"

                Dim classauth As String = Await fungsiAuth(param)
                ' Mendeserialize token menjadi objek JSON
                Dim jsondt1 = JsonConvert.DeserializeObject(classauth)
                Dim jsondt2 = jsondt1.getvalue("data").ToString
                ' Mengurutkan data JSON array berdasarkan harga
                Dim cekjsondt2 As String = jsondt2.ToString

                Dim produkElements1 As JsonElement = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(cekjsondt2)
                ' Sorted by numeric harga, lowest first, with equal prices keeping the server's
                ' order.
                Dim sortedProduk1 As List(Of JsonElement) = produkElements1.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("harga").GetDouble()).ToList()

                Dim sortedProdukJson1 As String = System.Text.Json.JsonSerializer.Serialize(sortedProduk1, New JsonSerializerOptions With {.WriteIndented = True})

                ' Mendeserialize token menjadi objek JSON
                Dim jsondt4 = JsonConvert.DeserializeObject(sortedProdukJson1)
                'hitung jumlah data array
                Dim batas As Integer = jsondt4.count 'mengetahui batas Getproduk array json data
                Dim baris As Integer = 0

                ' There is no batas >= 1 guard here. With zero products, For 0 To -1 runs no
                ' iterations and the panel below is still shown, empty, with the continue button.
                For baris = 0 To batas - 1
                    ' UserControl5 tiles carry name, price, points and a status button.
                    Dim UserControl5 As New UserControl5()

                    UserControl5.Name = jsondt4(baris).getvalue("kode").ToString
                    UserControl5.txNamaproduk.Text = jsondt4(baris).getvalue("nama").ToString.ToUpper

                    UserControl5.txHargaproduk.Text = "Rp" & " " & jsondt4(baris).getvalue("harga").ToString
                    UserControl5.txPoinproduk.Text = jsondt4(baris).getvalue("poin").ToString & " POIN"

                    Dim gangguan = jsondt4(baris).getvalue("gangguan").ToString
                    ' Newtonsoft renders a boolean false as "False", and lowercasing turns it into
                    ' "false", giving OPEN in green. Any other value, including "True" or a
                    ' string, gives CLOSE in red.
                    If gangguan.ToLower = "false" Then
                        UserControl5.btnStatusproduk.Text = "OPEN"
                        UserControl5.btnStatusproduk.BackColor = Color.DarkGreen
                    Else
                        UserControl5.btnStatusproduk.Text = "CLOSE"
                        UserControl5.btnStatusproduk.BackColor = Color.DarkRed
                    End If


                    ' Tiles are appended to the prepaid panel after ResetUc ran in the keyword
                    ' chain above.
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Controls.Add(UserControl5)

                Next
                ' These visibility changes happen whatever the product count.
                transaksiFix.Transaksiprepaid.btnLanjuttrx.Visible = True
                transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
                transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = False
                transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = True

            Catch ex As Exception
                ' Failures in this branch show the maintenance or connection message. Tiles added
                ' before the failure stay on the panel.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", 1, "")
            End Try

        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("flashsale") = True Then
            Try

                ' The flashsale header is rewritten the same way as the others, with Label1
                ' uppercased.
                transaksiFix.txHeadertrx.Text = "FLASHSALE" & " - " & Label1.Text.ToUpper

                ' This resets the prepaid screen, although the tiles below go to the
                ' Transaksipromo screen.
                transaksiFix.Transaksiprepaid.ResetUc()
                Dim param As New MyParameters()

                param.path = "/api/v1/product/operator/" & kode.Text & "/products"
                param.url = apisvc
                param.body = "get"

                param.aksi = "getProddetail"

                ' Same product request, built from kode.Text.
                Dim classauth As String = Await fungsiAuth(param)
                ' Mendeserialize token menjadi objek JSON
                Dim jsondt1 = JsonConvert.DeserializeObject(classauth)
                Dim jsondt2 = jsondt1.getvalue("data").ToString
                ' Mengurutkan data JSON array berdasarkan harga
                Dim cekjsondt2 As String = jsondt2.ToString

                Dim produkElements1 As JsonElement = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(cekjsondt2)
                ' Sorted by numeric harga, lowest first. A non-numeric price throws and ends the
                ' branch without a message.
                Dim sortedProduk1 As List(Of JsonElement) = produkElements1.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("harga").GetDouble()).ToList()

                Dim sortedProdukJson1 As String = System.Text.Json.JsonSerializer.Serialize(sortedProduk1, New JsonSerializerOptions With {.WriteIndented = True})

                ' Mendeserialize token menjadi objek JSON
                Dim jsondt4 = JsonConvert.DeserializeObject(sortedProdukJson1)
                'hitung jumlah data array
                Dim batas As Integer = jsondt4.count 'mengetahui batas Getproduk array json data
                Dim baris As Integer = 0

                ' The promo panel is emptied before filling, so repeated clicks replace the
                ' flashsale tiles instead of stacking them.
                transaksiFix.Transaksipromo.Daftarproduk1.Controls.Clear()

                For baris = 0 To batas - 1
                    Dim UserControl5 As New UserControl5()

                    UserControl5.Name = jsondt4(baris).getvalue("kode").ToString
                    UserControl5.txNamaproduk.Text = jsondt4(baris).getvalue("nama").ToString.ToUpper

                    UserControl5.txHargaproduk.Text = "Rp" & " " & jsondt4(baris).getvalue("harga").ToString
                    UserControl5.txPoinproduk.Text = jsondt4(baris).getvalue("poin").ToString & " POIN"

                    Dim gangguan = jsondt4(baris).getvalue("gangguan").ToString
                    ' The status rule is the same as in the package branch: only "false" gives
                    ' OPEN in green.
                    If gangguan.ToLower = "false" Then
                        UserControl5.btnStatusproduk.Text = "OPEN"
                        UserControl5.btnStatusproduk.BackColor = Color.DarkGreen
                    Else
                        UserControl5.btnStatusproduk.Text = "CLOSE"
                        UserControl5.btnStatusproduk.BackColor = Color.DarkRed
                    End If


                    ' Tiles go to the promo screen's Daftarproduk1, not the prepaid one.
                    transaksiFix.Transaksipromo.Daftarproduk1.Controls.Add(UserControl5)

                Next
                ' The flashsale page is shown and the category and confirmation pages are hidden,
                ' even when no products were added.
                transaksiFix.Transaksipromo.halamanTransaksiflashsale.Visible = True

                transaksiFix.Transaksipromo.kategoriFlashsale.Visible = False
                transaksiFix.Transaksipromo.KONFIRMASITRX.Visible = False

            Catch ex As Exception

            End Try

        End If

    End Sub

End Class
