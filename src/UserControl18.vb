Imports Newtonsoft.Json

''' <summary>
''' Promo page of transaksiFix (Transaksipromo): cuan, digipost, flash sale, omni channel and
''' transfer. A page lists its products (flash sale: its operators first, through UserControl2);
''' a product tile writes tampungantrx, LANJUT confirms it for the number in txTujuan and BAYAR
''' pays it, as UserControl3 does.
''' </summary>
Public Class UserControl18
    ''' <summary>
    ''' Loads the cuan products for the category into produkCuan and hands back the category name
    ''' unchanged; the next two functions do the same for digipost and transfer.
    ''' </summary>
    Function GetkategoriPromo(kategori As String) As String
        Produk(kategori, produkCuan)
        Return kategori
    End Function

    Function Getkategori(kategori As String) As String
        Produk(kategori, produkDigipost)
        Return kategori
    End Function

    Function Getkategoritransfer(kategori As String) As String
        Produk(kategori, produkTransfer)
        Return kategori
    End Function

    ''' <summary>
    ''' Flash sale lists the category's operators rather than products, and hides the product page
    ''' and confirmation so only the operator list shows.
    ''' </summary>
    Function Getkategoriflash(kategori As String) As String
        isiOperator(kategori, kategoriFlashsale)
        kategoriFlashsale.Visible = True
        halamanTransaksiflashsale.Visible = False
        KONFIRMASITRX.Visible = False
        Return kategori
    End Function

    ''' <summary>
    ''' The products of the category's operators, cheapest first, as UserControl5 tiles.
    ''' </summary>
    Private Sub Produk(kategori As String, daftar As FlowLayoutPanel)
        ' Clearing the held selection means a product picked under an earlier category can no
        ' longer be confirmed by LANJUT.
        daftar.Controls.Clear()
        tampungantrx.Text = ""
        KONFIRMASITRX.Visible = False
        ' One request per operator, and each operator's products are sorted on their own, so the
        ' list is cheapest-first within an operator, not across the whole category.
        For Each operasi In GetOperator(kategori)
            Dim par As New PublicVar.MyParameters
            par.path = "/api/v1/product/operator/" & operasi.GetValue("kode").ToString & "/products"
            par.url = apisvc
            par.body = "GET"
            par.aksi = "getProd"
            Try
                ' The call is not awaited; a failed request or missing "data" skips only this
                ' operator, and the others still load.
                Dim produk As Newtonsoft.Json.Linq.JArray = JsonConvert.DeserializeObject(JsonConvert.DeserializeObject(fungsiAuth2(par)).GetValue("data").ToString)
                ' OrderBy reads every price before yielding, so a non-numeric "harga" throws
                ' before any of this operator's tiles are added.
                For Each item In produk.OrderBy(Function(p) CDbl(p("harga")))
                    Dim tile As New UserControl5
                    tile.Name = item("kode").ToString
                    tile.txNamaproduk.Text = item("nama").ToString.ToUpper
                    tile.txHargaproduk.Text = "Rp " & item("harga").ToString
                    tile.txPoinproduk.Text = item("poin").ToString & " POIN"
                    ' Only "false" in any letter case shows OPEN in green; "true", empty or any
                    ' other text shows CLOSE in red.
                    tile.btnStatusproduk.Text = If(item("gangguan").ToString.ToLower = "false", "OPEN", "CLOSE")
                    tile.btnStatusproduk.BackColor = If(item("gangguan").ToString.ToLower = "false", Color.DarkGreen, Color.DarkRed)
                    daftar.Controls.Add(tile)
                Next
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Sub btnLanjuttrx_Click(sender As Object, e As EventArgs) Handles btnLanjuttrx.Click
        ' The length is counted untrimmed: "08123456" has 8 characters and is refused, while a
        ' 9-character number passes.
        If txTujuan.Text.Length <= 8 Then
            callMsgbox("Silahkan priksa kembali nomor " & vbCrLf & " tujuan anda !", "Informasi", 1, "Oke")
        ElseIf tampungantrx.Text.Trim = "" Then
            callMsgbox("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", "Informasi", 1, "Oke")
        Else
            Dim produkTerpilih As String() = tampungantrx.Text.Split("|")
            txTujuankonfirmasi.Text = txTujuan.Text
            txKodekonfirmasi.Text = produkTerpilih(0).ToUpper
            txNamakonfirmasi.Text = produkTerpilih(1).ToUpper
            ' The price is re-parsed, so "Rp 15000" becomes 15000 and shows as "Rp 15000".
            txHargakonfirmasi.Text = "Rp " & Integer.Parse(produkTerpilih(2).Replace("Rp ", ""))
            KONFIRMASITRX.Visible = True
            KONFIRMASITRX.BringToFront()
        End If
    End Sub

    Private Async Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Await bayarTRX(txKodekonfirmasi.Text, txTujuankonfirmasi.Text, txHargakonfirmasi.Text, txVoucher.Text)
        ' The confirmation closes once the payment call has finished.
        KONFIRMASITRX.Visible = False
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' The selection and destination are kept, so LANJUT can reopen the same confirmation.
        KONFIRMASITRX.Visible = False
    End Sub
End Class
