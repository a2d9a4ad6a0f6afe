' Handles four buttons on this partial user control: listing downlines, showing the referral code
' as a QR image, requesting a commission exchange, and confirming or sending a product purchase.
' Each handler fills a MyParameters or MyTRXParameters object and awaits fungsiAuth or
' fungsiTRXBUY against apisvc. It then reads the JSON or pipe-separated reply and fills text boxes
' or switches panel visibility. Form-level values such as apisvc, PinTransaksi, autoPin, markup
' and refferal are read or written across handlers. resetHalaman is called before a chosen panel
' is made visible.
Imports System.Net.WebRequestMethods
Imports System.Reflection.Emit
Imports System.Reflection.Metadata.Ecma335
Imports System.Runtime.Remoting
Imports System.Security.Cryptography
Imports System.Web.Util.Pair
Imports iTextSharp.text
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RestSharp
Imports ZXing

Partial Public Class UserControl10
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shows the downline page and rebuilds its list from the server on every click.
    ''' </summary>
    Private Async Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        resetHalaman()
        Me.Halamandownlineanda.Visible = True
        Button1.Text = "Menu Profil"

        Try
            Dim myPar = New MyParameters
            myPar.path = "/api/v1/downline"
            myPar.url = apisvc
            myPar.body = "get"
            myPar.aksi = "getProddetail"
            Dim oResult = Await fungsiAuth(myPar)
            ' DeserializeObject without a type argument yields a JObject at run time, so GetValue
            ' and Count here are late-bound calls.
            Dim jsonHasil = JsonConvert.DeserializeObject(oResult)
            ' The "data" part is turned back into text and parsed again so that downline becomes
            ' the array of agents and Count is its element count.
            Dim dataTeks = jsonHasil.getvalue("data").ToString
            Dim downline = JsonConvert.DeserializeObject(dataTeks)
            Dim jmlprod = downline.Count
            Dim i = 0
            ' Clearing first keeps repeated clicks from stacking duplicate rows.
            Me.daftardownline.Controls.Clear()

            If jmlprod > 0 Then

                For j = 0 To jmlprod - 1
                    Dim ctlist As New UserControl15
                    ' Each row control is named by the agent's kode, so names follow the server's
                    ' codes.
                    ctlist.Name = downline(j).GetValue("kode").ToString
                    ctlist.txKodeagen.Text = downline(j).GetValue("kode").ToString.ToUpper
                    ' saldo must parse as an Int32. For example 15000 becomes "Rp 15000" with no
                    ' grouping. A decimal or oversized value throws and falls to the Catch below.
                    ctlist.txSaldo.Text = "Rp " & Integer.Parse(downline(j).GetValue("saldo"))
                    Me.daftardownline.Controls.Add(ctlist)
                Next
                daftardownline.Visible = True
                paneldownlinekosong.Visible = False
            Else
                ' An empty array hides the list and shows the empty-downline panel instead.
                daftardownline.Visible = False
                paneldownlinekosong.Visible = True
            End If

        Catch ex As Exception
            ' Network errors, a missing "data" key and parse errors all end in this single
            ' message.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the referral page, loads the code and markup, and draws the code as a QR image. Any
    ''' failure is swallowed, leaving the page with whatever values it held before.
    ''' </summary>
    Private Async Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Try
            resetHalaman()
            Me.Halamanrefferal.Visible = True
            Button1.Text = "Menu Profil"

            Dim myPar = New MyParameters
            myPar.path = "/api/v1/refcode"
            myPar.url = apisvc
            myPar.body = "get"
            myPar.aksi = "getProddetail"
            Dim oResult = Await fungsiAuth(myPar)
            Dim jsonHasil = JsonConvert.DeserializeObject(oResult)
            Dim kodeReferal = jsonHasil.getvalue("data").getvalue("referenceCode").ToString

            ' Stored in the form-level markup field as well as shown in txMarkupreff below.
            markup = jsonHasil.getvalue("data").getvalue("markup").ToString
            Dim barcodeWriter = New BarcodeWriter
            Dim encodingOptions As New ZXing.QrCode.QrCodeEncodingOptions With {
            .CharacterSet = "UTF-8"
        }
            barcodeWriter.Options = encodingOptions
            barcodeWriter.Format = ZXing.BarcodeFormat.QR_CODE
            ' encodingOptions was already assigned to the writer, and it is the same object, so
            ' setting the size here still takes effect. The QR is rendered at the PictureBox's
            ' current size.
            encodingOptions.Width = PictureBox1.Width
            encodingOptions.Height = PictureBox1.Height
            Dim qr = barcodeWriter.Write(kodeReferal)
            refferal = kodeReferal
            TextBox7.Text = kodeReferal
            txMarkupreff.Text = markup
            PictureBox1.Image = New Bitmap(qr)
            ' Puts both fields back in view mode: read-only, edit buttons shown, save buttons
            ' hidden.
            txMarkupreff.ReadOnly = True
            TextBox7.ReadOnly = True
            btnSimpanMarkup.Visible = False
            btnEditMarkup.Visible = True
            btnEditreff.Visible = True
            btnSimpanreff.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requests exchange of txKomisitukar from the cashback balance, either directly when autoPin
    ''' is set or after approval in the tukarKomisi dialog.
    ''' </summary>
    Private Async Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' The balance may carry thousands separators, e.g. "25,000" reads as 25000 under a
        ' comma-grouping culture. The requested amount must be a plain integer. Requests above the
        ' balance go to the Else message.
        If Integer.Parse(txProfilcashback.Text, System.Globalization.NumberStyles.AllowThousands) >= Integer.Parse(txKomisitukar.Text) Then
            If autoPin = True Then
                Try

                    ' The body is {"Amount": n, "Pin": PinTransaksi}, using the stored transaction
                    ' PIN with no prompt.
                    Dim jObject = New JObject(
                    New JProperty("Amount", Integer.Parse(txKomisitukar.Text)),
                    New JProperty("Pin", PinTransaksi))
                    Dim jBody = JsonConvert.SerializeObject(jObject)
                    Dim myPar = New MyParameters
                    myPar.path = "/api/v1/komisi/request"
                    myPar.url = apisvc
                    myPar.body = jBody
                    myPar.aksi = "tukarkomisi"
                    Dim oResult = Await fungsiAuth(myPar)
                    Dim jsonHasil = JsonConvert.DeserializeObject(oResult)
                    Dim statusCode = jsonHasil.GetValue("statusCode").ToString
                    ' statusCode is compared as text, so only the exact string "200" counts as
                    ' success.
                    If statusCode = "200" Then
                        callMsgbox("Komisi anda berhasil di tukarkan,Silahkan hubungi CS Sellezo Pulsa!", "Tukar komisi sellezo sukses", "info", "OKE")
                    Else
                        callMsgbox(vbNewLine & vbNewLine & "Silahkan hubungi CS Sellezo Pulsa!", "Tukar komisi sellezo error", "info", "OKE")
                    End If

                Catch ex As Exception
                    callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Tukar komisi sellezo error", "info", "OKE")
                End Try

            Else
                ' The dialog is modal; its HasilPersetujuan property decides whether the request
                ' is sent at all.
                Dim HasilPersetujuan = New tukarKomisi

                HasilPersetujuan.ShowDialog()

                If HasilPersetujuan.HasilPersetujuan = True Then

                    Try

                        Dim jObject = New JObject(
                            New JProperty("Amount", Integer.Parse(txKomisitukar.Text)),
                            New JProperty("Pin", PinTransaksi))
                        Dim jBody = JsonConvert.SerializeObject(jObject)
                        Dim myPar = New MyParameters
                        myPar.path = "/api/v1/komisi/request"
                        myPar.url = apisvc
                        myPar.body = jBody
                        myPar.aksi = "tukarkomisi"
                        Dim oResult = Await fungsiAuth(myPar)
                        Dim jsonHasil = JsonConvert.DeserializeObject(oResult)
                        Dim statusCode = jsonHasil.GetValue("statusCode").ToString
                        If statusCode = "200" Then

                        Else
                            callMsgbox(vbNewLine & vbNewLine & "Silahkan hubungi CS Sellezo Pulsa!", "Tukar komisi sellezo error", "info", "OKE")

                        End If

                    Catch ex As Exception
                        callMsgbox(vbNewLine & "Sistem masih dalam maintenance /cek koneksi internet anda", "Tukar komisi sellezo error", "info", "OKE")
                    End Try
                End If
            End If
        Else
            callMsgbox(vbNewLine & vbNewLine & "Sisa cashback anda tidak mencukupi", "Tukar komisi sellezo ", "info", "OKE")
        End If
    End Sub

    ''' <summary>
    ''' Validates the purchase form, then either opens the confirmation panel for priced products or
    ''' buys directly through fungsiTRXBUY.
    ''' </summary>
    Private Async Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Rejects destinations of eight characters or fewer, or containing "tujuan" in any letter
        ' case.
        If txTujuan.Text.Length <= 8 Or txTujuan.Text.ToLower.Contains("tujuan") = True Then
            callMsgbox("Silahkan priksa kembali nomor " & vbNewLine &
                       " tujuan anda !", "Informasi", vbOK, "")
            Exit Sub
        ElseIf txTampungantrx.Text.Trim = "" Then
            callMsgbox("Silahkan pilih produk yang akan " & vbNewLine &
                       " di transaksikan !", "Informasi", vbOK, "")
            Exit Sub
        ElseIf Not Integer.TryParse(txNominal.Text, Nothing) Then
            callMsgbox("Nominal hanya menerima " & vbNewLine & "input dalam bentuk angka !", "Informasi", vbOK, "")
            Exit Sub
        End If

        ' txTampungantrx holds "code|name|Rp price|points"; indexes 0 to 3 are read below, so
        ' fewer than four fields throws.
        Dim produkTerpilih = txTampungantrx.Text.Split("|")
        Dim kodeProd = produkTerpilih(0)
        Dim namaProd = produkTerpilih(1)
        Dim pointProd = produkTerpilih(3)
        ' Displayed price is base plus nominal, e.g. "Rp 10000" with nominal 2500 gives "12500".
        Dim hargaProd = CStr(Integer.Parse(produkTerpilih(2).Replace("Rp ", "")) + Integer.Parse(txNominal.Text))
        Dim tujuanProd = txTujuan.Text


        ' A base price above zero goes to the confirmation panel; zero or less sends the purchase
        ' immediately.
        If Integer.Parse(produkTerpilih(2).Replace("Rp ", "")) > 0 Then
            Try
                transaksiFix.txHeadertrx.Text = "KONFIRMASI TRANSAKSI"
                txTujuankonfirmasi.Text = txTujuan.Text
                txKodekonfirmasi.Text = kodeProd.ToUpper
                txNamakonfirmasi.Text = namaProd.ToUpper
                txHargakonfirmasi.Text = "Rp " & hargaProd.ToUpper
                txPoinkonfirmasi.Text = pointProd.ToUpper
                TextBox1.Text = txNominal.Text
                Tariksaldo.Visible = False
                KONFIRMASITRXNONPPOB.Visible = True
            Catch ex As Exception

            End Try
        Else


            Try

                Dim mypar = New MyTRXParameters
                mypar.kodeProd = kodeProd
                mypar.tujuan = tujuanProd
                mypar.pin = PinTransaksi.Trim
                ' The direct purchase sends the base price only, without txNominal.
                mypar.harga = Integer.Parse(produkTerpilih(2).Replace("Rp ", ""))
                mypar.voucher = txVoucher.TextBox1.Text.Trim

                Dim hasil = Await fungsiTRXBUY(mypar)

                ' The reply is "message|code". 204 refreshes the transaction history silently, and
                ' 202 returns to login. Any other code refreshes history and shows the message
                ' with the code in the title.
                Dim bagianHasil = hasil.Split("|")
                Dim respon = bagianHasil(0)
                Dim kodestatus = bagianHasil(1)
                If kodestatus = "204" Then
                    transaksiFix.btnRiwayat.PerformClick()
                    transaksiFix.btnTransaksihist.PerformClick()
                ElseIf kodestatus = "202" Then
                    kembaliLogin()

                Else
                    transaksiFix.btnRiwayat.PerformClick()
                    transaksiFix.btnTransaksihist.PerformClick()
                    callMsgbox(respon, "Sellezo Informasi Transaksi#" & kodestatus, "infoTRX", "OKE")

                End If

            Catch ex As Exception
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
            End Try
        End If
    End Sub

End Class
