' Handles the clicks on this user control: buying a confirmed product, opening the
' receipt-printing page, listing a date range of transactions as receipt cards, and saving a
' referral code or default markup. Each network action fills a parameter object, awaits a shared
' helper (fungsiTRXBUY or fungsiAuth) and parses the reply text. The referral and markup saves
' follow one pattern: on any parsed server reply they show the edit button, hide the save button
' and lock the text box, and only status 200 copies the new text into the shared refferal or
' markup value; other replies restore the box from it. Exceptions end in a generic
' maintenance/connection message box.
Imports System.Data.SQLite
Imports RestSharp
Imports Microsoft.Web.WebView2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports mainForm.PublicVar
Imports System.Net.WebRequestMethods
Imports System.Web


Partial Public Class UserControl10
    Inherits System.Windows.Forms.UserControl

    Private Async Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Try
            Dim myParam As New MyTRXParameters
            myParam.kodeProd = txKodekonfirmasi.Text.Trim
            myParam.tujuan = txTujuankonfirmasi.Text.Trim
            myParam.pin = PinTransaksi.Trim
            ' Only the "Rp " prefix is removed, so "Rp 10000" parses to 10000, while text with a
            ' separator such as "Rp 10.000" makes Int32.Parse throw and the click shows the
            ' maintenance message.
            myParam.harga = Int32.Parse(txHargakonfirmasi.Text.Replace("Rp ", ""))
            myParam.voucher = txVoucher.TextBox1.Text.Trim
            Dim resp As String = Await fungsiTRXBUY(myParam)
            ' The response is expected as "message|code"; a reply without "|" throws here and the
            ' click ends with the maintenance message.
            Dim res() = resp.Split("|")
            Dim msg = res(0)
            Dim code = res(1)
            ' Code 204 and the fallback branch both refresh history by clicking the two history
            ' buttons. Only the fallback also shows the server message, with the code added to the
            ' title, for example "...Transaksi#500".
            If code = "204" Then
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
            ElseIf code = "202" Then
                ' Code 202 hides the transaction window and returns to the login form without
                ' refreshing history.
                kembaliLogin()
            Else
                transaksiFix.btnRiwayat.PerformClick()
                transaksiFix.btnTransaksihist.PerformClick()
                callMsgbox(msg, "Sellezo Informasi Transaksi#" + code, "infoTRX", "OKE")
            End If
        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Sub

    Private Async Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Try
            ' Errors here go to a plain MessageBox with the exception text rather than callMsgbox.
            ' Nothing is awaited, so the handler runs synchronously.
            Process.Start("https://portal.example/cetakstruk.php")
        Catch ex As Exception
            MessageBox.Show("Terjadi kesalahan: " & ex.Message)
        End Try

    End Sub


    Private Async Sub btnCariproduk_Click(sender As Object, e As EventArgs) Handles btnCariproduk.Click
        Try
            Dim myparam As New PublicVar.MyParameters
            ' The date pickers are formatted yyyy-MM-dd, and the request asks for one fixed page:
            ' up to 1000 records, skip 0, type T.
            myparam.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=1000&skip=0&type=T"
            myparam.url = apisvc
            myparam.body = "GET"
            myparam.aksi = "GetHistori"
            Dim response = Await fungsiAuth(myparam)
            Dim jsonHasil = JsonConvert.DeserializeObject(response)
            ' The reply is late-bound as Object, and "data" is turned back into text and parsed
            ' again so that count and indexing resolve at run time. A reply without "data" throws
            ' and lands in the catch.
            Dim objData = jsonHasil.GetValue("data").ToString
            Dim objdataTRX As Object = JsonConvert.DeserializeObject(objData)
            Dim counttrx = objdataTRX.count
            Dim statusTrx As String
            ' Old receipt cards are removed first, so each search replaces the list instead of
            ' appending to it.
            HalamanHistoryTransaksi.Controls.Clear()

            If counttrx >= 1 Then
                For i = 0 To (counttrx - 1) Step 1
                    statusTrx = objdataTRX(i).GetValue("status").ToString
                    ' Only rows with status "20" become cards. If rows exist but none has status
                    ' 20, the list panel is still shown, empty, and the no-data panel stays
                    ' hidden.
                    If statusTrx = "20" Then
                        Dim struk = New UserControl14

                        struk.Name = objdataTRX(i).GetValue("kode_transaksi").ToString
                        ' The product name is the keterangan text before its first ".", so "Pulsa
                        ' 10k.0812" shows "Pulsa 10k".
                        struk.txNamaProduk.Text = objdataTRX(i).GetValue("keterangan").ToString.Split(".")(0)
                        ' The amount must be a whole number. A decimal value makes Int32.Parse
                        ' throw and aborts the whole list. N0 adds group separators from the
                        ' current culture, for example 10000 becomes "Rp 10,000" under en-US.
                        struk.txHarga.Text = "Rp " & String.Format("{0:N0}", Int32.Parse(objdataTRX(i).GetValue("jumlah").ToString))
                        struk.txtampungandatatrx.Text = objdataTRX(i).ToString
                        struk.txTujuan.Text = objdataTRX(i).GetValue("keterangan").ToString
                        struk.txTgl.Text = objdataTRX(i).GetValue("tanggal").ToString.Replace("T", " ")
                        struk.txSn.Text = objdataTRX(i).GetValue("sn").ToString

                        HalamanHistoryTransaksi.Controls.Add(struk)
                    End If
                Next
                Halamancetakstruk.Visible = True
                HalamanHistoryTransaksi.Visible = True
                Halamanhistorydatanotif.Visible = False
            Else
                Halamancetakstruk.Visible = True
                HalamanHistoryTransaksi.Visible = False
                Halamanhistorydatanotif.Visible = True
            End If

        Catch ex As Exception
            ' A failure shows the same panels as an empty result, so the user sees the no-data
            ' view.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
            Halamancetakstruk.Visible = True
            HalamanHistoryTransaksi.Visible = False
            Halamanhistorydatanotif.Visible = True
        End Try

    End Sub

    Private Async Sub btnSimpanreff_Click(sender As Object, e As EventArgs) Handles btnSimpanreff.Click

        Try
            ' The body is {"ReferenceCode": text}, sent exactly as typed, without trimming.
            Dim dataproduk As New JObject(
                New JProperty("ReferenceCode", TextBox7.Text)
                )

            Dim stringdataproduk = JsonConvert.SerializeObject(dataproduk)
            Dim myparam As New PublicVar.MyParameters
            myparam.path = "/api/v1/refcode"
            myparam.url = apisvc
            myparam.body = stringdataproduk
            myparam.aksi = "reffedit"
            Dim response = Await fungsiAuth(myparam)
            Dim jsonHasil = JsonConvert.DeserializeObject(response)
            If jsonHasil.GetValue("statusCode").ToString = "200" Then
                btnEditreff.Visible = True
                btnSimpanreff.Visible = False
                TextBox7.ReadOnly = True
                TextBox7.Text = TextBox7.Text
                ' refferal changes only on status 200, so later rejected edits restore the box to
                ' the last accepted code.
                refferal = TextBox7.Text
                callMsgbox(vbNewLine + vbNewLine + "Kode refferal berhasil di ubah ", "Sellezo refferal kode", "info", "OKE")
            ElseIf jsonHasil.GetValue("statusCode").ToString = "400" Then
                callMsgbox(vbNewLine + vbNewLine + "Kode refferal sudah di gunakan ", "Sellezo refferal kode", "info", "OKE")
                btnEditreff.Visible = True
                btnSimpanreff.Visible = False
                TextBox7.ReadOnly = True
                TextBox7.Text = refferal
            Else
                btnEditreff.Visible = True
                btnSimpanreff.Visible = False
                TextBox7.ReadOnly = True
                TextBox7.Text = refferal
                callMsgbox(vbNewLine + vbNewLine + "Silahkan hubungi CS Sellezo Pulsa!", "Sellezo refferal error", "info", "OKE")

            End If
        Catch ex As Exception
            ' This path leaves the box editable and the save button visible, so the user can
            ' retry.
            callMsgbox(vbNewLine + "Sistem masih dalam maintenance /cek koneksi internet anda", "Sellezo refferal error", "info", "OKE")
        End Try
    End Sub

    Private Async Sub btnSimpanMarkup_Click(sender As Object, e As EventArgs) Handles btnSimpanMarkup.Click

        Try
            Dim dataproduk As New JObject(
                    New JProperty("Markup", Int32.Parse(txMarkupreff.Text))
                )

            Dim stringdataproduk = JsonConvert.SerializeObject(dataproduk)
            Dim myparam As New PublicVar.MyParameters
            myparam.path = "/api/v1/defmarkup"
            myparam.url = apisvc
            myparam.body = stringdataproduk
            ' The same aksi value as the referral save is used. Only the path and body differ.
            myparam.aksi = "reffedit"
            Dim response = Await fungsiAuth(myparam)
            Dim jsonHasil = JsonConvert.DeserializeObject(response)
            If jsonHasil.GetValue("statusCode").ToString = "200" Then
                btnEditMarkup.Visible = True
                btnSimpanMarkup.Visible = False
                txMarkupreff.ReadOnly = True
                txMarkupreff.Text = txMarkupreff.Text
                ' The text is stored as typed, not the parsed number, so " 500" is sent as 500 but
                ' stored with its space.
                markup = txMarkupreff.Text
                callMsgbox(vbNewLine + vbNewLine + "Markup berhasil di ubah ", "Sellezo markup info", "info", "OKE")
            ElseIf jsonHasil.GetValue("statusCode").ToString = "400" Then
                ' Status 400 restores the box from markup, which is the value from the last
                ' successful save.
                callMsgbox(vbNewLine + vbNewLine + "Nilai markup sama dengan sebelumnya ", "Sellezo markup info", "info", "OKE")
                btnEditMarkup.Visible = True
                btnSimpanMarkup.Visible = False
                txMarkupreff.ReadOnly = True
                txMarkupreff.Text = markup
            Else
                btnEditMarkup.Visible = True
                btnSimpanMarkup.Visible = False
                txMarkupreff.ReadOnly = True
                txMarkupreff.Text = markup
                callMsgbox(vbNewLine + vbNewLine + "Silahkan hubungi CS Sellezo Pulsa!", "Sellezo refferal error", "info", "OKE")

            End If
        Catch ex As Exception
            callMsgbox(vbNewLine + "Sistem masih dalam maintenance /cek koneksi internet anda", "Sellezo refferal error", "info", "OKE")
        End Try

    End Sub
End Class
