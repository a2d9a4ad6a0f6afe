' Loads the user's balance history for the two picked dates and fills a panel with one row control
' per record. The header text picks the query and row layout: "Riwayat Transaksi" asks for type=T
' with up to 500 records and builds UserControl7 rows that also show a target and a status, while
' the two "Mutasi" headers ask for up to 1000 records and build UserControl8 rows. Each branch
' sends the request through fungsiAuth, reads the "data" field as a JSON array, clears the panel
' with kosongkan, adds the rows, and then toggles the menu, list page and empty-state page. Any
' other header text does nothing.
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Security.Cryptography
Imports System.Data.SQLite

Partial Public Class transaksiFix
    Inherits Form

    Private Async Sub btnCariproduk_Click(sender As Object, e As EventArgs) Handles btnCariproduk.Click

        If txHeadertrx.Text = "Riwayat Transaksi" Then

            Try
                Dim p As New MyParameters
                ' Dates go out as yyyy-MM-dd from the two pickers. With take=500 and skip=0 only
                ' one page is fetched, so records past the 500th in the range are never shown.
                p.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=500&skip=0&type=T"

                p.url = apisvc
                p.body = "GET"
                p.aksi = "GetHistori"
                Dim hasil As String = Await fungsiAuth(p)
                ' The response is bound late as Object, so GetValue and count resolve at run time.
                ' If "data" is absent, GetValue yields Nothing, ToString throws, and the Catch
                ' shows the empty-state page.
                Dim di As Object = JsonConvert.DeserializeObject(hasil)
                Dim dataNotif As String = di.GetValue("data").ToString

                Dim arraysaldodata As Object = JsonConvert.DeserializeObject(dataNotif)
                ' The count stays Object, so the comparison and loop bound below also convert at
                ' run time.
                Dim jumlahTagihan As Object = arraysaldodata.count

                ' The old rows are cleared before the count is checked, so an empty result also
                ' leaves the panel empty rather than keeping stale rows.
                kosongkan(HalamanHistoryTransaksi)
                If jumlahTagihan >= 1 Then

                    For ii As Integer = 0 To jumlahTagihan - 1

                        Dim addTagihan As New UserControl7
                        ' The control name is the transaction code. Two records with the same code
                        ' give two controls with the same name, which Controls.Add accepts.
                        addTagihan.Name = arraysaldodata(ii).GetValue("kode_transaksi").ToString

                        ' The description is split on '.'. Part 0 is shown as the product code and
                        ' part 1 as the target. A description without a dot leaves the target
                        ' empty.
                        Dim keterangan As String() = arraysaldodata(ii).GetValue("keterangan").ToString.Split("."c)
                        addTagihan.txKodeproduk.Text = keterangan(0)
                        addTagihan.txtujuan.Text = keterangan.ElementAtOrDefault(1)
                        ' Integer.Parse uses the current culture and accepts no fraction, so a
                        ' jumlah such as "1500.50" throws and drops the whole list into the Catch.
                        ' N0 adds group separators, e.g. 15000 shows as "Rp 15,000" under en-US.
                        addTagihan.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(arraysaldodata(ii).GetValue("jumlah").ToString))
                        ' A String compared with an Integer is converted to a number here, so "20"
                        ' means Sukses, "25" means Gagal and "5" means Prosses. A non-numeric
                        ' status throws and ends in the Catch.
                        If arraysaldodata(ii).GetValue("status").ToString = 20 Then
                            addTagihan.txStatusproduk.Text = "Sukses"
                            addTagihan.txStatusproduk.BackColor = Color.DarkGreen
                        ElseIf arraysaldodata(ii).GetValue("status").ToString > 20 Then
                            addTagihan.txStatusproduk.Text = "Gagal"
                            addTagihan.txStatusproduk.BackColor = Color.DarkRed
                        ElseIf arraysaldodata(ii).GetValue("status").ToString < 20 Then
                            addTagihan.txStatusproduk.Text = "Prosses"
                            addTagihan.txStatusproduk.BackColor = Color.Cornsilk
                        End If

                        addTagihan.txTgltransaksi.Text = arraysaldodata(ii).GetValue("tanggal").ToString.Replace("T", " ")
                        ' Unlike jumlah, saldo_akhir is parsed as Decimal with the invariant
                        ' culture, so a dot is always the decimal mark. N0 then rounds, e.g.
                        ' "250000.75" shows as "Sisa saldo Rp 250,001" under en-US.
                        addTagihan.txsaldo.Text = "Sisa saldo Rp " & String.Format("{0:N0}", Decimal.Parse(arraysaldodata(ii).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                        ' Each row receives the JSON text of the whole result array, not just its
                        ' own record, so this hidden field grows with the number of results.
                        addTagihan.txtampungandatatrx.Text = arraysaldodata.ToString

                        HalamanHistoryTransaksi.Controls.Add(addTagihan)

                    Next

                    ' On success the list page is shown and the empty-state page is hidden.
                    MenuHistori.Visible = False
                    Halamanhistorydatanotif.Visible = False
                    HalamanHistoryTransaksi.Visible = True
                    HistoriTransaksi.Visible = True

                Else

                    ' HalamanHistoryTransaksi's visibility is left as it was, but it has just been
                    ' emptied.
                    MenuHistori.Visible = False
                    Halamanhistorydatanotif.Visible = True
                    HistoriTransaksi.Visible = True

                End If

            Catch ex As Exception
                ' Any failure, whether network, parse or a missing field, shows the empty-state
                ' page with a message.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True

            End Try

        ElseIf txHeadertrx.Text = "Mutasi Transfer Saldo" Then
            Try
                Dim p As New MyParameters
                ' This uses type=2 and take=1000. Otherwise the request and parsing match the
                ' first branch.
                p.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=1000&skip=0&type=2"

                p.url = apisvc
                p.body = "GET"
                p.aksi = "GetHistori"
                Dim hasil As String = Await fungsiAuth(p)
                Dim di As Object = JsonConvert.DeserializeObject(hasil)
                Dim dataNotif As String = di.GetValue("data").ToString

                Dim arraysaldodata As Object = JsonConvert.DeserializeObject(dataNotif)
                Dim jumlahTagihan As Object = arraysaldodata.count

                kosongkan(HalamanHistoryTransaksi)
                If jumlahTagihan >= 1 Then

                    For ii As Integer = 0 To jumlahTagihan - 1

                        ' UserControl8 rows get no target or status. Only the text before the
                        ' first dot of keterangan is shown.
                        Dim addTagihan As New UserControl8
                        addTagihan.Name = arraysaldodata(ii).GetValue("kode_transaksi").ToString

                        ' Split always returns at least one element, even for an empty string, so
                        ' index 0 cannot fail here.
                        addTagihan.txKodeproduk.Text = arraysaldodata(ii).GetValue("keterangan").ToString.Split("."c)(0)
                        addTagihan.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(arraysaldodata(ii).GetValue("jumlah").ToString))
                        addTagihan.txTgltransaksi.Text = arraysaldodata(ii).GetValue("tanggal").ToString.Replace("T", " ")
                        addTagihan.txsaldo.Text = "Sisa saldo Rp " & String.Format("{0:N0}", Decimal.Parse(arraysaldodata(ii).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                        addTagihan.txtampungandatatrx.Text = arraysaldodata.ToString

                        HalamanHistoryTransaksi.Controls.Add(addTagihan)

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
                ' This has the same fallback as the first branch: any network, parse or field
                ' error shows the empty-state page after the message.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True

            End Try

        ElseIf txHeadertrx.Text = "Mutasi Saldo" Then
            Try
                Dim p As New MyParameters
                ' This is the same as the transfer branch except that the type parameter is sent
                ' with no value.
                p.path = "/api/v1/balance/history?from=" & tglawalmutasi.Value.ToString("yyyy-MM-dd") & "&to=" & tglakhirmutasi.Value.ToString("yyyy-MM-dd") & "&take=1000&skip=0&type="

                p.url = apisvc
                p.body = "GET"
                p.aksi = "GetHistori"
                Dim hasil As String = Await fungsiAuth(p)
                Dim di As Object = JsonConvert.DeserializeObject(hasil)
                Dim dataNotif As String = di.GetValue("data").ToString

                Dim arraysaldodata As Object = JsonConvert.DeserializeObject(dataNotif)
                Dim jumlahTagihan As Object = arraysaldodata.count

                kosongkan(HalamanHistoryTransaksi)
                If jumlahTagihan >= 1 Then

                    For ii As Integer = 0 To jumlahTagihan - 1

                        Dim addTagihan As New UserControl8
                        addTagihan.Name = arraysaldodata(ii).GetValue("kode_transaksi").ToString

                        addTagihan.txKodeproduk.Text = arraysaldodata(ii).GetValue("keterangan").ToString.Split("."c)(0)
                        addTagihan.txhargaproduk.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(arraysaldodata(ii).GetValue("jumlah").ToString))

                        addTagihan.txTgltransaksi.Text = arraysaldodata(ii).GetValue("tanggal").ToString.Replace("T", " ")
                        addTagihan.txsaldo.Text = "Sisa saldo Rp " & String.Format("{0:N0}", Decimal.Parse(arraysaldodata(ii).GetValue("saldo_akhir").ToString(), Globalization.CultureInfo.InvariantCulture))
                        addTagihan.txtampungandatatrx.Text = arraysaldodata.ToString

                        HalamanHistoryTransaksi.Controls.Add(addTagihan)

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
                ' This has the same fallback as the other two branches.
                callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
                MenuHistori.Visible = False
                Halamanhistorydatanotif.Visible = True
                HistoriTransaksi.Visible = True

            End Try
        End If


    End Sub

End Class
