' Drives the help, notification, flash-sale and startup parts of the main form by toggling panel
' visibility and filling controls from local data. The help buttons either point the embedded chat
' view at a web page or open an external page, while the notification buttons rebuild the
' datanotif list from SQLite through loadInboxtrx, loadOutboxtrx or loadInboxnotif. cmbPesan's
' selected index picks which loader runs, and Button29 and Button5 go back through that same index
' so the list always matches the chosen box. The Load handler awaits perbaharuidata before
' starting the timers and copying the saved settings into the shared session variables that later
' code reads.
Partial Public Class transaksiFix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach to these controls' events with
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents Transaksiprepaid As UserControl3
    Public WithEvents Transaksipromo As UserControl18
    Public WithEvents TransaksiPostpaid As UserControl6
    Public WithEvents btnHome As System.Windows.Forms.Button

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' Buttons 22, 23, 24 and 26 share this body: point webchat at the chat page, reload it,
        ' then swap the help menu for the chat page.
        webchat.Source = New Uri("https://tawk.to/chat/PROPERTY_ID/WIDGET_ID")
        webchat.Refresh()
        Menubantuan.Visible = False
        halamanchat.Visible = True
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        webchat.Source = New Uri("https://tawk.to/chat/PROPERTY_ID/WIDGET_ID")
        webchat.Refresh()
        Menubantuan.Visible = False
        halamanchat.Visible = True
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        webchat.Source = New Uri("https://tawk.to/chat/PROPERTY_ID/WIDGET_ID")
        webchat.Refresh()
        Menubantuan.Visible = False
        halamanchat.Visible = True
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        webchat.Source = New Uri("https://tawk.to/chat/PROPERTY_ID/WIDGET_ID")
        webchat.Refresh()
        Menubantuan.Visible = False
        halamanchat.Visible = True
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Try
            ' A launch failure is caught and shown with its exception text, so the form stays
            ' open; Buttons 16 and 19 follow the same pattern.
            Process.Start("https://www.facebook.com/exampleshop/")
        Catch ex As Exception
            MessageBox.Show("Terjadi kesalahan: " + ex.Message)
        End Try

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Try
            Process.Start("https://linktr.ee/exampleshop")
        Catch ex As Exception
            MessageBox.Show("Terjadi kesalahan: " + ex.Message)
        End Try

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Try
            Process.Start("https://www.instagram.com/exampleshop/")
        Catch ex As Exception
            MessageBox.Show("Terjadi kesalahan: " + ex.Message)
        End Try


    End Sub
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click

        ' Of the main panels, only Notify stays visible, and the side marker moves to sit beside
        ' btnHome.
        Notify.Visible = True
        Home.Visible = False
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = False
        Transaksi.Visible = False

        SidePanel.Height = btnHome.Height
        SidePanel.Top = btnHome.Top
        txHeadertrx.Text = "NOTIFIKASI"
        kosongkan(datanotif)
        ' Setting SelectedIndex to 0 when it is already 0 raises no SelectedIndexChanged, so that
        ' case calls loadInboxtrx directly; any other index is reset to 0, and the change handler
        ' then loads the inbox.
        If cmbPesan.SelectedIndex = 0 Then loadInboxtrx() Else cmbPesan.SelectedIndex = 0

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' DirectCast assumes every child of datanotif is a notif; a child of another type
            ' throws, and the empty Catch ends the loop with the earlier items already checked.
            For Each listItem As Control In datanotif.Controls
                Dim oneItem As notif = DirectCast(listItem, notif)
                oneItem.CheckBox1.Checked = True
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try

            For Each listItem As Control In datanotif.Controls
                Dim oneItem As notif = DirectCast(listItem, notif)
                oneItem.CheckBox1.Checked = False
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the query on a new ClassDB connection and adds one notif control per row in ascending
    ''' id order, carrying dateinsert, id and pesan. Exceptions are not caught here, so they reach
    ''' the caller; the cmbPesan handler reports them and Button5 swallows them.
    ''' </summary>
    Public Sub loadInboxtrx()
        kosongkan(datanotif)
        Dim db As New ClassDB
        db.KoneksiSQLite(koneksiLite)
        db.sqlstringLite = "select * from inbox where jenis='inboxtrx' order by id asc"
        db.commandLite.CommandText = db.sqlstringLite
        db.readerLite = db.commandLite.ExecuteReader

        If db.readerLite.HasRows Then
            ' The empty-list page shows only when the query returns no rows, so an empty inbox
            ' still ends with datanotif holding no items.
            halamannotifkosong.Visible = False
            Do While db.readerLite.Read
                Dim noitem As New notif
                noitem.Label1.Text = db.readerLite("dateinsert").ToString
                noitem.idNotif.Text = db.readerLite("id").ToString
                noitem.TextBox1.Text = db.readerLite("pesan").ToString
                datanotif.Controls.Add(noitem)
            Loop

        Else
            halamannotifkosong.Visible = True


        End If

        db.readerLite.Close()
        db.connLite.Close()
    End Sub

    Public Sub loadOutboxtrx()
        kosongkan(datanotif)
        Dim db As New ClassDB
        db.KoneksiSQLite(koneksiLite)
        ' Unlike the two inbox loaders, this query has no jenis filter, so every outbox row is
        ' listed.
        db.sqlstringLite = "select * from outbox  order by id asc"
        db.commandLite.CommandText = db.sqlstringLite
        db.readerLite = db.commandLite.ExecuteReader

        If db.readerLite.HasRows Then
            halamannotifkosong.Visible = False
            Do While db.readerLite.Read
                Dim noitem As New notif
                noitem.Label1.Text = db.readerLite("dateinsert").ToString
                noitem.idNotif.Text = db.readerLite("id").ToString
                noitem.TextBox1.Text = db.readerLite("pesan").ToString
                datanotif.Controls.Add(noitem)
            Loop

        Else
            halamannotifkosong.Visible = True


        End If

        db.readerLite.Close()
        db.connLite.Close()
    End Sub
    Public Sub loadInboxnotif()
        kosongkan(datanotif)
        Dim db As New ClassDB
        db.KoneksiSQLite(koneksiLite)
        ' Same flow as loadInboxtrx, filtered to rows whose jenis is 'inboxnotif'.
        db.sqlstringLite = "select * from inbox where jenis='inboxnotif' order by id asc"
        db.commandLite.CommandText = db.sqlstringLite
        db.readerLite = db.commandLite.ExecuteReader

        If db.readerLite.HasRows Then
            halamannotifkosong.Visible = False
            Do While db.readerLite.Read
                Dim noitem As New notif
                noitem.Label1.Text = db.readerLite("dateinsert").ToString
                noitem.idNotif.Text = db.readerLite("id").ToString
                noitem.TextBox1.Text = db.readerLite("pesan").ToString
                datanotif.Controls.Add(noitem)
            Loop

        Else
            halamannotifkosong.Visible = True


        End If

        db.readerLite.Close()
        db.connLite.Close()
    End Sub
    Private Sub cmbPesan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPesan.SelectedIndexChanged
        kosongkan(datanotif)
        Try
            ' Index 0 is the transaction inbox, 1 the outbox and 2 the notification inbox; any
            ' other index, such as -1, leaves only the kosongkan call.
            If cmbPesan.SelectedIndex = 0 Then

                loadInboxtrx()
            ElseIf cmbPesan.SelectedIndex = 1 Then
                loadOutboxtrx()
            ElseIf cmbPesan.SelectedIndex = 2 Then
                loadInboxnotif()

            End If
        Catch ex As Exception
            callMsgbox("Pesan tidak dapat ditampilkan: " & ex.Message, "Informasi", "info", "OKE")
        End Try
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try

            For Each listItem As Control In datanotif.Controls
                Dim oneItem As notif = DirectCast(listItem, notif)
                ' The id is the text loadInboxtrx and the other loaders copied from the row's id
                ' column, and it is the only link back to the database row.
                Dim id As String = oneItem.idNotif.Text
                If oneItem.CheckBox1.Checked Then

                    ' Each checked row opens its own connection. A failed delete is reported, its
                    ' connection closed, and the loop goes on with the next item.
                    Dim db As New ClassDB
                    Try
                        db.KoneksiSQLite(koneksiLite)
                        ' Doubling quotes keeps the id inside its SQL literal: 12 gives id='12',
                        ' and a stray 1'2 gives id='1''2'.
                        Dim safeId As String = id.Replace("'", "''")

                        ' The table and jenis follow the box chosen in cmbPesan, so a row is
                        ' deleted from the same box that listed it.
                        If cmbPesan.SelectedIndex = 0 Then
                            db.sqlstringLite = "delete FROM  inbox where jenis='inboxtrx' and id='" & safeId & "'"
                        ElseIf cmbPesan.SelectedIndex = 1 Then
                            db.sqlstringLite = "delete FROM  outbox where jenis='outboxtrx' and id='" & safeId & "'"
                        ElseIf cmbPesan.SelectedIndex = 2 Then
                            db.sqlstringLite = "delete FROM  inbox where jenis='inboxnotif' and id='" & safeId & "' "

                        End If

                        db.commandLite.CommandText = db.sqlstringLite
                        db.commandLite.ExecuteNonQuery()
                        db.connLite.Close()

                    Catch ex As Exception
                        If db.connLite IsNot Nothing Then db.connLite.Close()
                        callMsgbox("Pesan gagal di hapus: " & ex.Message, "Informasi", "info", "OKE")
                    End Try
                End If

            Next
            ' Reloading the current box after all deletes removes the deleted rows from the screen
            ' and refreshes the empty-list page.
            If cmbPesan.SelectedIndex = 0 Then

                loadInboxtrx()
            ElseIf cmbPesan.SelectedIndex = 1 Then
                loadOutboxtrx()
            ElseIf cmbPesan.SelectedIndex = 2 Then
                loadInboxnotif()

            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        txHeadertrx.Text = "FLASHSALE"
        ' The flash-sale categories are requested before the promo control is shown; among the
        ' panels toggled here only Transaksi and Transaksipromo end up visible.
        Transaksipromo.Getkategoriflash("flashsale")
        Transaksipromo.PageSuperSale.Visible = True

        Notify.Visible = False
        Home.Visible = False
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = False
        Transaksi.Visible = True
        Transaksiprepaid.Visible = False
        TransaksiPostpaid.Visible = False
        Transaksiprepaid.TrxReguler.Visible = False
        Transaksiprepaid.TrxAktivasi.Visible = False
        Transaksipromo.Visible = True

    End Sub
    Public Class Root
        ''' <summary>
        ''' Plain property holder with no behaviour; SDate is a Date and the other five members are
        ''' strings.
        ''' </summary>
        Public Property ID As String
        Public Property Name As String
        Public Property Dept As String
        Public Property SDate As Date
        Public Property shift As String
        Public Property time1 As String
    End Class

    Private Async Sub transaksiFix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loginFix.Hide()
        ' Awaiting here holds back the timers and the settings copy until perbaharuidata finishes,
        ' while the UI thread stays free because the handler is Async.
        Await perbaharuidata()
        Timer1.Enabled = True
        TmSlider.Enabled = True
        ' The saved settings are copied into shared variables that the rest of the form reads for
        ' the session; Phone and phoneNumber both take My.Settings.Phone.
        KodeReseller = My.Settings.KodeReseller
        phoneNumber = My.Settings.Phone
        kunciApp = My.Settings.kunciApp
        autoPin = My.Settings.pinAuto
        Phone = My.Settings.Phone
        namaagen = My.Settings.Name
        Id = My.Settings.Id
        Level = My.Settings.Level
        SessionId = My.Settings.SessionId
        exp = My.Settings.exp
        iss = My.Settings.iss
        aud = My.Settings.aud
        txKoderess.Text = KodeReseller
        Try

            ' Exactly one of the two pin buttons is made visible, and the saved pin becomes the
            ' transaction pin only when auto-pin is on.
            If autoPin Then
                UserControl101.btnOnpin.Visible = True
                PinTransaksi = pinTersimpan
            Else
                UserControl101.btnOffpin.Visible = True
            End If

        Catch ex As Exception
        End Try
        Try
            ' "#,##0" groups thousands: 1500000 gives "Rp 1,500,000" with the current culture's
            ' separator, and a zero balance gives "Rp 0".
            txSaldoress.Text = "Rp " & saldo.ToString("#,##0")
            ' Each news string holds image|title|id, and the part after the first '#' is the list
            ' number. For "a.jpg|Promo|7#2", idNews gets "7#2" and listNumber gets "2". A missing
            ' part throws, and the Catch skips every news item after it.
            News1.PictureBox1.LoadAsync(newsTitle1.Split("|")(0))
            News1.TextBox1.Text = newsTitle1.Split("|")(1)
            News1.idNews.Text = newsTitle1.Split("|")(2)
            News1.listNumber.Text = newsTitle1.Split("#")(1)
            News2.PictureBox1.LoadAsync(newsTitle2.Split("|")(0))
            News2.TextBox1.Text = newsTitle2.Split("|")(1)
            News2.idNews.Text = newsTitle2.Split("|")(2)
            News2.listNumber.Text = newsTitle2.Split("#")(1)

            News3.PictureBox1.LoadAsync(newsTitle3.Split("|")(0))
            News3.TextBox1.Text = newsTitle3.Split("|")(1)
            News3.idNews.Text = newsTitle3.Split("|")(2)
            News3.listNumber.Text = newsTitle3.Split("#")(1)
        Catch ex As Exception
        End Try
        Try

            ' This block sets the same fields as the block above but loads each image through
            ' apisvc's news image endpoint, so its values replace the earlier ones when both
            ' blocks succeed.
            News1.PictureBox1.LoadAsync(apisvc & "/api/image/news?image=" & newsTitle1.Split("|")(0))
            News1.TextBox1.Text = newsTitle1.Split("|")(1)
            News1.idNews.Text = newsTitle1.Split("|")(2)
            News1.listNumber.Text = newsTitle1.Split("#")(1)
            News2.PictureBox1.LoadAsync(apisvc & "/api/image/news?image=" & newsTitle2.Split("|")(0))
            News2.TextBox1.Text = newsTitle2.Split("|")(1)
            News2.idNews.Text = newsTitle2.Split("|")(2)
            News2.listNumber.Text = newsTitle2.Split("#")(1)

            News3.PictureBox1.LoadAsync(apisvc & "/api/image/news?image=" & newsTitle3.Split("|")(0))
            News3.TextBox1.Text = newsTitle3.Split("|")(1)
            News3.idNews.Text = newsTitle3.Split("|")(2)
            News3.listNumber.Text = newsTitle3.Split("#")(1)
        Catch ex As Exception
        End Try
        ' Label5's left edge is set equal to RunningText's width, after the news items load.
        Label5.Left = RunningText.Width
    End Sub
End Class
