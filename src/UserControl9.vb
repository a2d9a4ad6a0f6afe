' Shows the stored payment ticket for the id typed into txIdtopup when the status button is
' clicked. It reads matching rows of the SQLite tiket table through ClassDB and branches on each
' row's ticket type. The bank transfer branch cuts account numbers, holder name, amount and
' validity hours out of the pesan text. One branch loads a stored url into the form's browser, and
' the last two read the same fields from JSON in pesan. Every branch fills the topup form and
' switches its panels, and all but the url branch also set targetDateTime and start tmCountdown.
Imports System.Threading
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Public Class UserControl9

    Private Sub btnStatus_Click(sender As Object, e As EventArgs) Handles btnStatus.Click
        Dim db As New ClassDB
        Try
            db.KoneksiSQLite(koneksiLite)
            ' If the connection is not open after KoneksiSQLite, nothing is read and no message is
            ' shown.
            If db.connLite.State = ConnectionState.Open Then
                ' SQLite "?" parameters are positional, so the "id" name passed below is not used to
                ' bind. If several rows share the id, each row overwrites the same form, so the
                ' last row read decides what is shown.
                db.sqlstringLite = "select * from tiket where id=? order by id desc limit 8"
                db.commandLite.CommandText = db.sqlstringLite
                db.commandLite.Parameters.Clear()
                db.commandLite.Parameters.AddWithValue("id", txIdtopup.Text)
                db.readerLite = db.commandLite.ExecuteReader
                ' With no matching rows the topup form is left exactly as it was, without any
                ' notice.
                If db.readerLite.HasRows Then
                    While db.readerLite.Read
                        ' Types are compared after ToUpper, so stored case does not matter; a type
                        ' matching none of the branches is skipped silently.
                        If db.readerLite("tiket").ToString.ToUpper = "BANK TRANSFER" Then
                            Dim urutpesan = db.readerLite("pesan").ToString
                            ' Taking element (1) throws when pesan has no " || " separator; the
                            ' Catch below reports it.
                            Dim pesan = urutpesan.Split(New String() {" || "}, StringSplitOptions.None)(0)
                            Dim detailpesan = urutpesan.Split(New String() {" || "}, StringSplitOptions.None)(1)
                            ' Example: "Rp. 150.000 (HRS SAMA)" gives "150.000 " before the
                            ' marker, dots removed gives "150000 ", and Integer.Parse accepts
                            ' trailing spaces, so 150000.
                            Dim nominaltiket As Integer = Integer.Parse(detailpesan.Split(New String() {"Rp. "}, StringSplitOptions.None)(1).Split(New String() {"(HRS SAMA)"}, StringSplitOptions.None)(0).ToString.Replace(".", ""))
                            ' Each of these account numbers is the text after its label up to the
                            ' next line feed.
                            Dim nobca = detailpesan.Split(New String() {"BCA "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            Dim nomandiri = detailpesan.Split(New String() {"Mandiri "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            Dim nobri = detailpesan.Split(New String() {"BRI "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            ' This number ends at " PT" rather than a line feed, so the holder
                            ' name must follow it on the same line.
                            Dim nobni = detailpesan.Split(New String() {"BNI "}, StringSplitOptions.None)(1).Split(New String() {" PT"}, StringSplitOptions.None)(0)
                            ' The "PT " prefix is put back because splitting on " PT " drops it.
                            Dim atas = "PT " & detailpesan.Split(New String() {" PT "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            ' Example: a tail of ".Brlaku24jm" becomes "24", the number of hours
                            ' the ticket stays valid.
                            Dim timer = detailpesan.Split(New String() {".Brlaku"}, StringSplitOptions.None)(1).Replace("jm", "")
                            My.Forms.topup.txBca.Text = nobca
                            My.Forms.topup.txANBca.Text = atas.ToUpper
                            My.Forms.topup.txMandiri.Text = nomandiri
                            My.Forms.topup.txAnMandiri.Text = atas.ToUpper
                            My.Forms.topup.txBri.Text = nobri
                            My.Forms.topup.txAnBri.Text = atas.ToUpper
                            My.Forms.topup.txBni.Text = nobni
                            My.Forms.topup.txAnbni.Text = atas.ToUpper
                            My.Forms.topup.txPesan.Text = pesan.ToUpper
                            ' The Integer is converted to text with no digit grouping, so 150000
                            ' shows as "150000".
                            My.Forms.topup.txNomtrf.Text = nominaltiket

                            ' In every branch the panel visibility is set after this call.
                            My.Forms.topup.resettampilan()
                            My.Forms.topup.Halamantiket.Visible = True
                            My.Forms.topup.Halamanlisttiket.Visible = False
                            My.Forms.topup.HalamanResponBank.Visible = True
                            My.Forms.topup.HalamanRequest.Visible = False
                            ' Deadline is the insert time plus the parsed hours, e.g. 10:00 plus
                            ' 24 gives 10:00 the next day; DateTime.Parse reads dateinsert using
                            ' the current culture.
                            My.Forms.topup.targetDateTime = DateTime.Parse(db.readerLite("dateinsert").ToString).AddHours(Integer.Parse(timer))
                            My.Forms.topup.tmCountdown.Enabled = True
                        ElseIf db.readerLite("tiket").ToString.ToUpper = "ALFAMART SELLEZO" Then
                            My.Forms.topup.resettampilan()
                            ' A url value that is not an absolute URI makes New Uri throw, which
                            ' ends in the Catch.
                            My.Forms.topup.WebBrowser1.Source = New Uri(db.readerLite("url").ToString)
                            My.Forms.topup.HalamanRequest.Visible = False
                            My.Forms.topup.Halamantiket.Visible = True
                            My.Forms.topup.Halamanlisttiket.Visible = False
                            My.Forms.topup.HalamanAlfamartFastpay.Visible = True
                        ElseIf db.readerLite("tiket").ToString.ToUpper = "ALFAMART LINKKITA" Then
                            ' Without a target type the result is late-bound, so GetValue and a
                            ' missing key only fail at run time, as an exception caught below.
                            Dim records = JsonConvert.DeserializeObject(db.readerLite("pesan".ToString))
                            Dim message = records.GetValue("response_desc").ToString
                            Dim Amount = records.GetValue("amount").ToString
                            Dim fee = records.GetValue("feeadmin").ToString
                            Dim potongan = records.GetValue("feesellezo").ToString
                            Dim kodebayar = records.GetValue("virtual_account").ToString
                            Dim kdbayar = records.GetValue("reff").ToString
                            ' Here validity is a fixed 6 hours after dateinsert instead of coming
                            ' from the ticket text.
                            Dim timer = 6
                            My.Forms.topup.txMessage.Text = message
                            My.Forms.topup.txKodebayar.Text = kodebayar
                            ' The "#,##0" format renders 0 as "0". It takes the group separator from
                            ' the current culture.
                            My.Forms.topup.txAdmin.Text = "Rp " & Integer.Parse(fee).ToString("#,##0")
                            My.Forms.topup.txPotonganadmin.Text = "Rp" & Integer.Parse(potongan).ToString("#,##0")
                            ' Unlike "#,##0", the "#,###" format renders 0 as an empty string, so
                            ' an amount of 0 shows just "Rp ".
                            My.Forms.topup.txNomreq.Text = "Rp " & Integer.Parse(Amount).ToString("#,###")
                            ' Example: amount 100000, fee 2500 and deduction 1000 give 103500,
                            ' shown as "103,500" under a culture using commas, with no "Rp"
                            ' prefix.
                            My.Forms.topup.txTotalbayar.Text = (Integer.Parse(Amount) + Integer.Parse(fee) + Integer.Parse(potongan)).ToString("#,###")
                            My.Forms.topup.txReff.Text = kdbayar
                            My.Forms.topup.targetDateTime = DateTime.Parse(db.readerLite("dateinsert").ToString).AddHours(Integer.Parse(timer))
                            My.Forms.topup.tmCountdown.Enabled = True

                            My.Forms.topup.resettampilan()
                            My.Forms.topup.HalamanRequest.Visible = False
                            My.Forms.topup.Halamanlisttiket.Visible = False
                            My.Forms.topup.Halamantiket.Visible = True

                            My.Forms.topup.HalamanAlfamartLinkkita.Visible = True
                        ElseIf db.readerLite("tiket").ToString.ToUpper = "INDOMARET" Then
                            ' This branch repeats the parsing above field for field and shows the
                            ' same panel, HalamanAlfamartLinkkita.
                            Dim records = JsonConvert.DeserializeObject(db.readerLite("pesan".ToString))
                            Dim message = records.GetValue("response_desc").ToString
                            Dim Amount = records.GetValue("amount").ToString
                            Dim fee = records.GetValue("feeadmin").ToString
                            Dim potongan = records.GetValue("feesellezo").ToString
                            Dim kodebayar = records.GetValue("virtual_account").ToString
                            Dim kdbayar = records.GetValue("reff").ToString
                            Dim timer = 6
                            My.Forms.topup.txMessage.Text = message
                            My.Forms.topup.txKodebayar.Text = kodebayar
                            My.Forms.topup.txAdmin.Text = "Rp " & Integer.Parse(fee).ToString("#,##0")
                            My.Forms.topup.txPotonganadmin.Text = "Rp" & Integer.Parse(potongan).ToString("#,##0")
                            My.Forms.topup.txNomreq.Text = "Rp " & Integer.Parse(Amount).ToString("#,###")
                            My.Forms.topup.txTotalbayar.Text = (Integer.Parse(Amount) + Integer.Parse(fee) + Integer.Parse(potongan)).ToString("#,###")
                            My.Forms.topup.txReff.Text = kdbayar
                            My.Forms.topup.targetDateTime = DateTime.Parse(db.readerLite("dateinsert").ToString).AddHours(Integer.Parse(timer))
                            My.Forms.topup.tmCountdown.Enabled = True

                            My.Forms.topup.resettampilan()
                            My.Forms.topup.HalamanRequest.Visible = False
                            My.Forms.topup.Halamanlisttiket.Visible = False
                            My.Forms.topup.Halamantiket.Visible = True

                            My.Forms.topup.HalamanAlfamartLinkkita.Visible = True
                        End If
                    End While
                End If
                ' Closing the reader here happens only when no exception was raised while reading.
                db.readerLite.Close()
            End If
        Catch ex As Exception
            ' Fields already written by earlier rows, or earlier in the failing row, stay on the
            ' form after this message.
            callMsgbox("Tiket tidak dapat ditampilkan: " & ex.Message, "Informasi Topup ", "info", "OKE")
        End Try
        ' This runs after both the normal path and the Catch, because it sits outside the Try.
        db.connLite.Close()

    End Sub
End Class
