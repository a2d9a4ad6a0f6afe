Imports Newtonsoft.Json

Public Class UserControl3


    Public Event txTujuanKeydown As EventHandler
    Public Event btnCarikategoriclick As EventHandler
    Public Event txCarikategorikeydown As EventHandler
    ''' <summary>
    ''' Restores number-entry layout, with the category list at (96,133) below the input and the
    ''' input fields shown. It empties both lists and hides the confirmation and activation panels.
    ''' The TextChanged lookups call this first, so tiles from an earlier prefix do not pile up next
    ''' to the new ones.
    ''' </summary>
    Sub ResetUc()
        Daftarkategori1.Size = New Size(411, 349)
        Daftarkategori1.Location = New Drawing.Point(96, 133)
        txTujuan.Visible = True
        Label1.Visible = True
        Label2.Visible = True
        Daftarproduk1.Visible = True
        Daftarkategori1.Visible = False
        KONFIRMASITRX.Visible = False
        panelutamaproduk.Visible = True
        Halamanhlrkosong.Visible = True
        Daftarkategori1.Controls.Clear()
        Daftarproduk1.Controls.Clear()
        TrxAktivasi.Visible = False
    End Sub
    ''' <summary>
    ''' Layout for browsing a category without a destination number. The list moves up to (86,42)
    ''' into the space left by the hidden txTujuan and labels, and btnLanjuttrx is hidden because no
    ''' number can be checked in this mode.
    ''' </summary>
    Sub ResetUcModekategori()
        Daftarkategori1.Size = New Size(411, 349)
        Daftarkategori1.Location = New Drawing.Point(86, 42)
        KONFIRMASITRX.Visible = False
        panelutamaproduk.Visible = True
        Halamanhlrkosong.Visible = False
        txTujuan.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        Daftarkategori1.Controls.Clear()
        Daftarproduk1.Controls.Clear()
        btnLanjuttrx.Visible = False
        TrxAktivasi.Visible = False
    End Sub
    ''' <summary>
    ''' Unlike the TextChanged lookups, this does not clear Daftarkategori1, so callers must reset
    ''' first or new tiles are added beside old ones. The response is parsed late-bound: its "data"
    ''' member is turned back into a string and deserialized again into an array, so Count and
    ''' GetValue resolve at run time. The returned string is the same constant on every path, so
    ''' callers cannot tell success from failure by it.
    ''' </summary>
    Function Getkategori(kategoriProduk As String) As String
        Try
            Dim dataOperator As String
            Dim namaIcon As Object
            Dim par As New PublicVar.MyParameters
            par.path = "/api/v1/product/category/" + kategoriProduk + "/operators"

            par.url = apisvc
            par.body = "GET"
            par.aksi = "getProd"
            Dim hasilJson As String = fungsiAuth2(par)
            Dim VarJson As Object = JsonConvert.DeserializeObject(hasilJson)
            dataOperator = VarJson.GetValue("data").ToString
            Dim daftarOperator As Object = JsonConvert.DeserializeObject(dataOperator)
            Dim jumlah As Object = daftarOperator.Count
            Dim batas As Integer = 0
            Dim baris As Integer = 0
            ' For example, three operators in "data" give Count 3, the loop runs i = 0 to 2 and
            ' adds three tiles. An empty array gives Count 0 and shows Halamanhlrkosong instead.
            If jumlah >= 1 Then
                For i = 0 To jumlah - 1
                    Dim NumIcon As New UserControl2
                    Dim nama As String = daftarOperator(i).GetValue("nama").ToString
                    Dim kode As String = daftarOperator(i).GetValue("kode").ToString
                    Dim produknama As String = daftarOperator(i).GetValue("nama").ToString
                    Dim produkharga As String = daftarOperator(i).GetValue("nama").ToString
                    NumIcon.Name = namaIcon

                    ' No "gangguan" check is made here, so every tile has its status button hidden
                    ' and carries its "kode".
                    NumIcon.btnTranswhite.Visible = False
                    NumIcon.Label1.Text = produknama.ToUpper
                    NumIcon.kode.Text = kode
                    Daftarkategori1.Controls.Add(NumIcon)
                Next
                Halamanhlrkosong.Visible = False
                Daftarkategori1.Visible = True
                Daftarproduk1.Visible = False
            Else
                Halamanhlrkosong.Visible = True
                Daftarkategori1.Visible = False
                Daftarproduk1.Visible = False
            End If

        Catch ex As Exception
            Halamanhlrkosong.Visible = True
            Daftarkategori1.Visible = False
            Daftarproduk1.Visible = False
        End Try
        Return "sasa"
    End Function
    ''' <summary>
    ''' Both placeholders are cleared, matching the two texts that txTujuan_Leave can put back.
    ''' Contains on the trimmed text also matches typed text that merely includes a placeholder
    ''' phrase.
    ''' </summary>
    Private Sub txTujuan_Click(sender As Object, e As EventArgs) Handles txTujuan.Click

        If txTujuan.Text.Trim.Contains("Masukan nomor tujuan anda") Then
            txTujuan.Text = ""
            txTujuan.ForeColor = Color.Black
        ElseIf txTujuan.Text.Trim.Contains("Masukan Nomor Kartu Anda") Then
            txTujuan.Text = ""
            txTujuan.ForeColor = Color.Black
        End If


    End Sub

    ''' <summary>
    ''' Tabbing into the box gets the same clearing as clicking it, so keyboard users do not type
    ''' after the placeholder.
    ''' </summary>
    Private Sub txTujuan_Enter(sender As Object, e As EventArgs) Handles txTujuan.Enter
        If txTujuan.Text.Trim.Contains("Masukan nomor tujuan anda") Then
            txTujuan.Text = ""
            txTujuan.ForeColor = Color.Black
        ElseIf txTujuan.Text.Trim.Contains("Masukan Nomor Kartu Anda") Then
            txTujuan.Text = ""
            txTujuan.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' The placeholder is put back only when the box is empty or still holds it. Which placeholder
    ''' is used depends on Label1: text containing "handphone" or "kartu". If Label1 contains
    ''' neither word, the box is left empty.
    ''' </summary>
    Private Sub txTujuan_Leave(sender As Object, e As EventArgs) Handles txTujuan.Leave
        If (txTujuan.Text = "" Or txTujuan.Text.Trim.Contains("Masukan nomor tujuan anda")) And Label1.Text.ToLower.Contains("handphone") Then
            txTujuan.Text = "Masukan nomor tujuan anda"
            ' This must come after the Text assignment: setting Text raises txTujuan_TextChanged,
            ' which turns the colour black, and this line then greys it again.
            txTujuan.ForeColor = Color.Silver
        ElseIf (txTujuan.Text = "" Or txTujuan.Text.Trim.Contains("Masukan Nomor Kartu Anda")) And Label1.Text.ToLower.Contains("kartu") Then
            txTujuan.Text = "Masukan Nomor Kartu Anda"
            txTujuan.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txTujuan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txTujuan.KeyPress


        ' Allows digits, '.', Backspace and Enter. Setting Handled drops any other key before it
        ' reaches the box, after the message is shown.
        If IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr Then
        Else
            callMsgbox("Hanya menerima input dalam bentuk angka !", "Informasi", 1, "Oke")
            e.Handled = True
        End If



    End Sub

    ''' <summary>
    ''' Starts with only Halamanhlrkosong visible, since no prefix has been typed yet.
    ''' </summary>
    Private Sub UserControl3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Halamanhlrkosong.Visible = True
        Daftarproduk1.Visible = False
        Daftarkategori1.Visible = False
    End Sub


    ''' <summary>
    ''' The product page's header, kept while the confirmation shows its own.
    ''' </summary>
    Private headerProduk As String

    ''' <summary>
    ''' Restoring the header makes txTujuan_TextChanged and btnLanjuttrx match the product category
    ''' again.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        transaksiFix.txHeadertrx.Text = headerProduk
        KONFIRMASITRX.Visible = False
        panelutamaproduk.Visible = True
    End Sub

    ''' <summary>
    ''' Main prefix lookup. ReadOnly blocks typing while the synchronous request runs. It is cleared
    ''' after the Try block, so it is restored even when the catch swallows an error.
    ''' </summary>
    Private Sub txTujuan_TextChanged(sender As Object, e As EventArgs) Handles txTujuan.TextChanged

        txTujuan.ReadOnly = True
        Try
            Dim prefix As String = txTujuan.Text
            Dim daftarOperator As Object
            Dim dataOperator As String
            txTujuan.ForeColor = Color.Black
            ' PULSA, PULSA TRANSFER and ORBIT must match the header exactly, while the other
            ' categories only need to appear in it. Any other header, including "KONFIRMASI
            ' TRANSAKSI", skips the lookup entirely.
            If transaksiFix.txHeadertrx.Text = "PULSA" Or (transaksiFix.txHeadertrx.Text = "PULSA TRANSFER") Or (transaksiFix.txHeadertrx.Text = "ORBIT") Or (transaksiFix.txHeadertrx.Text.Contains("PAKET DATA")) Or (transaksiFix.txHeadertrx.Text.Contains("TELEPON DAN SMS")) Or (transaksiFix.txHeadertrx.Text.Contains("VOUCHER DATA")) Or (transaksiFix.txHeadertrx.Text.Contains("MASA AKTIF")) Then
                ' Requests fire only at exactly four characters. Typing "0812" sends one request
                ' with prefix=0812. A fifth digit matches no branch and leaves the tiles as they
                ' are. The placeholder texts are longer than four characters, so they never
                ' trigger a request.
                If prefix.Length = 4 Then
                    ' PULSA uses the PREPAID category. Each tile is named after its "kode" and
                    ' shows OPEN in green, or CLOSE in red when "gangguan" is "1".
                    If transaksiFix.txHeadertrx.Text = "PULSA" Then
                        ResetUc()
                        Dim par As New PublicVar.MyParameters
                        par.path = "/api/v1/product/category/PREPAID/operators?prefix=" + prefix

                        par.url = apisvc
                        par.body = "GET"
                        par.aksi = "getProd"
                        Dim hasilJson As String = fungsiAuth2(par)
                        Dim VarJson As Object = JsonConvert.DeserializeObject(hasilJson)
                        dataOperator = VarJson.GetValue("data").ToString
                        daftarOperator = JsonConvert.DeserializeObject(dataOperator)
                        Dim jumlah As Object = daftarOperator.Count


                        If jumlah >= 1 Then
                            For i = 0 To jumlah - 1
                                Dim NumIcon As New UserControl2
                                NumIcon.Name = daftarOperator(i).GetValue("kode").ToString
                                NumIcon.Label1.Text = daftarOperator(i).GetValue("nama").ToString.ToUpper

                                If daftarOperator(i).GetValue("gangguan").ToString = "1" Then
                                    NumIcon.btnTranswhite.Text = "CLOSE"
                                    NumIcon.btnTranswhite.BackColor = System.Drawing.Color.DarkRed
                                Else
                                    NumIcon.btnTranswhite.Text = "OPEN"
                                    NumIcon.btnTranswhite.BackColor = System.Drawing.Color.DarkGreen
                                End If
                                NumIcon.kode.Text = daftarOperator(i).GetValue("kode").ToString
                                Daftarkategori1.Controls.Add(NumIcon)
                            Next
                            Daftarkategori1.Visible = True
                            Halamanhlrkosong.Visible = False
                            Daftarproduk1.Visible = False
                            Daftarkategori1.Visible = True
                        Else
                            Halamanhlrkosong.Visible = True
                            Daftarproduk1.Visible = False
                            Daftarkategori1.Visible = False
                        End If
                    ElseIf transaksiFix.txHeadertrx.Text.Contains("ORBIT") Or transaksiFix.txHeadertrx.Text.Contains("PULSA TRANSFER") Or (transaksiFix.txHeadertrx.Text.Contains("PAKET DATA")) Or (transaksiFix.txHeadertrx.Text.Contains("TELEPON DAN SMS")) Or (transaksiFix.txHeadertrx.Text.Contains("VOUCHER DATA")) Or (transaksiFix.txHeadertrx.Text.Contains("MASA AKTIF")) Then
                        ResetUc()
                        Dim par As New PublicVar.MyParameters
                        ' Maps the header to a category segment in the path. For example, "PAKET
                        ' DATA" gives internet, and "PULSA TRANSFER" gives pres. The phrases do
                        ' not overlap, so the order of these tests does not change the result.
                        If transaksiFix.txHeadertrx.Text.ToLower.Contains("paket data") Then
                            par.path = "/api/v1/product/category/internet/operators?prefix=" + prefix
                        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("telepon dan sms") Then
                            par.path = "/api/v1/product/category/sms-telp/operators?prefix=" + prefix
                        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("voucher data") Then
                            par.path = "/api/v1/product/category/vinternet/operators?prefix=" + prefix
                        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("masa aktif") Then
                            par.path = "/api/v1/product/category/maktif/operators?prefix=" + prefix
                        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("pulsa transfer") Then
                            par.path = "/api/v1/product/category/pres/operators?prefix=" + prefix
                        ElseIf transaksiFix.txHeadertrx.Text.ToLower.Contains("orbit") Then
                            par.path = "/api/v1/product/category/orbit/operators?prefix=" + prefix
                        End If

                        par.url = apisvc
                        par.body = "GET"
                        par.aksi = "getProd"
                        Dim hasilJson As String = fungsiAuth2(par)
                        Dim VarJson As Object = JsonConvert.DeserializeObject(hasilJson)
                        dataOperator = VarJson.GetValue("data").ToString
                        daftarOperator = JsonConvert.DeserializeObject(dataOperator)
                        Dim jumlah As Object = daftarOperator.Count
                        Dim batas As Integer = 0
                        Dim baris As Integer = 0
                        If jumlah >= 1 Then
                            For i = 0 To jumlah - 1
                                Dim NumIcon As New UserControl2
                                Dim nama As String = daftarOperator(i).GetValue("nama").ToString
                                Dim kode As String = daftarOperator(i).GetValue("kode").ToString
                                Dim produknama As String = daftarOperator(i).GetValue("nama").ToString
                                Dim produkharga As String = daftarOperator(i).GetValue("nama").ToString

                                NumIcon.Label1.Text = produknama.ToUpper
                                ' A tile with "gangguan" "1" keeps a red CLOSE button and gets no
                                ' kode. Any other tile gets its kode and hides the status button.
                                If daftarOperator(i).GetValue("gangguan").ToString = "1" Then
                                    NumIcon.btnTranswhite.Text = "CLOSE"
                                    NumIcon.btnTranswhite.BackColor = System.Drawing.Color.DarkRed
                                    NumIcon.Text = produknama.ToUpper
                                Else
                                    NumIcon.Visible = True
                                    NumIcon.Text = produknama.ToUpper
                                    NumIcon.kode.Text = kode
                                    NumIcon.btnTranswhite.Visible = False
                                End If

                                Daftarkategori1.Controls.Add(NumIcon)
                                Daftarkategori1.Visible = True
                            Next
                            Halamanhlrkosong.Visible = False
                            Daftarproduk1.Visible = False
                            Daftarkategori1.Visible = True
                        Else
                            Halamanhlrkosong.Visible = True
                            Daftarproduk1.Visible = False
                            Daftarkategori1.Visible = False
                        End If
                    End If
                ElseIf prefix.Length < 4 Then
                    Halamanhlrkosong.Visible = True
                    Daftarproduk1.Visible = False
                    Daftarkategori1.Visible = False
                End If
            End If

        Catch ex As Exception
            Halamanhlrkosong.Visible = True
            Daftarproduk1.Visible = False
            Daftarkategori1.Visible = False
        End Try
        txTujuan.ReadOnly = False
    End Sub




    Private Sub btnKembaliaktivasi_Click(sender As Object, e As EventArgs) Handles btnKembaliaktivasi.Click
        TrxAktivasi.Visible = False
    End Sub

    Private Async Sub btnLanjuttrx_Click(sender As Object, e As EventArgs) Handles btnLanjuttrx.Click
        ' Headers containing "aktivasi" go to the activation panel. Everything else goes through
        ' destination checks to the confirmation panel.
        If transaksiFix.txHeadertrx.Text.ToLower.Contains("aktivasi") Then
            If tampungantrx.Text.Trim = "" Then
                callMsgbox("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", "Informasi", 1, "Oke")
                Exit Sub
            End If
            ' Clearing first keeps exactly one UserControl5 preview in the panel after each press.
            ProdukAktivasiTerpilih.Controls.Clear()
            ' tampungantrx must hold at least four pipe-separated fields in the order
            ' code|name|price|points. For example, "X1|Paket A|Rp 5000|10" gives price 5000 once
            ' "Rp " is removed. A price that is not plain digits throws here, outside the Try.
            Dim produkTerpilih As String() = tampungantrx.Text.Split("|")
            Dim kodepro As String = produkTerpilih(0)
            Dim namapro As String = produkTerpilih(1)
            Dim poinpro As String = produkTerpilih(3)
            Dim hargapro As String = Integer.Parse(produkTerpilih(2).Replace("Rp ", ""))
            Try
                Dim NumIcon1 As New UserControl5
                NumIcon1.Name = kodepro
                NumIcon1.txNamaproduk.Text = namapro
                NumIcon1.txHargaproduk.Text = "Rp " & hargapro
                NumIcon1.txPoinproduk.Text = poinpro
                NumIcon1.btnStatusproduk.Text = "OPEN"
                NumIcon1.btnStatusproduk.BackColor = System.Drawing.Color.DarkGreen
                ProdukAktivasiTerpilih.Controls.Add(NumIcon1)
            Catch ex As Exception

            End Try


            txHarga.Text = "Rp " & hargapro
            ' Swaps the regular form for the activation form. btnKembaliaktivasi later hides the
            ' activation form again but does not show TrxReguler.
            TrxAktivasi.Visible = True
            TrxReguler.Visible = False
        Else
            ' Numbers of eight characters or fewer are rejected, as is text still holding a
            ' placeholder, caught by "tujuan". So "08123456" fails and "081234567" passes.
            If txTujuan.Text.Length <= 8 Or txTujuan.Text.ToLower.Contains("tujuan") Then
                callMsgbox("Silahkan priksa kembali nomor " & vbCrLf & " tujuan anda !", "Informasi", 1, "Oke")
            ElseIf tampungantrx.Text.Trim = "" Then
                callMsgbox("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", "Informasi", 1, "Oke")
            Else
                Dim produkTerpilih As String() = tampungantrx.Text.Split("|")
                Dim kodepro As String = produkTerpilih(0)
                Dim namapro As String = produkTerpilih(1)
                Dim poinpro As String = produkTerpilih(3)
                Dim hargapro As String = Integer.Parse(produkTerpilih(2).Replace("Rp ", ""))
                Try
                    ' This header text is what the TextChanged lookup and this button test. Once
                    ' it is set, typing in txTujuan no longer matches any category, so Button10
                    ' puts back the header kept here.
                    headerProduk = transaksiFix.txHeadertrx.Text
                    transaksiFix.txHeadertrx.Text = "KONFIRMASI TRANSAKSI"
                    ' The confirmation fields are what Button9 reads, so the purchase uses these
                    ' copies and not the live input or tampungantrx.
                    txTujuankonfirmasi.Text = txTujuan.Text
                    txKodekonfirmasi.Text = kodepro.ToUpper
                    txNamakonfirmasi.Text = namapro.ToUpper
                    txHargakonfirmasi.Text = "Rp " & hargapro.ToUpper
                    txPoinkonfirmasi.Text = poinpro.ToUpper
                    KONFIRMASITRX.Visible = True
                    panelutamaproduk.Visible = False
                Catch ex As Exception

                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Sends the purchase built from the confirmation fields and the stored PinTransaksi. The price
    ''' is parsed back from text such as "Rp 5000" to 5000.
    ''' </summary>
    Private Async Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Try
            Dim par As New PublicVar.MyTRXParameters
            par.kodeProd = txKodekonfirmasi.Text.Trim
            par.tujuan = txTujuankonfirmasi.Text.Trim
            par.pin = PublicVar.PinTransaksi.Trim
            par.harga = Integer.Parse(txHargakonfirmasi.Text.Replace("Rp ", ""))
            par.voucher = txVoucher.TextBox1.Text.Trim

            Dim hasil As String = Await fungsiTRXBUY(par)
            ' The reply is "message|status". 204 refreshes the history view. 202 hides the
            ' transaction form and shows the login form. Any other status refreshes history and
            ' then shows the message.
            Dim datx As String() = hasil.Split("|")
            Dim hasil_aktivasi As String = datx(0)
            ' A reply without "|" throws here, and the error ends in the catch below with the
            ' generic message instead of the server's text.
            Dim statusx As String = datx(1)

            If statusx = "204" Then
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
            ElseIf statusx = "202" Then
                kembaliLogin()
            Else
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
                callMsgbox(hasil_aktivasi, "Sellezo Informasi Transaksi#" + statusx, "infoTRX", "OKE")
            End If

        Catch ex As Exception
            ' Every failure in the handler ends here with one generic message, whether it came
            ' from parsing the price, the request itself, or splitting the reply.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try

    End Sub
End Class
