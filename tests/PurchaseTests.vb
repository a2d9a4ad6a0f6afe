Imports mainForm.My.MyProject

''' <summary>
''' Shares the "app" collection, so it runs serially with the other UI tests over the same
''' application state.
''' </summary>
<Collection("app")>
Public Class PurchaseTests
    Private Main As mainForm.transaksiFix

    Public Sub New()
        AppFixture.Ui(Sub() Main = AppFixture.MainWindow())
    End Sub

    ''' <summary>
    ''' Returns the popup text untrimmed, so refusal messages are compared including their embedded
    ''' line breaks.
    ''' </summary>
    Private Function Message() As String
        Return Forms.popUp.TextBox1.Text
    End Function

    ''' <summary>Menu tile -> (prefix) -> operator tile -> product tile -> number -> LANJUT; returns the prepaid page.</summary>
    Private Function Choose(menu As String, prefix As String, operatorKode As String, produk As String, nomor As String) As mainForm.UserControl3
        Dim tile = Main.UserControl101.Controls.Find(menu, True).First()
        AppFixture.Click(tile, "Button11")
        Dim page = Main.Transaksiprepaid
        ' The prefix is typed before the operator tile is picked because the operator list follows
        ' what txTujuan holds; in the orbit test, 0812 and 0817 give different lists.
        If prefix IsNot Nothing Then page.txTujuan.Text = prefix
        ' Operator tiles are matched by their kode label, not by control name; First throws if the
        ' list built for the prefix has no such operator.
        AppFixture.Click(page.Daftarkategori1.Controls.Cast(Of mainForm.UserControl2).First(Function(t) t.kode.Text = operatorKode), "Button5")
        ' With produk Nothing no tile is clicked, and whatever tampungantrx already holds stays as
        ' the selection.
        If produk IsNot Nothing Then AppFixture.ClickTile(page.Daftarproduk1.Controls(produk))
        ' The full number replaces the prefix only after the product is chosen, and then LANJUT is
        ' pressed; a four-digit number here makes LANJUT refuse with the number message.
        page.txTujuan.Text = nomor
        AppFixture.Click(page, "btnLanjuttrx")
        Return page
    End Function

    <Fact>
    Public Sub PulsaByPrefixIsBoughtAndRecorded()
        AppFixture.Ui(Sub()
                          ' Passing the bare prefix as the number makes this LANJUT refuse, which
                          ' leaves the product list open for the checks below.
                          Dim page = Choose("pulsa", "0812", "TSEL", Nothing, "0812")
                          Assert.Equal("PULSA - TELKOMSEL", Main.txHeadertrx.Text)
                          Assert.Equal({"S5", "S10", "S25", "S1000"}, page.Daftarproduk1.Controls.Cast(Of Control).Select(Function(c) c.Name))
                          Assert.DoesNotContain(page.Daftarkategori1.Controls.Cast(Of Control), Function(c) c.Name = "ISAT")
                          AppFixture.ClickTile(page.Daftarproduk1.Controls("S10"))
                          Assert.Equal("S10|PULSA 10.000|Rp 10500|1", page.tampungantrx.Text)
                          page.txTujuan.Text = "081200001111"
                          AppFixture.Click(page, "btnLanjuttrx")
                          Assert.True(page.KONFIRMASITRX.Visible)
                          Assert.Equal("Rp 10500", page.txHargakonfirmasi.Text)
                          ' Button10 backs out of the confirmation without leaving the pulsa
                          ' header, so LANJUT can be pressed again straight away.
                          AppFixture.Click(page, "Button10")
                          Assert.Equal("PULSA - TELKOMSEL", Main.txHeadertrx.Text)
                          AppFixture.Click(page, "btnLanjuttrx")
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.StartsWith("SUKSES Pulsa 10.000 ke 081200001111 Rp 10500", Message())
                          ' A successful purchase writes the popup message to the inbox table and
                          ' a request of the form product code, dot, number to the outbox table.
                          Assert.Contains(Message(), AppFixture.Rows("select pesan from inbox where jenis='inboxtrx'"))
                          Assert.Contains("S10.081200001111", AppFixture.Rows("select pesan from outbox where jenis='outboxtrx'"))
                          ' Takes the first history card, so this relies on the newest transaction
                          ' being listed first.
                          Dim card = Main.HalamanHistoryTransaksi.Controls.Cast(Of mainForm.UserControl7).First()
                          Assert.Equal("S10", card.txKodeproduk.Text)
                          Assert.Equal("081200001111", card.txtujuan.Text)
                          Assert.Equal("Sukses", card.txStatusproduk.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub PaketDataTileListsOpenDataProducts()
        AppFixture.Ui(Sub()
                          Dim page = Choose("paket-Data", "0812", "TSELDATA", "TD1", "081200003333")
                          Assert.All(page.Daftarproduk1.Controls.Cast(Of mainForm.UserControl5), Sub(t) Assert.Equal("OPEN", t.btnStatusproduk.Text))
                          Assert.Equal("TD1", page.txKodekonfirmasi.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub OrbitPrefixListsItsOperators()
        AppFixture.Ui(Sub()
                          AppFixture.Click(Main.UserControl101.Controls.Find("modem-orbit", True).First(), "Button11")
                          Dim page = Main.Transaksiprepaid
                          page.txTujuan.Text = "0812"
                          Assert.Equal({"ORBIT"}, page.Daftarkategori1.Controls.Cast(Of mainForm.UserControl2).Select(Function(t) t.kode.Text))
                          page.txTujuan.Text = "0817"
                          Assert.True(page.Halamanhlrkosong.Visible)
                          Assert.False(page.Daftarkategori1.Visible)
                          ' Choose reopens the menu and returns Main.Transaksiprepaid; the checks
                          ' below keep using the earlier page variable, which holds only while
                          ' both are the same instance.
                          Choose("modem-orbit", "0812", "ORBIT", "OR10", "081266667777")
                          Assert.Equal({"OR10", "OR30"}, page.Daftarproduk1.Controls.Cast(Of Control).Select(Function(c) c.Name))
                          Assert.Equal("OR10", page.txKodekonfirmasi.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EmoneyCategoryPurchaseGoesThrough()
        AppFixture.Ui(Sub()
                          ' E-money menus need no prefix: the operator tile is clicked with
                          ' txTujuan untouched.
                          Assert.Equal("GRAB20", Choose("grab", Nothing, "GRAB", "GRAB20", "081355556666").txKodekonfirmasi.Text)
                          Dim page = Choose("dana", Nothing, "DANA", "DANA20", "081355556666")
                          Assert.Equal("DANA20", page.txKodekonfirmasi.Text)
                          Assert.True(page.KONFIRMASITRX.Visible)
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.StartsWith("SUKSES Dana 20.000 ke 081355556666", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub RefusalsShortNumberNoProductLowBalanceAndExpiredSession()
        AppFixture.Ui(Sub()
                          Choose("pulsa", "0812", "TSEL", "S5", "0812")
                          Assert.Equal("Silahkan priksa kembali nomor " & vbCrLf & " tujuan anda !", Message())
                          Dim page = Main.Transaksiprepaid
                          ' Emptying the buffered selection makes LANJUT act as if no product had
                          ' been picked.
                          page.tampungantrx.Text = ""
                          page.txTujuan.Text = "081200002222"
                          AppFixture.Click(page, "btnLanjuttrx")
                          Assert.Equal("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", Message())
                          AppFixture.Click(Main.UserControl101.Controls.Find("aktivasi-axis", True).First(), "Button11")
                          AppFixture.Click(page.Daftarkategori1.Controls.Cast(Of mainForm.UserControl2).First(Function(t) t.kode.Text = "AKAXIS"), "Button5")
                          page.tampungantrx.Text = ""
                          ' The popup text is cleared first, so the next assertion proves the
                          ' message was shown again and not left over from the previous refusal.
                          Forms.popUp.TextBox1.Text = ""
                          AppFixture.Click(page, "btnLanjuttrx")
                          Assert.Equal("Silahkan pilih produk yang akan " & vbCrLf & " di transaksikan !", Message())
                          page = Choose("pulsa", "0812", "TSEL", "S1000", "081200002222")
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.Equal("Saldo anda tidak cukup, silahkan lakukan penambahan saldo", Message())
                          page = Choose("pulsa", "0812", "TSEL", "S5", "081200002222")
                          ' On this page txVoucher is a composite control, so the code goes into
                          ' its inner TextBox1.
                          page.txVoucher.TextBox1.Text = "NANTI"
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.Equal("Voucher tidak berlaku", Message())
                          page = Choose("pulsa", "0812", "TSEL", "S5", "081200002222")
                          page.txVoucher.TextBox1.Text = ""
                          ' bearerToken is shared state; with it set to "expired", the submission
                          ' ends the session, hiding the main window and showing the login step
                          ' rather than OTP verification.
                          mainForm.PublicVar.bearerToken = "expired"
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.False(Main.Visible)
                          Assert.True(Forms.loginFix.Visible)
                          Assert.True(Forms.loginFix.login.Visible)
                          Assert.False(Forms.loginFix.verifOTP.Visible)
                          ' Reopens the main window so the next tests in the collection start from
                          ' it.
                          AppFixture.MainWindow()
                      End Sub)
    End Sub
End Class
