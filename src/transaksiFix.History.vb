' Loads balance history from the API for the date range set in the tglawalmutasi and
' tglakhirmutasi pickers, and shows each entry as a row control in HalamanHistoryTransaksi. All
' three click handlers follow the same path. Each builds a GET path with a type filter, awaits
' PublicVar.fungsiAuth, parses the response's "data" list, calls kosongkan on the list panel, adds
' one row per entry, then switches panel visibility. They differ only in header text, the type
' value ("T", "2" or empty), the take limit and the row control used. Any exception during the
' request, parsing or filling shows one message box and the empty-result panel.
Imports Microsoft
Imports Newtonsoft.Json
Imports System.Data.SQLite
Imports System.Drawing.Printing
Partial Public Class transaksiFix
    Inherits Form

    ''' <summary>
    ''' Transaction history. Rows are UserControl7 and, unlike the other two lists, also carry a
    ''' target and a coloured status label.
    ''' </summary>
    Private Async Sub btnTransaksihist_Click(sender As Object, e As EventArgs) Handles btnTransaksihist.Click
        Try
            txHeadertrx.Text = "Riwayat Transaksi"
            Dim mp As New PublicVar.MyParameters()
            ' Only the date part of each picker is sent, as yyyy-MM-dd. Because skip is fixed at
            ' 0, at most the first 500 entries in the range are listed.
            mp.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=500&skip=0&type=T"
            mp.url = PublicVar.apisvc
            mp.body = "GET"
            mp.aksi = "GetHistori"
            ' Any exception from this call, or from the parsing and filling below, goes to the
            ' Catch.
            Dim data As String = Await PublicVar.fungsiAuth(mp)
            Dim objekss = JsonConvert.DeserializeObject(data)
            ' The "data" value is turned back into JSON text and parsed again to get the list. If
            ' the response has no "data" key, GetValue gives Nothing and ToString throws into the
            ' Catch.
            Dim datakey As String = objekss.GetValue("data").ToString()
            Dim objekss2 = JsonConvert.DeserializeObject(datakey)
            Dim items = objekss2.count
            ' Called only once the response has parsed, but before the count check, so it also
            ' runs when the range has no entries.
            kosongkan(HalamanHistoryTransaksi)
            If items >= 1 Then

                For x As Integer = 0 To items - 1
                    Dim msguser = New UserControl7()
                    ' Each row control is named by its transaction code.
                    msguser.Name = objekss2(x).GetValue("kode_transaksi").ToString()
                    ' keterangan is expected as "product.target"; with no "." the target is left
                    ' empty.
                    Dim keterangan As String() = objekss2(x).GetValue("keterangan").ToString().Split(".")
                    msguser.txKodeproduk.Text = keterangan(0)
                    msguser.txtujuan.Text = keterangan.ElementAtOrDefault(1)
                    ' Integer.Parse rejects decimals and values over Integer.MaxValue; N0 groups
                    ' thousands by the current culture, e.g. 15000 gives "Rp 15,000" under en-US.
                    ' The remaining balance is read as a Decimal, so large or decimal values show.
                    msguser.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(objekss2(x).GetValue("jumlah").ToString()))
                    ' The status text is compared with 20 numerically at run time: 20 shows
                    ' Sukses, 25 shows Gagal and 5 shows Prosses. A non-numeric status throws into
                    ' the Catch, and rows already added stay in the panel.
                    If objekss2(x).GetValue("status").ToString() = 20 Then
                        msguser.txStatusproduk.Text = "Sukses"
                        msguser.txStatusproduk.BackColor = Color.DarkGreen
                    ElseIf objekss2(x).GetValue("status").ToString() > 20 Then
                        msguser.txStatusproduk.Text = "Gagal"
                        msguser.txStatusproduk.BackColor = Color.DarkRed
                    ElseIf objekss2(x).GetValue("status").ToString() < 20 Then
                        msguser.txStatusproduk.Text = "Prosses"
                        msguser.txStatusproduk.BackColor = Color.Cornsilk
                    End If

                    ' Every "T" in the date text becomes a space, which splits the date and time
                    ' of ISO-style text.
                    msguser.txTgltransaksi.Text = objekss2(x).GetValue("tanggal").ToString().Replace("T", " ")
                    ' saldo_akhir is parsed with the invariant culture, so "." is its decimal
                    ' point on any machine. N0 then drops the decimals by rounding, e.g.
                    ' "12500.75" shows as 12,501 under en-US.
                    msguser.txsaldo.Text = "Sisa saldo " & "Rp " & String.Format("{0:N0}", Decimal.Parse(objekss2(x).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                    ' Each row stores the JSON of the whole result list, not only its own entry.
                    msguser.txtampungandatatrx.Text = objekss2.ToString

                    HalamanHistoryTransaksi.Controls.Add(msguser)
                Next

                ' With entries, the menu and the empty notice are hidden and the list is shown.
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = False
                HalamanHistoryTransaksi.Visible = True
                HistoriTransaksi.Visible = True
            Else
                ' With no entries, the notice panel is shown and the list panel's visibility is
                ' left as it was.
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True
            End If
        Catch ex As Exception
            ' On any failure, the same notice panel as for an empty range is shown.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
            MenuHistori.Visible = False
            Halamanhistorydatanotif.Visible = True
            HistoriTransaksi.Visible = True
        End Try
    End Sub


    ''' <summary>
    ''' Balance-transfer history, sent with type=2 and up to 1000 entries. Rows are UserControl8 and
    ''' show neither a target nor a status.
    ''' </summary>
    Private Async Sub btnHisttransfersal_Click(sender As Object, e As EventArgs) Handles btnHisttransfersal.Click
        Try
            txHeadertrx.Text = "Mutasi Transfer Saldo"
            Dim mp As New PublicVar.MyParameters()
            mp.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=1000&skip=0&type=2"
            mp.url = PublicVar.apisvc
            mp.body = "GET"
            mp.aksi = "GetHistori"
            Dim data As String = Await PublicVar.fungsiAuth(mp)
            Dim info = JsonConvert.DeserializeObject(data)
            Dim datakey As String = info.GetValue("data").ToString()
            Dim info2 = JsonConvert.DeserializeObject(datakey)
            Dim items = info2.count()
            kosongkan(HalamanHistoryTransaksi)
            If items >= 1 Then

                For x As Integer = 0 To items - 1
                    Dim msguser = New UserControl8()
                    msguser.Name = info2(x).GetValue("kode_transaksi").ToString()
                    ' Only the part of keterangan before the first "." is shown. Text without a
                    ' "." is shown whole.
                    msguser.txKodeproduk.Text = info2(x).GetValue("keterangan").ToString().Split(".")(0)
                    ' As in the transaction list, a jumlah that is not a whole Integer throws into
                    ' the Catch.
                    msguser.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(info2(x).GetValue("jumlah").ToString()))
                    msguser.txTgltransaksi.Text = info2(x).GetValue("tanggal").ToString().Replace("T", " ")
                    msguser.txsaldo.Text = "Sisa saldo " & "Rp " & String.Format("{0:N0}", Decimal.Parse(info2(x).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                    ' Here too every row gets the JSON of the full list.
                    msguser.txtampungandatatrx.Text = info2.ToString

                    HalamanHistoryTransaksi.Controls.Add(msguser)
                Next

                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = False
                HalamanHistoryTransaksi.Visible = True
                HistoriTransaksi.Visible = True
            Else
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True
            End If
        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
            MenuHistori.Visible = False
            Halamanhistorydatanotif.Visible = True
            HistoriTransaksi.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' Balance-movement history, sent with an empty type parameter. Its rows are built exactly as
    ''' for transfers.
    ''' </summary>
    Private Async Sub btnMutsaldo_Click(sender As Object, e As EventArgs) Handles btnMutsaldo.Click
        Try
            txHeadertrx.Text = "Mutasi Saldo"
            Dim mp As New PublicVar.MyParameters()
            ' take=1000 with skip=0 caps the list at the first 1000 entries in the range.
            mp.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=1000&skip=0&type="
            mp.url = PublicVar.apisvc
            mp.body = "GET"
            mp.aksi = "GetHistori"
            Dim data As String = Await PublicVar.fungsiAuth(mp)
            Dim info = JsonConvert.DeserializeObject(data)
            Dim datakey As String = info.GetValue("data").ToString()
            Dim info2 = JsonConvert.DeserializeObject(datakey)
            Dim items = info2.count()
            ' As in the other handlers, this runs before the count check, so an empty range is
            ' handled the same way.
            kosongkan(HalamanHistoryTransaksi)
            If items >= 1 Then

                For x As Integer = 0 To items - 1
                    Dim msguser = New UserControl8()
                    msguser.Name = info2(x).GetValue("kode_transaksi").ToString()
                    msguser.txKodeproduk.Text = info2(x).GetValue("keterangan").ToString().Split(".")(0)
                    msguser.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(info2(x).GetValue("jumlah").ToString()))
                    msguser.txTgltransaksi.Text = info2(x).GetValue("tanggal").ToString().Replace("T", " ")
                    msguser.txsaldo.Text = "Sisa saldo " & "Rp " & String.Format("{0:N0}", Decimal.Parse(info2(x).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                    msguser.txtampungandatatrx.Text = info2.ToString

                    HalamanHistoryTransaksi.Controls.Add(msguser)
                Next

                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = False
                HalamanHistoryTransaksi.Visible = True
                HistoriTransaksi.Visible = True
            Else
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True
            End If
        Catch ex As Exception
            ' The failure handling matches the other two handlers.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
            MenuHistori.Visible = False
            Halamanhistorydatanotif.Visible = True
            HistoriTransaksi.Visible = True
        End Try
    End Sub

End Class
