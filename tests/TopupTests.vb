Imports mainForm.My.MyProject

<Collection("app")>
Public Class TopupTests
    Private Topup As mainForm.topup

    ''' <summary>
    ''' Opens the top-up form from the header; if Button1 is hidden, a result page from an earlier
    ''' test is still showing, and Button8 goes back to the entry form.
    ''' </summary>
    Public Sub New()
        AppFixture.Ui(Sub()
                          Dim main = AppFixture.MainWindow()
                          AppFixture.Click(main.HEADER, "Button20")
                          Topup = Forms.topup
                          If Not Topup.Button1.Visible Then AppFixture.Click(Topup, "Button8")
                      End Sub)
    End Sub

    Private Function Message() As String
        ' Trimmed, unlike in the purchase tests, so surrounding whitespace in top-up messages is
        ' ignored.
        Return Forms.popUp.TextBox1.Text.Trim()
    End Function

    ''' <summary>Steps the method list (Button2 down to the bank, btnProdukup up) to 1 bank, 2 faspay, 3 LinkQu, 5 Indomaret.</summary>
    Private Sub Choose(method As Integer)
        For i = 1 To 5
            ' Clicking while Button2 stays enabled, at most five times, parks the list at its
            ' first entry wherever the last test left it.
            If Topup.Button2.Enabled Then Topup.Button2.PerformClick()
        Next
        ' The array is the display order, so the step count is the method's index: 1 needs no
        ' clicks, 3 needs two, 5 needs three; a method not in the array gives -1 and the loop does
        ' not run.
        For i = 1 To Array.IndexOf({1, 2, 3, 5, 4}, method)
            Topup.btnProdukup.PerformClick()
        Next
        ' Confirms the stepping landed on the matching BTNPILIHAN button.
        Assert.True(AppFixture.Find(Of Button)(Topup, "BTNPILIHAN" & method).Visible)
    End Sub

    Private Function Tickets() As List(Of mainForm.UserControl9)
        ' The ticket-status button is only reachable from the entry form, so a result page is left
        ' first.
        If Not Topup.btnStatusTiket.Visible Then AppFixture.Click(Topup, "Button8")
        Topup.btnStatusTiket.PerformClick()
        Return Topup.Halamanlisttiket.Controls.Cast(Of mainForm.UserControl9).ToList()
    End Function

    <Fact>
    Public Sub BankTicketIsShownStoredListedAndReopened()
        AppFixture.Ui(Sub()
                          Choose(1)
                          Topup.txNominal.Text = "100000"
                          Topup.Button1.PerformClick()
                          ' Pumps for 5600 ms before the bank result page is checked.
                          AppFixture.Pump(5600)
                          Assert.True(Topup.HalamanResponBank.Visible)
                          Assert.Equal("1234567890", Topup.txBca.Text)
                          Assert.StartsWith("1000", Topup.txNomtrf.Text)
                          Assert.Equal("PT SELLEZO DIGITAL INDONESIA", Topup.txAnbni.Text)
                          ' The newest ticket id, as text, picks this request's card out of the
                          ' list.
                          Dim id = AppFixture.Rows("select max(id) from tiket").Single()
                          Dim ticket = Tickets().First(Function(t) t.txIdtopup.Text = id)
                          Assert.Equal("BANK TRANSFER", ticket.txMetodetopup.Text)
                          Assert.Equal("OPEN", ticket.btnStatus.Text)
                          ' Both account fields are blanked, so reopening the ticket must fill
                          ' them again from the stored data.
                          Topup.txBca.Text = ""
                          Topup.txBni.Text = ""
                          ticket.btnStatus.PerformClick()
                          Assert.True(Topup.HalamanResponBank.Visible)
                          Assert.Equal("1234567890", Topup.txBca.Text)
                          Assert.Equal("5566778899", Topup.txBni.Text)
                          AppFixture.Click(Topup, "Button8")
                      End Sub)
    End Sub

    <Fact>
    Public Sub TicketPastItsHoursIsStoredAsExpired()
        AppFixture.Ui(Sub()
                          ' Stores a ticket two days old with exp 6 and status 0; listing the
                          ' tickets shows it EXPIRED and rewrites its status to 2.
                          mainForm.PublicVar.insertDB("insert into tiket (dateinsert,tiket, nominal, pesan, exp,status) values ('" & Now.AddDays(-2).ToString("yyyy-MM-dd HH:mm:ss") & "','BANK TRANSFER',75000,'-','6',0)")
                          Dim id = AppFixture.Rows("select max(id) from tiket").Single()
                          Dim ticket = Tickets().First(Function(t) t.txIdtopup.Text = id)
                          Assert.Equal("EXPIRED", ticket.btnStatus.Text)
                          Assert.Equal({"2"}, AppFixture.Rows("select status from tiket where id=" & id))
                          Topup.targetDateTime = Now.AddMinutes(-1)
                          ' With the target time already passed, a message box is expected from
                          ' the countdown; it is closed as soon as it appears so pumping is not
                          ' blocked.
                          AppFixture.WhenShown("MessageBoxForm", Sub(box) box.Close())
                          Topup.tmCountdown.Start()
                          ' The timer must disable itself within the 1100 ms pump; Finally stops
                          ' it anyway, so a failed assertion does not leave it firing in later
                          ' tests.
                          Try
                              AppFixture.Pump(1100)
                              Assert.False(Topup.tmCountdown.Enabled)
                          Finally
                              Topup.tmCountdown.Stop()
                          End Try
                          AppFixture.Click(Topup, "Button8")
                      End Sub)
    End Sub

    <Fact>
    Public Sub RetailCodesTotalsAndFaspayPage()
        AppFixture.Ui(Sub()
                          Choose(3)
                          Topup.txNominal.Text = "50000"
                          Topup.Button1.PerformClick()
                          Assert.True(Topup.HalamanAlfamartLinkkita.Visible)
                          Assert.Equal(12, Topup.txKodebayar.Text.Length)
                          ' Worked numbers: a 50000 deposit gives a total of 53500, compared in
                          ' the current culture's grouped format.
                          Assert.Equal(53500.ToString("#,###"), Topup.txTotalbayar.Text)
                          AppFixture.Click(Topup, "Button8")
                          Choose(5)
                          Topup.Button1.PerformClick()
                          Assert.True(Topup.HalamanResponseIndomaret.Visible)
                          Assert.Equal(12, Topup.txKodebayarindo.Text.Length)
                          AppFixture.Click(Topup, "Button8")
                          ' Indomaret is still selected, and a 5000 amount is refused with the
                          ' method message instead of opening a page.
                          Topup.txNominal.Text = "5000"
                          Topup.Button1.PerformClick()
                          Assert.Equal("Mohon maaf metode topup ini" & vbCrLf & " masih gangguan !", Message())
                          Choose(2)
                          Topup.txNominal.Text = "50000"
                          Topup.Button1.PerformClick()
                          Assert.True(Topup.HalamanAlfamartFastpay.Visible)
                          Assert.Contains("gateway.example:8989/pay/", Topup.WebBrowser1.Source.ToString())
                          ' Exactly the three accepted requests appear as the newest tickets,
                          ' newest first, so the refused 5000 attempt stored none.
                          Assert.Equal({"ALFAMART SELLEZO", "INDOMARET", "ALFAMART LINKKITA"}, AppFixture.Rows("select tiket from tiket order by id desc limit 3"))
                          AppFixture.Click(Topup, "Button8")
                      End Sub)
    End Sub

    <Fact>
    Public Sub EmptyOrNonDigitAmountIsRefused()
        AppFixture.Ui(Sub()
                          Topup.txNominal.Text = ""
                          Topup.Button1.PerformClick()
                          Assert.Equal("Nominal deposit kosong,silahkan isi nominal deposit anda terlebih dahulu !", Message())
                          Choose(1)
                          ' A dotted amount is refused with the maintenance message.
                          Topup.txNominal.Text = "100.000"
                          Topup.Button1.PerformClick()
                          Assert.Equal("Sistem masih dalam maintenance" & vbCrLf & "/cek koneksi internet anda", Message())
                          Dim key As New KeyPressEventArgs("x"c)
                          ' OnKeyPress is protected, so it is invoked by reflection; Handled set
                          ' to True shows the field rejects the letter keystroke.
                          GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Topup.txNominal, {key})
                          Assert.True(key.Handled)
                      End Sub)
    End Sub
End Class
