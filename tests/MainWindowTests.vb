Imports mainForm.My.MyProject

''' <summary>
''' Checks the main window after login: the header figures and button placement, the product tiles
''' and favourites row, side navigation, the slider and running text, news paging, notifications,
''' the help chat page and the favourites editor. The constructor gets the logged-in window from
''' MainWindow, which also opens the menu panel. The forms are shared default instances, so tests
''' that change lasting state put it back before they end. For example, the favourites test saves
''' the original choice again.
''' </summary>
<Collection("app")>
Public Class MainWindowTests
    Private Main As mainForm.transaksiFix

    Public Sub New()
        AppFixture.Ui(Sub() Main = AppFixture.MainWindow())
    End Sub

    <Fact>
    Public Sub MainWindowShowsHeaderMenuTilesAndFavourites()
        AppFixture.Ui(Sub()
            Assert.True(Main.Visible)
            Assert.StartsWith("Rp ", Main.txSaldoress.Text)
            Assert.Equal("SZ0001", Main.txKoderess.Text)
            ' Each header button's right edge must fall within the header's client width, so none
            ' sits past the right side.
            Assert.All({"Button20", "Button30", "Button28", "Button27"}, Sub(b) Assert.InRange(AppFixture.Find(Of Button)(Main.HEADER, b).Right, 1, Main.HEADER.ClientSize.Width))
            Dim uc = Main.UserControl101
            Assert.Contains(uc.panelProdukPrabayar.Controls.Cast(Of Control), Function(c) c.Name = "call-chat")
            Assert.Contains(uc.PanelProdukPasca.Controls.Cast(Of Control), Function(c) c.Name = "pdam")
            Assert.Contains(uc.panelProdukvoucher.Controls.Cast(Of Control), Function(c) c.Name = "e-money")
            ' Names are sorted before the comparison, so only which favourites are present is
            ' checked, not their order.
            Assert.Equal({"dana", "ovo", "paket-Data", "pln", "pulsa"}, uc.menuPilihanTrxAtas.Controls.Cast(Of Control).Select(Function(c) c.Name).OrderBy(Function(x) x))
            ' Pumping lets the clock timer tick. The first 10 characters, the length of
            ' dd-MM-yyyy, must equal today's date.
            AppFixture.Pump(1200)
            Assert.Equal(Now.ToString("dd-MM-yyyy"), Main.Label9.Text.Substring(0, 10))
                      End Sub)
    End Sub

    <Fact>
    Public Sub SideNavigationShowsOnePageAtATime()
        AppFixture.Ui(Sub()
            Dim pages = {Main.Home, Main.History, Main.Promo, Main.Bantuan, Main.Notify}
            ' Each button must leave exactly its own page visible. The sequence ends on Home so
            ' later tests start there.
            For Each pair In {("btnRiwayat", Main.History), ("btnPromo", Main.Promo), ("btnBantuan", Main.Bantuan), ("Button29", Main.Notify), ("btnHome", Main.Home)}
                AppFixture.Click(Main, pair.Item1)
                Assert.Equal({pair.Item2}, pages.Where(Function(p) p.Visible))
            Next
                      End Sub)
    End Sub

    <Fact>
    Public Sub SliderAndRunningTextMove()
        AppFixture.Ui(Sub()
            AppFixture.Click(Main, "btnHome")
            ' A shorter interval makes the 400 ms pump give several slider ticks.
            Main.TmSlider.Interval = 100
            AppFixture.Pump(400)
            Assert.Contains("image=promo", Main.PictureBox1.ImageLocation)
            Assert.False(Main.slidepage2.Visible)
            ' Exactly one of the two outer page markers is not silver after the ticks.
            Dim marked = {Main.slidepage1, Main.slidepage3}.Where(Function(p) p.BackColor <> Drawing.Color.Silver).ToList()
            Assert.Single(marked)
            Assert.Contains(Main.Label5.Text, {"Selamat datang di Sellezo", "Promo pulsa murah setiap hari"})
            ' The running text must change position within 200 ms of pumping.
            Dim left = Main.Label5.Left
            AppFixture.Pump(200)
            Assert.NotEqual(left, Main.Label5.Left)
                      End Sub)
    End Sub

    <Fact>
    Public Sub NewsStepsToTwelveAndOpensItsContent()
        AppFixture.Ui(Sub()
            AppFixture.Click(Main, "btnHome")
            ' Presses next until item 12 shows, pumping 300 ms after each press. The cap of 20
            ' presses keeps the test from looping forever.
            For i = 1 To 20
                If Main.News3.listNumber.Text = "12" Then Exit For
                AppFixture.Click(Main.Home, "Button31")
                AppFixture.Pump(300)
            Next
            Assert.Equal("12", Main.News3.listNumber.Text)
            Assert.Equal("Berita 12", Main.News3.TextBox1.Text)
            ' The previous slot shows the item before the current one.
            Assert.Equal("Berita 11", Main.News2.TextBox1.Text)
            AppFixture.Click(Main.Home, "Button32")
            Assert.Equal("11", Main.News3.listNumber.Text)
            ' News3 is a user control, so its protected OnClick is invoked through reflection.
            Main.News3.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.News3, {EventArgs.Empty})
            Assert.True(Forms.Newsopen.Visible)
            Assert.Equal("Berita 11", Forms.Newsopen.TxtNewstitle.Text)
            Assert.Equal("Isi berita nomor 11", Forms.Newsopen.RichTextBox1.Text)
            Forms.Newsopen.Close()
                      End Sub)
    End Sub

    <Fact>
    Public Sub NotificationsListSelectAndDelete()
        AppFixture.Ui(Sub()
            ' One inbox row and one outbox row are seeded directly, so both lists have entries
            ' whatever earlier tests did.
            mainForm.PublicVar.insertDB("insert into inbox (dateinsert,jenis, pesan) values ('2026-12-01 10:00:00','inboxtrx','SUKSES S10.081200000000')")
            mainForm.PublicVar.insertDB("insert into outbox (dateinsert,jenis, pesan) values ('2026-12-01 10:00:00','outboxtrx','S10.081200000000')")
            ' Index 0 and index 1 choose the two message lists, and each is checked to be
            ' non-empty.
            Main.cmbPesan.SelectedIndex = 0
            AppFixture.Click(Main, "Button29")
            Assert.NotEmpty(Main.datanotif.Controls)
            Main.cmbPesan.SelectedIndex = 1
            Assert.NotEmpty(Main.datanotif.Controls)
            ' Button3 checks all items and Button6 clears them. Checking all again and pressing
            ' Button5 deletes everything, leaving the empty notice.
            AppFixture.Click(Main.Notify, "Button3")
            Assert.All(Main.datanotif.Controls.Cast(Of mainForm.notif), Sub(n) Assert.True(n.CheckBox1.Checked))
            AppFixture.Click(Main.Notify, "Button6")
            Assert.All(Main.datanotif.Controls.Cast(Of mainForm.notif), Sub(n) Assert.False(n.CheckBox1.Checked))
            AppFixture.Click(Main.Notify, "Button3")
            AppFixture.Click(Main.Notify, "Button5")
            Assert.Empty(Main.datanotif.Controls)
            Assert.True(Main.halamannotifkosong.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub HelpButtonShowsTheChatPage()
        AppFixture.Ui(Sub()
            AppFixture.Click(Main, "btnBantuan")
            AppFixture.Click(Main.Bantuan, "Button22")
            Assert.True(Main.halamanchat.Visible)
            Assert.StartsWith("https://tawk.to/chat/", Main.webchat.Source.ToString())
                      End Sub)
    End Sub

    <Fact>
    Public Sub FavouritesEditorStoresTheChoiceAndRebuildsTheRow()
        AppFixture.Ui(Sub()
            Dim editor = Forms.MenuPilihan
            editor.Show()
            ' Tiles are named by product. btnMinus moves a tile from the top container to the
            ' bottom one, and btnPlus moves it back up.
            Dim pulsa = editor.PilihanAtas.Controls("pulsa")
            AppFixture.Click(pulsa, "btnMinus")
            Assert.Same(editor.PilihanBawah, pulsa.Parent)
            Dim gas = CType(editor.PilihanBawah.Controls("gas"), mainForm.Pilihan_)
            AppFixture.Click(gas, "btnPlus")
            Assert.Same(editor.PilihanAtas, gas.Parent)
            ' Saving rebuilds the favourites row. pulsa returns among the prepaid tiles and gas
            ' joins the row.
            AppFixture.Click(editor, "btnSimpan")
            Dim uc = Main.UserControl101
            Assert.Equal({"dana", "gas", "ovo", "paket-Data", "pln"}, uc.menuPilihanTrxAtas.Controls.Cast(Of Control).Select(Function(c) c.Name).OrderBy(Function(x) x))
            Assert.Contains(uc.panelProdukPrabayar.Controls.Cast(Of Control), Function(c) c.Name = "pulsa")
            ' back to the shipped choice for the other tests
            editor = Forms.MenuPilihan
            editor.Show()
            AppFixture.Click(editor.PilihanAtas.Controls("gas"), "btnMinus")
            AppFixture.Click(editor.PilihanBawah.Controls("pulsa"), "btnPlus")
            AppFixture.Click(editor, "btnSimpan")
                      End Sub)
    End Sub
End Class
