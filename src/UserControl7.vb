' Fills a transaction-detail view from a JSON array held in a text box when the Detail menu item
' is clicked. Each record's fields go into ten parallel combo lists, and the record whose
' kode_transaksi equals this control's Name also fills the detail text boxes before the view is
' shown.
Imports Newtonsoft.Json

Public Class UserControl7

    Private Sub DetailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DetailToolStripMenuItem.Click

        ' Clearing first keeps repeated clicks from appending duplicates, so index i in every list
        ' still belongs to record i.
        detailtrx.UserControl161.cmbKet.Items.Clear()
        detailtrx.UserControl161.cmbstatus.Items.Clear()
        detailtrx.UserControl161.cmbsn.Items.Clear()
        detailtrx.UserControl161.cmbnamaproduk.Items.Clear()
        detailtrx.UserControl161.cmbpoinproduk.Items.Clear()
        detailtrx.UserControl161.cmbkoderes.Items.Clear()
        detailtrx.UserControl161.cmbtanggal.Items.Clear()
        detailtrx.UserControl161.cmbhargajual.Items.Clear()
        detailtrx.UserControl161.cmbkodetransaksi.Items.Clear()
        detailtrx.UserControl161.cmbsaldoakhir.Items.Clear()

        ' The result is late-bound; each element must be a JSON object, since GetValue is called
        ' on it by key.
        Dim JsonData = JsonConvert.DeserializeObject(txtampungandatatrx.Text)

        Dim dtcount = JsonData.count
        ' An empty array runs no iterations, leaving the lists empty and the view shown unchanged.
        For dtloop = 0 To dtcount - 1 ' kurang 
            detailtrx.UserControl161.cmbKet.Items.Add(JsonData(dtloop).GetValue("keterangan").ToString)
            detailtrx.UserControl161.cmbstatus.Items.Add(JsonData(dtloop).GetValue("status").ToString)
            detailtrx.UserControl161.cmbsn.Items.Add(JsonData(dtloop).GetValue("sn").ToString)
            detailtrx.UserControl161.cmbnamaproduk.Items.Add(JsonData(dtloop).GetValue("nama_produk").ToString)
            detailtrx.UserControl161.cmbpoinproduk.Items.Add(JsonData(dtloop).GetValue("poin_produk").ToString)
            detailtrx.UserControl161.cmbkoderes.Items.Add(JsonData(dtloop).GetValue("kode_reseller").ToString)
            detailtrx.UserControl161.cmbtanggal.Items.Add(JsonData(dtloop).GetValue("tanggal").ToString)
            detailtrx.UserControl161.cmbhargajual.Items.Add(JsonData(dtloop).GetValue("jumlah").ToString)
            detailtrx.UserControl161.cmbkodetransaksi.Items.Add(JsonData(dtloop).GetValue("kode_transaksi").ToString)
            detailtrx.UserControl161.cmbsaldoakhir.Items.Add(JsonData(dtloop).GetValue("saldo_akhir").ToString)

            ' Only a matching record writes the text boxes; with several matches the last one
            ' wins.
            If Me.Name = JsonData(dtloop).GetValue("kode_transaksi").ToString Then
                detailtrx.UserControl161.cmbKet.SelectedItem = JsonData(dtloop).GetValue("keterangan").ToString
                detailtrx.UserControl161.txStatus.Text = JsonData(dtloop).GetValue("status").ToString
                detailtrx.UserControl161.txSn.Text = JsonData(dtloop).GetValue("sn").ToString
                detailtrx.UserControl161.txNamaproduk.Text = JsonData(dtloop).GetValue("nama_produk").ToString
                detailtrx.UserControl161.txPoinproduk.Text = JsonData(dtloop).GetValue("poin_produk").ToString
                detailtrx.UserControl161.txKoderess.Text = JsonData(dtloop).GetValue("kode_reseller").ToString
                ' The T separator of an ISO-style timestamp becomes a space.
                detailtrx.UserControl161.txTanggal.Text = JsonData(dtloop).GetValue("tanggal").ToString.Replace("T", " ")
                ' The minus sign is stripped so a debit shows as positive, e.g. "-15000" gives "Rp
                ' 15,000" (separator follows the current culture); Integer.Parse throws on
                ' decimals.
                detailtrx.UserControl161.TxHargajual.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(JsonData(dtloop).GetValue("jumlah").ToString.Replace("-", "")))
                detailtrx.UserControl161.TxKodetrx.Text = JsonData(dtloop).GetValue("kode_transaksi").ToString
                ' The balance keeps its sign.
                detailtrx.UserControl161.txSaldoakhir.Text = "Rp " & String.Format("{0:N0}", Integer.Parse(JsonData(dtloop).GetValue("saldo_akhir").ToString))
                detailtrx.UserControl161.TxFee.Text = "Rp 1000"
            End If

        Next
        ' The view is shown only after every record has been loaded.
        detailtrx.Show()
    End Sub
End Class
