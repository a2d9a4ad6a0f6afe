Imports mainForm.My.MyProject

''' <summary>
''' Covers postpaid bill payment and the PLN flows on the TransaksiPostpaid page: product search,
''' bill check, confirmation, payment, and the answer shown in popUp. Page presses Button11 inside a
''' named menu tile and returns the shared TransaksiPostpaid control. Each call therefore gives the
''' same control, still holding whatever the last step left in it. Payments use ClickAndWait,
''' because their handlers wait for the answer before showing it.
''' </summary>
<Collection("app")>
Public Class PostpaidTests
    Private Main As mainForm.transaksiFix

    Public Sub New()
        AppFixture.Ui(Sub() Main = AppFixture.MainWindow())
    End Sub

    Private Function Message() As String
        Return Forms.popUp.TextBox1.Text
    End Function

    ''' <summary>
    ''' Find searches all nested controls of UserControl101, and the first control with the menu
    ''' name is used.
    ''' </summary>
    Private Function Page(menu As String) As mainForm.UserControl6
        AppFixture.Click(Main.UserControl101.Controls.Find(menu, True).First(), "Button11")
        Return Main.TransaksiPostpaid
    End Function

    Private Sub CekTagihan(pasca As mainForm.UserControl6, nomor As String)
        pasca.txTujuanPPOB.Text = nomor
        AppFixture.Click(pasca, "btnCekPPOB")
    End Sub

    <Fact>
    Public Sub PdamBillIsCheckedPaidAndThenGone()
        AppFixture.Ui(Sub()
                          ' The PDAM product tile is checked for a customer number, paid, and then
                          ' checked again.
                          Dim pasca = Page("pdam")
                          Dim tile = CType(pasca.HalamanProdukPPOB.Controls("PDAMBDG"), mainForm.UserControl17)
                          ' The search box filters tiles. "xyz" hides PDAMBDG and "kota" shows it
                          ' again.
                          pasca.TextBox1.Text = "xyz"
                          Assert.False(tile.Visible)
                          pasca.TextBox1.Text = "kota"
                          Assert.True(tile.Visible)
                          AppFixture.Click(tile, "Button5")
                          ' Choosing the tile fills the check code and the pay code, each made
                          ' from the product code with a CEK or BYR prefix.
                          Assert.Equal("CEKPDAMBDG", pasca.txKodeCekppob.Text)
                          Assert.Equal("BYRPDAMBDG", pasca.txKodebyrppob.Text)
                          CekTagihan(pasca, "1234567")
                          Assert.True(pasca.KONFIRMASIALLPPOB.Visible)
                          Assert.Equal("Budi", pasca.txIsi1.Text)
                          ' The confirmation panel labels period, bill, fine and admin fee, with
                          ' their total in Txtottag.
                          Assert.Equal({"Periode", "Tagihan", "Denda", "Admin"}, {pasca.txParam2, pasca.txParam3, pasca.txParam4, pasca.txParam5}.Select(Function(t) t.Text))
                          Assert.Equal("Rp 102500", pasca.Txtottag.Text)
                          AppFixture.ClickAndWait(pasca, "Button7")
                          Assert.StartsWith("SUKSES Bayar PDAM Kota Bandung ke 1234567 Rp 102500", Message())
                          ' The paid bill is no longer found when the same number is checked
                          ' again, and the confirmation panel stays hidden.
                          Page("pdam")
                          AppFixture.Click(pasca.HalamanProdukPPOB.Controls("PDAMBDG"), "Button5")
                          CekTagihan(pasca, "1234567")
                          Assert.Equal("Nomor pelanggan 1234567 tidak ditemukan", Message())
                          Assert.False(pasca.KONFIRMASIALLPPOB.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub PlnTokenMeterCheckAndPurchase()
        AppFixture.Ui(Sub()
                          Dim pln = Page("pln")
                          Assert.True(pln.HALAMANPLN.Visible)
                          AppFixture.Click(pln, "btnKategori1")
                          Assert.Equal("PLN TOKEN", Main.txHeadertrx.Text)
                          pln.txTujuan.Text = "14000001111"
                          ' Checking the meter number answers with name, power and total in one
                          ' message, with lines split by a bare LF.
                          AppFixture.ClickAndWait(pln.Daftarkategori.Controls("PLNCEK"), "Button5")
                          Assert.Equal("Nama:Siti" & vbLf & "Daya:R1/1300VA" & vbLf & "Total:0", Message())
                          ' An invalid token is used for one click and restored right away, before
                          ' the assertion, so later requests still authenticate. That failed
                          ' request shows the maintenance message.
                          Dim token = mainForm.PublicVar.bearerToken
                          mainForm.PublicVar.bearerToken = "expired"
                          AppFixture.Click(pln.Daftarkategori.Controls("PLNTOKEN"), "Button5")
                          mainForm.PublicVar.bearerToken = token
                          Assert.Equal("Sistem masih dalam maintenance /cek koneksi internet anda", Message())
                          AppFixture.Click(pln.Daftarkategori.Controls("PLNTOKEN"), "Button5")
                          ' With a valid token, the token category lists only PLN20.
                          Assert.Equal({"PLN20"}, pln.Daftarproduk.Controls.Cast(Of Control).Select(Function(c) c.Name))
                          AppFixture.ClickTile(pln.Daftarproduk.Controls("PLN20"))
                          ' Continuing carries the price and the destination into the confirmation
                          ' panel.
                          AppFixture.Click(pln, "btnLanjuttrx")
                          Assert.True(pln.KONFIRMASITRXNONPPOB.Visible)
                          Assert.Equal("Rp 21500", pln.txHargakonfirmasi.Text)
                          Assert.Equal("14000001111", pln.txTujuankonfirmasi.Text)
                          AppFixture.ClickAndWait(pln, "Button9")
                          Assert.StartsWith("SUKSES Token 20.000 ke 14000001111 Rp 21500", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub PlnPascabayarBillCheck()
        AppFixture.Ui(Sub()
                          Dim pln = Page("pln")
                          ' The second category leads to the postpaid product. Choosing it
                          ' switches to the bill page with its pay code filled in.
                          AppFixture.Click(pln, "btnKategori2")
                          AppFixture.Click(pln.Daftarkategori.Controls("PLNPASCA"), "Button5")
                          Assert.True(pln.HALAMANUTAMAPPOB.Visible)
                          Assert.Equal("BYRPLNPASCA", pln.txKodebyrppob.Text)
                          ' The check fills the bill total and the customer's name.
                          CekTagihan(pln, "531000011111")
                          Assert.Equal("Rp 253000", pln.Txtottag.Text)
                          Assert.Equal("Siti", pln.txIsi1.Text)
                      End Sub)
    End Sub
End Class
