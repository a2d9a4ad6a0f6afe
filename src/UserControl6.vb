Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class UserControl6
    ''' <summary>
    ''' Lists the category's postpaid products as UserControl17 tiles in HalamanProdukPPOB.
    ''' </summary>
    Function Getkategorippob(kategori As String) As String
        ' Clearing first means that a failed fetch leaves the page empty instead of showing the
        ' previous category's tiles.
        HalamanProdukPPOB.Controls.Clear()
        HALAMANUTAMAPPOB.Visible = True
        PanelProdukPPOB.Visible = True
        PanelTrxPPOB.Visible = False
        Try
            ' The product list is late-bound. Any exception, such as a missing key, ends the loop
            ' in the empty Catch, and the tiles added up to that point stay on the page.
            Dim produk As Object = GetOperator(kategori)
            For i = 0 To produk.Count - 1
                Dim tile As New UserControl17
                tile.Name = produk(i).GetValue("kode").ToString
                tile.Txkode.Text = produk(i).GetValue("kode").ToString
                tile.TxNamaproduk.Text = produk(i).GetValue("nama").ToString.ToUpper
                ' Only the string "1" marks a product CLOSE. Every other value shows OPEN.
                If produk(i).GetValue("gangguan").ToString = "1" Then
                    tile.btnStatusproduk.Text = "CLOSE"
                    tile.btnStatusproduk.BackColor = System.Drawing.Color.DarkRed
                Else
                    tile.btnStatusproduk.Text = "OPEN"
                    tile.btnStatusproduk.BackColor = System.Drawing.Color.DarkGreen
                End If
                HalamanProdukPPOB.Controls.Add(tile)
            Next
        Catch ex As Exception
        End Try
        ' The category argument is returned unchanged, whether or not the fetch succeeded.
        Return kategori
    End Function

    ''' <summary>
    ''' Opens the bill check of one postpaid product: its check code and its pay code (the one
    ''' that holds "BYR") from the operator's products.
    ''' </summary>
    Sub CekTagPPOB(kode As String, nama As String)
        Try
            Dim par As New MyParameters()
            par.path = "/api/v1/product/operator/" & kode & "/products"
            par.url = apisvc
            par.body = "get"
            par.aksi = "getProd"
            ' The response is parsed twice: its "data" member is turned back into text and parsed
            ' again as the product array.
            Dim jsondt1 = JsonConvert.DeserializeObject(fungsiAuth2(par))
            Dim produk = JsonConvert.DeserializeObject(jsondt1.getvalue("data").ToString)
            ' A product whose code contains "BYR" in any case becomes the pay code, and any other
            ' product becomes the check code. With several of either kind, the last one wins. For
            ' example, codes PLNCEK and PLNBYR give check PLNCEK and pay PLNBYR.
            For i = 0 To produk.Count - 1
                If produk(i).GetValue("kode").ToString.ToUpper.Contains("BYR") Then
                    txKodebyrppob.Text = produk(i).GetValue("kode").ToString
                Else
                    txKodeCekppob.Text = produk(i).GetValue("kode").ToString
                End If
            Next
            ' The panels switch only after the fetch succeeds. On failure the product list stays
            ' in view.
            txNamaProdukTRX.Text = nama
            ' This must be the same text that txTujuan_Click and txTujuan_Leave use, or the
            ' placeholder would not be cleared on focus.
            txTujuanPPOB.Text = "Masukan nomor tujuan anda"
            txTujuanPPOB.ForeColor = Color.Silver
            PanelProdukPPOB.Visible = False
            KONFIRMASIALLPPOB.Visible = False
            PanelTrxPPOB.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks for the bill of txTujuanPPOB the way UserControl2 asks for a check: the check code is
    ''' bought at price 0 and its status text holds one "name:value" line per bill detail, the
    ''' customer name first and the total last. Any other answer is shown as it is.
    ''' </summary>
    Private Async Sub btnCekPPOB_Click(sender As Object, e As EventArgs) Handles btnCekPPOB.Click
        Try
            Dim dataSend As New JObject From {
                New JProperty("ProductCode", txKodeCekppob.Text),
                New JProperty("Price", 0),
                New JProperty("AccountNo", txTujuanPPOB.Text.Trim),
                New JProperty("Pin", PinTransaksi.Trim()),
                New JProperty("VoucherCode", "")}
            Dim param As New MyParameters()
            param.path = "/api/v1/ppob/buy"
            param.url = apisvc
            param.body = JsonConvert.SerializeObject(dataSend)
            param.aksi = "RequestBuy"
            ' The first call returns only an id in "data". The second call fetches the bill text
            ' for that id.
            Dim idCek = JsonConvert.DeserializeObject(Await fungsiAuth(param)).getvalue("data").ToString
            Dim param2 As New MyParameters()
            param2.path = "/api/v1/ppob/buy/" & idCek
            param2.url = apisvc
            param2.body = "get"
            param2.aksi = "Getbuydata"
            Dim tagihan As String = JsonConvert.DeserializeObject(Await fungsiAuth(param2)).getvalue("data").ToString
            Dim baris As String() = tagihan.Split(vbLf)
            ' A last line without "Total:" means no bill was returned, so the whole text is shown
            ' as a message and the confirmation stays hidden.
            If Not baris.Last.StartsWith("Total:") Then
                callMsgbox(tagihan, "Informasi", "info", "OKE")
                Return
            End If
            Dim labels As TextBox() = {txParam2, txParam3, txParam4, txParam5, txParam6, txParam7, txParam8, txParam9}
            Dim titik As TextBox() = {TxAksesorisparam2, TxAksesorisparam3, TxAksesorisparam4, TxAksesorisparam5, TxAksesorisparam6, TxAksesorisparam7, TxAksesorisparam8, TxAksesorisparam9}
            Dim isi As TextBox() = {txIsi2, txIsi3, txIsi4, txIsi5, txIsi6, txIsi7, txIsi8, txIsi9}
            ' Split(":")(1) keeps only the text between the first and second colon. For example,
            ' "Nama:ABC" gives "ABC".
            txIsi1.Text = baris(0).Split(":")(1)
            For i = 0 To labels.Length - 1
                ' Detail lines are indexes 1 to Length-2, and the last index is the total. With 5
                ' lines (name, 3 details, total), slots 0 to 2 are shown, since i+1 < 4, and slots
                ' 3 to 7 are hidden. Details beyond eight lines are not shown.
                Dim ada As Boolean = i + 1 < baris.Length - 1
                labels(i).Visible = ada
                titik(i).Visible = ada
                isi(i).Visible = ada
                If ada Then
                    labels(i).Text = baris(i + 1).Split(":")(0)
                    isi(i).Text = baris(i + 1).Split(":")(1)
                End If
            Next
            txKonfirmtujuanppob.Text = txTujuanPPOB.Text.Trim
            ' The total is kept as the server wrote it. For example, "Total:150000" becomes "Rp
            ' 150000", and Button7 later passes this text as the price.
            Txtottag.Text = "Rp " & baris.Last.Split(":")(1)
            KONFIRMASIALLPPOB.Visible = True
            KONFIRMASIALLPPOB.BringToFront()
        Catch ex As Exception
            ' Every failure, whether network, JSON or a line without a colon, ends here with the
            ' same message.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Sub

    ''' <summary>
    ''' Pays the checked bill with the pay code; the answer is handled as UserControl3.Button9_Click does.
    ''' </summary>
    Private Async Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The values come from the confirmation fields, so the payment uses the number that was
        ' checked, even if txTujuanPPOB was edited afterwards.
        Await bayarTRX(txKodebyrppob.Text, txKonfirmtujuanppob.Text, Txtottag.Text, Aktextbox3.TextBox1.Text)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        KONFIRMASIALLPPOB.Visible = False
        PanelTrxPPOB.Visible = True
    End Sub

    ''' <summary>
    ''' Both typing and Button4 run the filter. It is a case-insensitive substring match, so empty
    ''' text shows every tile.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, Button4.Click
        For Each tile As UserControl17 In HalamanProdukPPOB.Controls
            tile.Visible = tile.TxNamaproduk.Text.ToLower.Contains(TextBox1.Text.Trim.ToLower)
        Next
    End Sub

    ''' <summary>
    ''' PLN TOKEN and PLN PASCABAYAR: the header that UserControl2 routes by, and the category's
    ''' operators as UserControl2 tiles.
    ''' </summary>
    Private Sub btnKategori1_Click(sender As Object, e As EventArgs) Handles btnKategori1.Click, btnKategori2.Click
        ' One handler serves both buttons, and the sender tells them apart.
        Dim token As Boolean = sender Is btnKategori1
        transaksiFix.txHeadertrx.Text = If(token, "PLN TOKEN", "PLN PASCABAYAR")
        ' The product list is cleared here, so no tile from the previous category remains until an
        ' operator is picked again.
        isiOperator(If(token, "plntoken", "plnpasca"), Daftarkategori)
        Daftarproduk.Controls.Clear()
        HALAMANPLN.Visible = False
        HALAMANUTAMANONPPOB.Visible = True
        Daftarkategori.Visible = True
        Daftarproduk.Visible = False
        btnLanjuttrx.Visible = False
    End Sub

    Private Sub btnLanjuttrx_Click(sender As Object, e As EventArgs) Handles btnLanjuttrx.Click
        ' Numbers of 8 characters or fewer are rejected, and so is the placeholder text, which
        ' contains "tujuan".
        If txTujuan.Text.Length <= 8 Or txTujuan.Text.ToLower.Contains("tujuan") Then
            callMsgbox("Silahkan priksa kembali nomor " & vbCrLf & " tujuan anda !", "Informasi", 1, "Oke")
        ElseIf tampungantrx.Text.Trim = "" Then
            callMsgbox("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", "Informasi", 1, "Oke")
        Else
            ' The fields follow the PilihProduk format code|name|Rp price|points.
            Dim produkTerpilih As String() = tampungantrx.Text.Split("|")
            txTujuankonfirmasi.Text = txTujuan.Text
            txKodekonfirmasi.Text = produkTerpilih(0).ToUpper
            txNamakonfirmasi.Text = produkTerpilih(1).ToUpper
            ' Integer.Parse normalizes the price. For example, "Rp 5000" gives 5000 and then "Rp
            ' 5000". A price that is not a plain integer throws here.
            txHargakonfirmasi.Text = "Rp " & Integer.Parse(produkTerpilih(2).Replace("Rp ", ""))
            txPoinkonfirmasi.Text = produkTerpilih(3)
            KONFIRMASITRXNONPPOB.Visible = True
            KONFIRMASITRXNONPPOB.BringToFront()
        End If
    End Sub

    Private Async Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Await bayarTRX(txKodekonfirmasi.Text, txTujuankonfirmasi.Text, txHargakonfirmasi.Text, txVoucher.TextBox1.Text)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        KONFIRMASITRXNONPPOB.Visible = False
    End Sub

    ' The placeholder and digits-only rules of UserControl3's txTujuan.
    Private Sub txTujuan_Click(sender As Object, e As EventArgs) Handles txTujuan.Click, txTujuan.Enter, txTujuanPPOB.Click, txTujuanPPOB.Enter
        ' The same handler serves txTujuan and txTujuanPPOB, so the box is taken from the sender.
        Dim box As TextBox = sender
        If box.Text.Trim.Contains("Masukan nomor tujuan anda") Then
            box.Text = ""
            box.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txTujuan_Leave(sender As Object, e As EventArgs) Handles txTujuan.Leave, txTujuanPPOB.Leave
        Dim box As TextBox = sender
        ' An emptied box gets the silver placeholder back, which btnLanjuttrx's "tujuan" check
        ' then rejects.
        If box.Text = "" Then
            box.Text = "Masukan nomor tujuan anda"
            box.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txTujuan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txTujuan.KeyPress
        ' Only txTujuan is filtered, not txTujuanPPOB. Digits, '.', Backspace and Enter pass
        ' through, and any other key is suppressed after the message.
        If IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr Then
        Else
            callMsgbox("Hanya menerima input dalam bentuk angka !", "Informasi", 1, "Oke")
            e.Handled = True
        End If
    End Sub
End Class
