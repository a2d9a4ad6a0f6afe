Imports mainForm.My.MyProject

''' <summary>
''' Every class in the "app" collection shares one xUnit collection, so these tests never run in
''' parallel with the purchase and top-up tests and see the window state those tests leave behind.
''' </summary>
<Collection("app")>
Public Class PromoTests
    Private Main As mainForm.transaksiFix

    Public Sub New()
        ' xUnit builds a fresh instance for each fact, so this fetches the main window again
        ' before every test; like all UI access here, it goes through AppFixture.Ui.
        AppFixture.Ui(Sub() Main = AppFixture.MainWindow())
    End Sub

    ''' <summary>
    ''' Find searches nested children too, and First throws if no tile has that name; every promo
    ''' menu returns the same Transaksipromo page, filled for that menu.
    ''' </summary>
    Private Function Promo(menu As String) As mainForm.UserControl18
        AppFixture.Click(Main.UserControl101.Controls.Find(menu, True).First(), "Button11")
        Return Main.Transaksipromo
    End Function

    ''' <summary>
    ''' Names come back in Controls order, and Assert.Equal compares sequences in order, so the
    ''' expected arrays also fix the tile order.
    ''' </summary>
    Private Function Names(list As Control) As IEnumerable(Of String)
        Return list.Controls.Cast(Of Control).Select(Function(c) c.Name)
    End Function

    <Fact>
    Public Sub CuanProductIsBoughtWithAVoucher()
        AppFixture.Ui(Sub()
                          Dim page = Promo("cuan-axis")
                          Assert.True(page.PageCuan.Visible)
                          Assert.Equal({"CA1", "CA2"}, Names(page.produkCuan))
                          AppFixture.ClickTile(page.produkCuan.Controls("CA2"))
                          page.txTujuan.Text = "083100004444"
                          AppFixture.Click(page, "btnLanjuttrx")
                          Assert.True(page.KONFIRMASITRX.Visible)
                          ' Worked numbers: the confirmation shows Rp 22000, and with voucher
                          ' HEMAT2 the success message reports Rp 20000, a 2000 discount applied
                          ' at submission.
                          Assert.Equal("Rp 22000", page.txHargakonfirmasi.Text)
                          page.txVoucher.Text = "HEMAT2"
                          AppFixture.ClickAndWait(page, "Button9")
                          Assert.StartsWith("SUKSES Cuan Axis 5GB ke 083100004444 Rp 20000", Forms.popUp.TextBox1.Text)
                          Assert.False(page.KONFIRMASITRX.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EachPromoPageListsItsProducts()
        AppFixture.Ui(Sub()
                          Assert.Equal({"CI1", "CI2"}, Names(Promo("cuan-indosat").produkCuan))
                          Assert.Equal({"DG1", "DG2"}, Names(Promo("digi").produkDigipost))
                          Assert.Equal({"BCA"}, Names(Promo("transfer").produkTransfer))
                          Dim page = Promo("omni")
                          Assert.True(page.PageOmniChannel.Visible)
                          Assert.Equal("https://www.telkomsel.com/shops/channel/o2o", page.WebView21.Source.ToString())
                          AppFixture.Click(Main, "btnPromo")
                          AppFixture.Click(Main.Promo, "Button14")
                          Assert.True(page.PageSuperSale.Visible)
                          ' In WinForms a lower child index is nearer the front of the z-order, so
                          ' this checks that the super sale page sits above the omni-channel page.
                          Assert.True(page.Controls.GetChildIndex(page.PageSuperSale) < page.Controls.GetChildIndex(page.PageOmniChannel))
                          AppFixture.Click(page.kategoriFlashsale.Controls("FLASH"), "Button5")
                          Assert.True(page.halamanTransaksiflashsale.Visible)
                          Assert.Equal({"FS1", "FS2"}, Names(page.Daftarproduk1))
                          AppFixture.ClickTile(page.Daftarproduk1.Controls("FS1"))
                          ' The chosen product is buffered as code, name, price and a trailing 1,
                          ' separated by pipes.
                          Assert.Equal("FS1|FLASH PULSA 10.000|Rp 9500|1", page.tampungantrx.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub VoucherListShowsOnlyStartedVouchers()
        AppFixture.Ui(Sub()
                          ' The voucher menu is opened twice, so the check also proves a second
                          ' visit does not duplicate the list: exactly two vouchers, HEMAT2 before
                          ' HEMAT1.
                          For Each visit In {1, 2}
                              AppFixture.Click(Main, "btnPromo")
                              AppFixture.Click(Main.Promo, "Button12")
                          Next
                          Assert.True(Main.MenuVoucher.Visible)
                          Assert.Equal({"HEMAT2", "HEMAT1"}, Main.daftarvoucher.Controls.Cast(Of mainForm.UserControl12).Select(Function(v) v.txvoucher.Text))
                      End Sub)
    End Sub
End Class
