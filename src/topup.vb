Imports System.Data.Common
Imports System.Linq.Expressions
Imports System.Reflection.Emit
Imports System.Runtime
Imports System.Security.AccessControl
Imports System.Threading
Imports System.Timers

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Borderless-style top-up form. The operator steps through five payment options with Button2 and
''' btnProdukup, types an amount, and presses Button1. Button1 asks the chosen service for a payment
''' ticket, shows that option's response panel, starts a countdown and records the ticket in the
''' local SQLite table tiket. btnStatusTiket reads those rows back into a list.
''' </summary>
Public Class topup
    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a pool thread, which is why UpdateTimeLabel marshals
    ''' to the UI thread. TimerTick is attached to it in Button1_Click, and a ticket-creating branch
    ''' starts it.
    ''' </summary>
    Public timer As New Timers.Timer(1000) ' Interval 1 detik
    ''' <summary>
    ''' Deadline of the current ticket, set to Now plus the ticket's hours. Both TimerTick and
    ''' tmCountdown_Tick measure the remaining time against it. Until a ticket sets it, it holds
    ''' Date's default, so any tick before then lands in the expired branch.
    ''' </summary>
    Public targetDateTime As Date
    ''' <summary>
    ''' Instruction texts for the five options. topup_Load, Button2_Click and btnProdukup_Click copy
    ''' the selected option's text into TextBox1.
    ''' </summary>
    Public Trftext = "1. Waktu operasional deposit 06.00 - 22.00 WIB" & vbNewLine & "2. Harap tidak transfer diluar jam operasional" & vbNewLine & "3. Pastikan transfer sesuai dengan tiket yang di dapat" & vbNewLine & "4. Silahkan selesaikan pembayaran sebelum limit pembayaran berakhir"
    Public alfamartSellezotext = "1. Waktu Operasional deposit 24 Jam" & vbNewLine & "2.Biaya Admin Rp 5.000" & vbNewLine & "3. Minimal Deposit =Rp 200.000" & vbNewLine & "4. Silahkan selesaikan pembayaran sebelum limit pembayaran berakhir" & vbNewLine & "5.Nama Merchant: Sellezo"
    Public alfamartlinkitatext = "1. Waktu Operasional deposit 24 Jam" & vbNewLine & "2. Biaya Admin Rp 2.500" & vbNewLine & "3. Minimal Deposit =Rp 200.000" & vbNewLine & "4. Silahkan selesaikan pembayaran sebelum limit pembayaran berakhir." & vbNewLine & "5.Nama Merchant: LINK KITA"
    Public QrisText = "1. Waktu Operasional Deposit 24 Jam." & vbNewLine & "2. Pastikan ID AGEN Yang Dimasukkan Sudah Benar." & vbNewLine & "3. Gunakan Nominal Berbeda Untuk Deposit ke dua, ke tiga,dst." & vbNewLine & "4. Biaya Admin 0.7%." & vbNewLine & "5. Silahkan selesaikan pembayaran sebelum limit pembayaran berakhir."
    Public Indomarettext = "1. Waktu Operasional deposit 24 Jam." & vbNewLine & "2. Biaya Admin Rp 3.000." & vbNewLine & "3. Minimal Deposit =Rp 200.000." & vbNewLine & "4. Silahkan selesaikan pembayaran sebelum limit pembayaran berakhir." & vbNewLine & "5.Nama Merchant: LINK KITA"
    ''' <summary>
    ''' Writes the same countdown to the three labels of the response panels. Only the Hours
    ''' component is used, so a span of 1 day 2 h 3 min 4 s shows as 02:03:04. InvokeRequired is
    ''' checked on BtnJam alone, and the other two labels follow the same path.
    ''' </summary>
    Private Sub UpdateTimeLabel(remainingTime As TimeSpan)
        If BtnJam.InvokeRequired Then
            BtnJam.Invoke(Sub()
                              BtnJam.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
                          End Sub)
            BTNjAM1.Invoke(Sub()
                               BTNjAM1.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
                           End Sub)
            btnJam2.Invoke(Sub()
                               btnJam2.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
                           End Sub)
        Else
            BtnJam.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
            BTNjAM1.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
            btnJam2.Text = $"Sisa Waktu: {remainingTime.Hours:D2}:{remainingTime.Minutes:D2}:{remainingTime.Seconds:D2}"
        End If
    End Sub
    ''' <summary>
    ''' Drag state shared by the three header mouse handlers. It is set on MouseDown, read on
    ''' MouseMove and cleared on MouseUp.
    ''' </summary>
    Dim drag As Boolean = False
    Dim start_point As New Point(0, 0)
    Private Sub header_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) _
        Handles nameForm.MouseDown, header.MouseDown

        drag = True
        ' Remembers where inside the grabbed control the pointer went down, so the form keeps that
        ' offset under the pointer while moving.
        start_point = New Point(e.X, e.Y)
    End Sub
    Private Sub header_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) _
            Handles nameForm.MouseMove, header.MouseMove

        If drag Then
            ' The form moves by the pointer's travel from the grab point. Grabbing at (10,5) and
            ' moving to (30,5) shifts it 20 pixels right.
            Dim p As Point = PointToScreen(e.Location)
            Location = New Point(p.X - start_point.X, p.Y - start_point.Y)
        End If
    End Sub
    Private Sub header_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) _
        Handles nameForm.MouseUp, header.MouseUp

        drag = False
    End Sub
    ''' <summary>
    ''' Click and Enter both clear the grey placeholder, so the box empties whether it is reached by
    ''' mouse or by Tab. The placeholder is recognised by its text, not by a flag.
    ''' </summary>
    Private Sub txNominal_Click(sender As Object, e As EventArgs) Handles txNominal.Click
        If txNominal.Text.Trim().Contains("Masukan nominal deposit") Then
            txNominal.Text = ""
            txNominal.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txNominal_Enter(sender As Object, e As EventArgs) Handles txNominal.Enter

        If txNominal.Text.Trim().Contains("Masukan nominal deposit") Then
            txNominal.Text = ""
            txNominal.ForeColor = Color.Black
        End If

    End Sub
    Private Sub txNominal_Leave(sender As Object, e As EventArgs) Handles txNominal.Leave
        ' Restores the placeholder when the box is left empty. Button1_Click treats any text
        ' containing "nominal" as no amount entered.
        If txNominal.Text = "" Or txNominal.Text.Trim().Contains("Masukan nominal deposit") Then
            txNominal.Text = "Masukan nominal deposit"
            txNominal.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txNominal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txNominal.KeyPress
        ' Allows digits, '.', Backspace and Enter. Any other key shows a warning, and e.Handled =
        ' True stops the character from reaching the box.
        If IsNumeric(e.KeyChar) Or e.KeyChar = "."c Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ChrW(Keys.Enter) Then
        Else
            callMsgbox("Nominal hanya menerima " & vbCrLf & "input dalam bentuk angka !", "Informasi", 1, "")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Steps down the option sequence 4→5→3→2→1. The one visible BTNPILIHAN button is the selected
    ''' option that Button1_Click reads. The ElseIf order decides which case runs, so keep it
    ''' matched to the sequence. Reaching option 1 disables this button, and leaving option 4
    ''' re-enables btnProdukup.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If BTNPILIHAN4.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = True
            BTNPILIHAN5.Visible = True
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = False
            TextBox1.Text = Indomarettext
            btnProdukup.Enabled = True
        ElseIf BTNPILIHAN5.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = True
            TextBox1.Text = alfamartlinkitatext
            btnProdukup.Enabled = True
        ElseIf BTNPILIHAN3.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = True
            TextBox1.Text = alfamartSellezotext
            BTNPILIHAN3.Visible = False
            btnProdukup.Enabled = True
        ElseIf BTNPILIHAN2.Visible = True Then
            BTNPILIHAN1.Visible = True
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = False
            TextBox1.Text = Trftext
            Button2.Enabled = False
        ElseIf BTNPILIHAN1.Visible = True Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of Button2_Click, stepping up 1→2→3→5→4. It disables itself on reaching option 4 and
    ''' re-enables Button2 on leaving option 1, so exactly one BTNPILIHAN stays visible.
    ''' </summary>
    Private Sub btnProdukup_Click(sender As Object, e As EventArgs) Handles btnProdukup.Click
        If BTNPILIHAN1.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = True
            BTNPILIHAN3.Visible = False
            TextBox1.Text = alfamartSellezotext
            Button2.Enabled = True
        ElseIf BTNPILIHAN2.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = False
            TextBox1.Text = alfamartlinkitatext
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = True
            Button2.Enabled = True
        ElseIf BTNPILIHAN3.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = True
            TextBox1.Text = Indomarettext
            BTNPILIHAN4.Visible = False
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = False
            Button2.Enabled = True
        ElseIf BTNPILIHAN5.Visible = True Then
            BTNPILIHAN1.Visible = False
            BTNPILIHAN5.Visible = False
            BTNPILIHAN4.Visible = True
            BTNPILIHAN2.Visible = False
            BTNPILIHAN3.Visible = False
            btnProdukup.Enabled = False
            TextBox1.Text = QrisText
        ElseIf BTNPILIHAN4.Visible = True Then
            btnProdukup.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides all six response and list panels. Callers then show just the panel they need, which
    ''' keeps only one of them on screen at a time.
    ''' </summary>
    Public Sub resettampilan()
        HalamanAlfamartFastpay.Visible = False
        HalamanAlfamartLinkkita.Visible = False
        HalamanresponQRIS.Visible = False
        HalamanResponseIndomaret.Visible = False
        HalamanResponBank.Visible = False
        Halamanlisttiket.Visible = False
    End Sub
    Private Sub CloseIcon_Click(sender As Object, e As EventArgs) Handles CloseIcon.Click
        ' The pool-thread timer is disposed before the form so no Elapsed can fire against
        ' disposed controls.
        timer.Dispose()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Elapsed handler for timer, attached in Button1_Click. While time remains it refreshes the
    ''' labels. On the first tick at or past the deadline it stops the timer and shows the expiry
    ''' message.
    ''' </summary>
    Private Sub TimerTick(sender As Object, e As EventArgs)

        Dim remainingTime = targetDateTime - DateTime.Now

        If remainingTime.TotalSeconds > 0 Then
            ' Time is updated in the UI
            UpdateTimeLabel(remainingTime)
        Else
            ' Time has expired
            timer.Stop()
            MessageBox.Show("Waktu telah habis!")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the ticket list from the 8 newest rows of tiket (highest id first), one
    ''' UserControl9 per row. When the table is empty, no row enters the loop and the current page
    ''' stays shown.
    ''' </summary>
    Private Sub btnStatusTiket_Click(sender As Object, e As EventArgs) Handles btnStatusTiket.Click
        Halamanlisttiket.Controls.Clear()
        Dim db = New ClassDB

        Try
            db.KoneksiSQLite(koneksiLite)

            If db.connLite.State = ConnectionState.Open Then
                db.sqlstringLite = "select * from tiket order by id desc limit 8"
                db.commandLite.CommandText = db.sqlstringLite
                db.readerLite = db.commandLite.ExecuteReader()
                If db.readerLite.HasRows Then
                    While db.readerLite.Read
                        Dim tiketItem As New UserControl9
                        Dim dateParts As String = db.readerLite("dateinsert").ToString
                        ' The deadline is dateinsert plus exp hours. Button1_Click writes
                        ' dateinsert as yyyy-MM-dd HH:mm:ss, which DateTime.Parse reads back. A
                        ' row inserted at 10:00 with exp 6 expires at 16:00, and at 16:30
                        ' sisaTimer is −30 min.
                        Dim dateTimeObj As DateTime = DateTime.Parse(dateParts)
                        Dim tambahJam As Integer = Integer.Parse(db.readerLite("exp").ToString())
                        Dim tambahWaktu As DateTime = dateTimeObj.AddHours(tambahJam)
                        Dim sisaTimer As TimeSpan = tambahWaktu - DateTime.Now

                        tiketItem.txIdtopup.Text = db.readerLite("id").ToString()
                        tiketItem.txMetodetopup.Text = db.readerLite("tiket").ToString()

                        ' The icon is picked by substring of the ticket name, tested in this
                        ' order. A name containing none of the four words keeps the control's
                        ' default image.
                        If db.readerLite("tiket").ToString.ToLower.Contains("bank") = True Then
                            tiketItem.picTiket.BackgroundImage = My.Resources.Group_29
                        ElseIf db.readerLite("tiket").ToString.ToLower.Contains("qris") = True Then
                            tiketItem.picTiket.BackgroundImage = My.Resources.Group_28
                        ElseIf db.readerLite("tiket").ToString.ToLower.Contains("alfamart") = True And db.readerLite("tiket").ToString.ToLower.Contains("sellezo") = True Then
                            tiketItem.picTiket.BackgroundImage = My.Resources.Group_30
                        ElseIf db.readerLite("tiket").ToString.ToLower.Contains("link") = True Then
                            tiketItem.picTiket.BackgroundImage = My.Resources.Group_30

                        End If

                        ' "#,###" groups thousands with the current culture's separator, so 200000
                        ' shows as "Rp 200,000" under an English culture. A nominal of 0 shows an
                        ' empty number.
                        tiketItem.txNominaltopup.Text = "Rp " + Integer.Parse(db.readerLite("nominal").ToString()).ToString("#,###")

                        ' Status 0 is open, 1 is success and 2 is expired. An open row past its
                        ' deadline is rewritten to 2 in the database, so later listings show it as
                        ' expired without recomputing.
                        If db.readerLite("status").ToString() = "0" Then
                            If sisaTimer.TotalSeconds < 0 Then

                                insertDB("update tiket set status=2 where id='" & db.readerLite("id").ToString().Replace("'", "''") & "'")
                                tiketItem.btnStatus.BackColor = Color.DarkRed
                                tiketItem.btnStatus.Text = "EXPIRED"
                            Else
                                tiketItem.btnStatus.BackColor = Color.Gold
                                tiketItem.btnStatus.Text = "OPEN"
                            End If
                        ElseIf db.readerLite("status").ToString() = "1" Then
                            tiketItem.btnStatus.BackColor = Color.DarkGreen
                            tiketItem.btnStatus.Text = "SUKSES"
                        ElseIf db.readerLite("status").ToString() = "2" Then
                            tiketItem.btnStatus.BackColor = Color.DarkRed
                            tiketItem.btnStatus.Text = "EXPIRED"
                        End If

                        Halamanlisttiket.Controls.Add(tiketItem)
                        ' The list page is switched on inside the loop, so it only appears when at
                        ' least one row was read.
                        resettampilan()
                        HalamanRequest.Visible = False
                        Halamantiket.Visible = True
                        Halamanlisttiket.Visible = True
                    End While

                End If

                db.readerLite.Close()
            End If
        Catch ex As Exception
            ' Any failure while opening, reading or parsing a row ends the listing. Rows added
            ' before the failure stay in the panel.
            callMsgbox("Tiket tidak dapat ditampilkan: " & ex.Message, "Informasi Topup ", "info", "OKE")
        End Try

        ' Runs after both the success and the error path, so the connection is closed either way.
        db.connLite.Close()
    End Sub

    ''' <summary>
    ''' Returns from the ticket pages to the request page.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        resettampilan()
        HalamanRequest.Visible = True
        Halamantiket.Visible = False
        Halamanlisttiket.Visible = False
    End Sub


    Private Sub tmCountdown_Tick(sender As Object, e As EventArgs) Handles tmCountdown.Tick
        ' Switched off while the handler runs so the blocking message box cannot be re-entered by
        ' further ticks. The last line turns it back on only while time remains, so it stays off
        ' after expiry.
        tmCountdown.Enabled = False
        Dim remainingTime = targetDateTime - DateTime.Now

        If remainingTime.TotalSeconds > 0 Then
            ' Time is updated in the UI
            UpdateTimeLabel(remainingTime)
        Else
            ' Time has expired
            timer.Stop()
            MessageBox.Show("Waktu telah habis!")
        End If
        tmCountdown.Enabled = remainingTime.TotalSeconds > 0
    End Sub

    ''' <summary>
    ''' Sets option 1 as the selection and shows the request page, then loads the balance
    ''' asynchronously. The form can appear before the balance arrives. Any failure is swallowed,
    ''' leaving the balance labels as designed.
    ''' </summary>
    Private Async Sub topup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BTNPILIHAN1.Visible = True
        BTNPILIHAN5.Visible = False
        BTNPILIHAN4.Visible = False
        BTNPILIHAN2.Visible = False
        BTNPILIHAN3.Visible = False
        TextBox1.Text = Trftext

        resettampilan()
        HalamanRequest.Visible = True
        Halamantiket.Visible = False
        Panel3.Select()
        Try

            Dim paramsaldo As New MyParameters
            paramsaldo.path = "/api/v1/balance"
            paramsaldo.url = apisvc
            ' body "GET" makes fungsiAuth issue a GET request for this call. The same convention
            ' ("get") is used for the other reads in this form.
            paramsaldo.body = "GET"
            paramsaldo.aksi = "getSaldo"
            Dim postBuy As String = Await fungsiAuth(paramsaldo)
            Dim jsonData As String = postBuy

            Dim json As Object = JsonConvert.DeserializeObject(jsonData)


            ' The "data" object is turned back into text and parsed again, and its "value" field
            ' is the balance. Both GetValue calls are late-bound on the parsed JObject.
            Dim jsonString As String = json.GetValue("data").ToString()
            Dim jsonObject As Object = JsonConvert.DeserializeObject(jsonString)
            saldo = jsonObject.GetValue("value").ToString()
            Label2.Text = "Rp " + saldo.ToString("#,###")
            Label9.Text = "Rp " + saldo.ToString("#,###")
            nameForm.Text = "Tambah Saldo - " & nameApp

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Creates a payment ticket for the visible option.
    ''' </summary>
    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Refuses an empty box and the placeholder text before any request is made.
        If txNominal.Text = "" Or txNominal.Text.ToLower().Contains("nominal") Then
            callMsgbox(vbCrLf & vbCrLf & "Nominal deposit kosong,silahkan isi nominal deposit anda terlebih dahulu !", "Informasi", "info", "OKE")
            Exit Sub
        End If

        ' RemoveHandler does nothing when TimerTick is not attached. Removing then adding keeps
        ' exactly one subscription however many times the button is pressed.
        RemoveHandler timer.Elapsed, AddressOf TimerTick
        AddHandler timer.Elapsed, AddressOf TimerTick

        Try
            Dim methodTopup As String = ""

            If BTNPILIHAN1.Visible = True Then
                methodTopup = "bank"

                ' Bank option: the amount must parse as a whole number. Text with a '.' fails here
                ' and falls to the outer Catch.
                Dim joPost As New JObject From {
                    New JProperty("Amount", Integer.Parse(txNominal.Text.Trim)),
                        New JProperty("Method", methodTopup.Trim),
                        New JProperty("GatewayID", ""),
                        New JProperty("Pin", PinTransaksi.Trim)
                    }
                Dim joStringPost As String = JsonConvert.SerializeObject(joPost)

                Dim paramPost As New MyParameters
                paramPost.path = "/api/v1/topup/request"
                paramPost.url = apisvc
                paramPost.body = joStringPost
                paramPost.aksi = "RequestBuy"
                Dim postBuy As String = Await fungsiAuth(paramPost)

                Dim jsonData As String = postBuy
                Dim json As Object = JsonConvert.DeserializeObject(jsonData)
                ' "data" holds the request id used in the follow-up path. The 5 s wait gives the
                ' service time before the details are fetched.
                Dim jsonString As String = json.getvalue("data").ToString()
                Await Task.Delay(5000)
                Try
                    Dim paramPOSGETDATA As New MyParameters
                    paramPOSGETDATA.path = "/api/v1/topup/request/" & jsonString
                    paramPOSGETDATA.url = apisvc
                    paramPOSGETDATA.body = "get"
                    paramPOSGETDATA.aksi = "Getbuydata"
                    Dim jsonDataTopup As String = Await fungsiAuth(paramPOSGETDATA)

                    Dim json1 As Object = JsonConvert.DeserializeObject(jsonDataTopup)
                    Dim msgdata = json1.getvalue("data").ToString()
                    Dim json2 As Object = JsonConvert.DeserializeObject(msgdata)
                    Dim insmessage = json2.getvalue("message").ToString()
                    If msgdata = "" Then
                        callMsgbox("Mohon periksa kembali koneksi jaringan internet anda", "Sellezo Jaringan Error", "info", "OKE")
                    Else
                        If insmessage.ToLower.Contains("silahkan transfer") Then
                            ' The message is split on " || ". Part 0 is the title and part 1 is
                            ' the transfer details. Any missing marker below throws
                            ' IndexOutOfRange, which the Catch at 409 turns into the network
                            ' message.
                            Dim title As String = insmessage.Split(New String() {" || "}, StringSplitOptions.None)(0)
                            Dim msgtrf As String = insmessage.Split(New String() {" || "}, StringSplitOptions.None)(1)
                            ' Takes the text between "Rp. " and "(HRS SAMA)" and removes the dots.
                            ' "Rp. 200.123 (HRS SAMA)" becomes "200123 ", and Integer.Parse
                            ' accepts the trailing space, giving 200123.
                            Dim nominalTrf As Integer = Integer.Parse(msgtrf.Split(New String() {"Rp. "}, StringSplitOptions.None)(1).Split(New String() {"(HRS SAMA)"}, StringSplitOptions.None)(0).ToString().Replace(".", ""))
                            ' Each of the four account numbers is the text after its bank label up
                            ' to the next line feed. The fourth one ends at " PT" instead.
                            Dim bca = msgtrf.Split(New String() {"BCA "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            Dim mandiri = msgtrf.Split(New String() {"Mandiri "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            Dim bri = msgtrf.Split(New String() {"BRI "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            Dim bni = msgtrf.Split(New String() {"BNI "}, StringSplitOptions.None)(1).Split(New String() {" PT"}, StringSplitOptions.None)(0)
                            ' The account holder is "PT " plus the rest of that line. The same
                            ' name is shown under all four accounts.
                            Dim namarek = "PT " & msgtrf.Split(New String() {" PT "}, StringSplitOptions.None)(1).Split(New String() {vbLf}, StringSplitOptions.None)(0)
                            ' The hours are the text after ".Brlaku" with "jm" removed.
                            ' ".Brlaku6jm" gives "6", which Integer.Parse turns into the deadline
                            ' hours.
                            Dim waktu = msgtrf.Split(New String() {".Brlaku"}, StringSplitOptions.None)(1).Replace("jm", "")

                            txBca.Text = bca
                            txANBca.Text = namarek.ToUpper()
                            txMandiri.Text = mandiri
                            txAnMandiri.Text = namarek.ToUpper()
                            txBri.Text = bri
                            txAnBri.Text = namarek.ToUpper()
                            txBni.Text = bni
                            txAnbni.Text = namarek.ToUpper()
                            txPesan.Text = title.ToUpper()
                            txNomtrf.Text = nominalTrf
                            resettampilan()
                            Halamantiket.Visible = True
                            HalamanResponBank.Visible = True
                            HalamanRequest.Visible = False
                            timer.Interval = 1000
                            targetDateTime = DateTime.Now.AddHours(Integer.Parse(waktu))
                            ' Start the timer
                            timer.Start()
                            ' exp stores the same hours as text, so btnStatusTiket_Click
                            ' recomputes this deadline from dateinsert. Doubling apostrophes keeps
                            ' them inside the SQL string literals.
                            insertDB("insert into tiket (dateinsert,tiket, nominal, pesan, exp,status) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','" & "BANK TRANSFER" & "'," & nominalTrf & ",'" & insmessage.Replace("'", "''") & "','" & waktu.Replace("'", "''") & "',0)")
                            callMsgbox(insmessage, "Inbox Transaksi", "inboxtrx", "OKE")
                        Else
                            callMsgbox(insmessage, "Inbox Transaksi", "inboxtrx", "OKE")
                        End If
                    End If

                Catch ex As Exception
                    callMsgbox("Mohon periksa kembali koneksi jaringan internet anda", "Sellezo Jaringan Error", "info", "OKE")
                End Try

            ElseIf BTNPILIHAN2.Visible = True Then
                Dim param2 As New MyParameters

                ' transid is the yyMMddHHmmss timestamp plus "-" and the reseller code. The charge
                ' of 5000 matches the admin fee stated in this option's instruction text.
                param2.path = "/api/faspay?phone=" & phoneNumber & "&transid=" & Now.ToString("yyMMddHHmmss") & "-" & KodeReseller & "&bank=ALFA&amount=" & txNominal.Text.Trim() & "&charge=5000"
                param2.url = "http://gateway.example:8989"
                param2.body = "get"
                param2.aksi = "GetAlfaFP"

                Dim postFP As String = Await fungsiAuth(param2)
                Dim strfp As String = postFP
                Dim jsonfp = JsonConvert.DeserializeObject(strfp)

                ' The payment page address is nested at data → faspayResponseContent →
                ' redirect_url. It is opened in WebBrowser1 and also stored in the ticket's url
                ' column.
                Dim urlFP = jsonfp.getvalue("data")("faspayResponseContent")("redirect_url").ToString

                WebBrowser1.Source = New Uri(urlFP)
                ' This option stores an 8-hour expiry but starts no countdown. The amount is
                ' written as a quoted text value.
                insertDB("insert into tiket (dateinsert,tiket, nominal, url, exp,status) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','" & "ALFAMART SELLEZO" & "','" & txNominal.Text.Trim().Replace("'", "''") & "','" & urlFP.Replace("'", "''") & "','" & "8" & "',0)")
                resettampilan()
                HalamanRequest.Visible = False
                Halamantiket.Visible = True
                HalamanAlfamartFastpay.Visible = True
            ElseIf BTNPILIHAN3.Visible = True Then
                Try

                ' Options 3 and 5 post the same request shape to the same path. Only bank_cd
                ' differs, along with which panel's controls get filled.
                Dim pushinput As New JObject From {
                    New JProperty("amount", txNominal.Text),
                        New JProperty("kd_agen", KodeReseller),
                        New JProperty("bank_cd", "ALFAMART")
                    }
                    Dim pushinputString As String = JsonConvert.SerializeObject(pushinput)
                    Dim param6 As New MyParameters

                    param6.path = "/sellezo/linkqu/creatertl/json"
                    param6.url = "http://link.gateway.example:17088"
                    param6.body = pushinputString
                    param6.aksi = "GetAlfaLK"

                    Dim strAlfaLK As String = Await fungsiAuth(param6)

                    Dim jsonAlfaLK = JsonConvert.DeserializeObject(strAlfaLK)
                ' "000" is the only response code treated as success. Any other code shows the
                ' method-unavailable message.
                If jsonAlfaLK.GetValue("response_code").ToString() = "000" Then
                    Dim pesan_ As String = jsonAlfaLK.GetValue("response_desc").ToString()
                    Dim amount_ As String = jsonAlfaLK.GetValue("amount").ToString()
                    Dim fadmin_ As String = jsonAlfaLK.GetValue("feeadmin").ToString()
                    Dim fsellezo_ As String = jsonAlfaLK.GetValue("feesellezo").ToString()
                    Dim va_ As String = jsonAlfaLK.GetValue("virtual_account").ToString()
                    Dim reff_ As String = jsonAlfaLK.GetValue("reff").ToString()
                        ' A fixed 6-hour window, matching the exp value "6" written to the ticket.
                        Dim useExp As Integer = 6


                        txMessage.Text = pesan_
                    txKodebayar.Text = va_
                    txAdmin.Text = "Rp " + Integer.Parse(fadmin_).ToString("#,##0")
                    txPotonganadmin.Text = "Rp" + Integer.Parse(fsellezo_).ToString("#,##0")
                    txNomreq.Text = "Rp " + Integer.Parse(amount_).ToString("#,###")
                    ' The total is amount plus both fees. 200000 + 2500 + 1000 shows as "203,500"
                    ' under an English culture.
                    txTotalbayar.Text = (Integer.Parse(amount_) + Integer.Parse(fadmin_) + Integer.Parse(fsellezo_)).ToString("#,###")
                    txReff.Text = reff_
                    timer.Interval = 1000
                    targetDateTime = DateTime.Now.AddHours(Integer.Parse(useExp))
                    ' Start the timer
                    timer.Start()

                    ' The whole response JSON is stored in pesan, so the ticket keeps its
                    ' reference and fees.
                    insertDB("insert into tiket (dateinsert,tiket, nominal, pesan, exp,status) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','" & "ALFAMART LINKKITA" & "','" & txNominal.Text.Trim().Replace("'", "''") & "','" & jsonAlfaLK.ToString.Trim().Replace("'", "''") & "','" & "6" & "',0)")
                    resettampilan()
                    HalamanRequest.Visible = False
                    Halamantiket.Visible = True
                    HalamanAlfamartLinkkita.Visible = True
                Else
                        Try
                            callMsgbox("Mohon maaf metode topup ini" & vbCrLf & " masih gangguan !", "Informasi Topup ", "info", "OKE")

                        Catch ex As Exception

                        End Try
                    End If


                Catch ex As Exception
                    ' Catches network and parsing failures for this option only. The outer Catch
                    ' is not reached from here.
                    callMsgbox("Sistem masih dalam maintenance" & vbCrLf & "/cek koneksi internet anda", "Peringatan login error ", 1, "")

                End Try
            ElseIf BTNPILIHAN4.Visible = True Then

                ' This option sends no request, stores no ticket and starts no countdown. It only
                ' shows its panel and loads a page in WebView21.
                resettampilan()
                HalamanRequest.Visible = False
                Halamantiket.Visible = True
                HalamanresponQRIS.Visible = True
                WebView21.Source = New Uri("http://gateway.example:3031")
            ElseIf BTNPILIHAN5.Visible = True Then

                Try

                    Dim pushinput As New JObject From {
                    New JProperty("amount", txNominal.Text),
                        New JProperty("kd_agen", KodeReseller),
                        New JProperty("bank_cd", "INDOMARET")
                    }
                    Dim pushinputString As String = JsonConvert.SerializeObject(pushinput)
                    Dim param6 As New MyParameters

                    param6.path = "/sellezo/linkqu/creatertl/json"
                    param6.url = "http://link.gateway.example:17088"
                    param6.body = pushinputString
                    param6.aksi = "GetAlfaLK"

                    Dim strAlfaLK As String = Await fungsiAuth(param6)

                    Dim jsonAlfaLK = JsonConvert.DeserializeObject(strAlfaLK)
                    ' Same success test and fee sum as option 3, written into this option's own
                    ' controls.
                    If jsonAlfaLK.GetValue("response_code").ToString() = "000" Then
                        Dim pesan_ As String = jsonAlfaLK.GetValue("response_desc").ToString()
                        Dim amount_ As String = jsonAlfaLK.GetValue("amount").ToString()
                        Dim fadmin_ As String = jsonAlfaLK.GetValue("feeadmin").ToString()
                        Dim fsellezo_ As String = jsonAlfaLK.GetValue("feesellezo").ToString()
                        Dim va_ As String = jsonAlfaLK.GetValue("virtual_account").ToString()
                        Dim reff_ As String = jsonAlfaLK.GetValue("reff").ToString()
                        Dim useExp As Integer = 6


                        txMessageindo.Text = pesan_
                        txKodebayarindo.Text = va_
                        txAdminindomaret.Text = "Rp " + Integer.Parse(fadmin_).ToString("#,##0")
                        txPotadminindomaret.Text = "Rp" + Integer.Parse(fsellezo_).ToString("#,##0")
                        txNomreqindomaret.Text = "Rp " + Integer.Parse(amount_).ToString("#,###")
                        txTotbayarindomaret.Text = (Integer.Parse(amount_) + Integer.Parse(fadmin_) + Integer.Parse(fsellezo_)).ToString("#,###")
                        txreffindo.Text = reff_
                        timer.Interval = 1000
                        targetDateTime = DateTime.Now.AddHours(Integer.Parse(useExp))
                        ' Start the timer
                        timer.Start()

                        ' Stored with exp "6" to match the 6-hour countdown set above.
                        insertDB("insert into tiket (dateinsert,tiket, nominal, pesan, exp,status) values ('" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "','" & "INDOMARET" & "','" & txNominal.Text.Trim().Replace("'", "''") & "','" & jsonAlfaLK.ToString.Trim().Replace("'", "''") & "','" & "6" & "',0)")
                        resettampilan()
                        HalamanRequest.Visible = False
                        Halamantiket.Visible = True
                        HalamanResponseIndomaret.Visible = True
                    Else
                        Try
                            callMsgbox("Mohon maaf metode topup ini" & vbCrLf & " masih gangguan !", "Informasi Topup ", "info", "OKE")

                        Catch ex As Exception

                        End Try
                    End If


                Catch ex As Exception
                    callMsgbox("Sistem masih dalam maintenance" & vbCrLf & "/cek koneksi internet anda", "Peringatan login error ", 1, "")

                End Try
            End If

        Catch ex As Exception
            ' Catches what the branches do not handle themselves: option 2, which has no inner
            ' handler, and parsing failures in the first request of the bank option.
            callMsgbox("Sistem masih dalam maintenance" & vbCrLf & "/cek koneksi internet anda", "Informasi Topup ", "info", "OKE")
        End Try


    End Sub
End Class
