Imports mainForm.My.MyProject

''' <summary>
''' Exercises the profile area of UserControl101, which the constructor opens for every test by
''' pressing header Button30 on the logged-in window. It covers the profile views and PIN toggles,
''' exchanging commission and rewards, downlines, the referral code and markup, bank withdrawal, the
''' receipt list, and the app lock with logout. Several tests change shared state for a step: the
''' bearer token, autoPin or kunciApp. Each restores it before ending, because every test in the
''' collection shares the same default forms and settings. Message trims the popUp text, so
''' assertions ignore surrounding whitespace and line breaks.
''' </summary>
<Collection("app")>
Public Class ProfileTests
    Private Main As mainForm.transaksiFix
    Private Profil As mainForm.UserControl10

    Public Sub New()
        AppFixture.Ui(Sub()
                          Main = AppFixture.MainWindow()
                          Profil = Main.UserControl101
                          AppFixture.Click(Main.HEADER, "Button30")
                      End Sub)
    End Sub

    Private Function Message() As String
        Return Forms.popUp.TextBox1.Text.Trim()
    End Function

    <Fact>
    Public Sub ProfileShowsFiguresAndTogglesItsViews()
        AppFixture.Ui(Sub()
                          Assert.True(Profil.PanelProfil.Visible)
                          Assert.Equal("Toko Maju", Profil.txProfilnama.Text)
                          Assert.NotEqual("0", Profil.Txprofilpoin.Text)
                          ' Button1 opens the profile detail, where the verified badge is shown.
                          AppFixture.Click(Profil, "Button1")
                          Assert.True(Profil.HalamanProfilDetail.Visible)
                          Assert.True(Profil.btnProfilverified.Visible)
                          ' Button2 opens the PIN view. The mask state is compared with its
                          ' earlier value, so the toggle is proven whichever state it starts in.
                          AppFixture.Click(Profil, "Button2")
                          Dim hidden = Profil.txPinlama.UseSystemPasswordChar
                          Profil.Button11.PerformClick()
                          Assert.NotEqual(hidden, Profil.txPinlama.UseSystemPasswordChar)
                          ' Presses whichever of btnOnpin or btnOffpin is showing, so auto PIN
                          ' flips from either state. Both PublicVar.autoPin and the saved setting
                          ' must follow it.
                          Dim shown = Profil.btnOnpin.Visible
                          AppFixture.Click(Profil, If(shown, "btnOnpin", "btnOffpin"))
                          Assert.NotEqual(shown, Profil.btnOnpin.Visible)
                          Assert.Equal(Profil.btnOnpin.Visible, mainForm.PublicVar.autoPin)
                          Assert.Equal(mainForm.PublicVar.autoPin, mainForm.My.Settings.pinAuto)
                          ' Button1 acts on the current view: this press makes email editable, and
                          ' the next returns to the profile menu.
                          AppFixture.Click(Profil, "Button1")
                          Assert.False(Profil.txProfilemail.ReadOnly)
                          AppFixture.Click(Profil, "Button1")
                          Assert.True(Profil.HalamanProfilMenu.Visible)
                          ' The search starts from the button's own parent, so the first match by
                          ' that name is this button.
                          AppFixture.Click(Profil.btnPagemenu.Parent, "btnPagemenu")
                          Assert.True(Profil.PanelMenu.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub CommissionIsExchangedOnlyWithinTheCashback()
        AppFixture.Ui(Sub()
                          AppFixture.Click(Profil, "Button5")
                          ' An amount above the cashback is refused with a message.
                          Profil.txKomisitukar.Text = "99999999"
                          AppFixture.Click(Profil, "Button14")
                          Assert.Equal("Sisa cashback anda tidak mencukupi", Message())
                          ' With autoPin on, the exchange completes without the modal
                          ' confirmation. That dialog would otherwise block this Invoke.
                          mainForm.PublicVar.autoPin = True
                          Profil.txKomisitukar.Text = "5000"
                          AppFixture.Click(Profil, "Button14")
                          Assert.Equal("Komisi anda berhasil di tukarkan,Silahkan hubungi CS Sellezo Pulsa!", Message())
                          mainForm.PublicVar.autoPin = False
                          ' Thousand separators are removed before parsing, so "25.000" becomes
                          ' 25000.
                          Dim before = Integer.Parse(Profil.txProfilcashback.Text.Replace(",", "").Replace(".", ""))
                          ' The watcher is armed before the click because the confirmation is
                          ' modal. Its timer ticks inside the modal loop and presses btnYa.
                          AppFixture.WhenShown("tukarKomisi", Sub(f) CType(f, mainForm.tukarKomisi).btnYa.PerformClick())
                          AppFixture.Click(Profil, "Button14")
                          ' resetUc and the pump reload the figure. It must be 10000 below the
                          ' value read before.
                          Profil.resetUc()
                          AppFixture.Pump(300)
                          Assert.Equal(before - 10000, Integer.Parse(Profil.txProfilcashback.Text.Replace(",", "").Replace(".", "")))
                      End Sub)
    End Sub

    <Fact>
    Public Sub RewardIsExchangedForPoints()
        AppFixture.Ui(Sub()
                          AppFixture.Click(Profil, "Button40")
                          ' Tiles are keyed by the reward code shown on each one.
                          Dim tiles = Profil.pagereward1.Controls.Cast(Of mainForm.UserControl11).ToDictionary(Function(t) t.txKodereward.Text)
                          Assert.Equal({"RWD1", "RWD2", "RWD3"}, tiles.Keys)
                          ' Rewards are exchanged on a double click, raised here through the
                          ' protected OnDoubleClick.
                          Dim dbl = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                          ' RWD3 costs more points than the user has, while RWD1 can be exchanged.
                          dbl.Invoke(tiles("RWD3"), {EventArgs.Empty})
                          Assert.Equal("Poin anda tidak cukup untuk di tukarkan !", Message())
                          dbl.Invoke(tiles("RWD1"), {EventArgs.Empty})
                          Assert.Equal("Poin anda berhasil di tukarkan,Silahkan hubungi CS Sellezo Pulsa!", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub DownlinesAreListedAndRegistered()
        AppFixture.Ui(Sub()
                          AppFixture.Click(Profil, "Button6")
                          ' Downline cards are named by reseller code.
                          Assert.Contains("SZ0002", Profil.daftardownline.Controls.Cast(Of Control).Select(Function(c) c.Name))
                          ' Three rounds send the same number: first with PINs that do not match,
                          ' then correctly, then again as a duplicate. If Button1 reads "Menu
                          ' Profil", a sub-view is open and is closed before Button41 opens the
                          ' form.
                          For Each expected In {"tidak sama", "berhasil di daftarkan", "sudah terdaftar"}
                              If Profil.Button1.Text = "Menu Profil" Then Profil.Button1.PerformClick()
                              Profil.Button41.PerformClick()
                              Profil.txNohpdaftar.Text = "085611112222"
                              Profil.Txnamadaftar.Text = "Toko Baru"
                              Profil.txPin1.Text = "222222"
                              Profil.txPin2.Text = If(expected = "tidak sama", "222223", "222222")
                              Profil.Button4.PerformClick()
                              Assert.Contains(expected, Message())
                          Next
                      End Sub)
    End Sub

    <Fact>
    Public Sub ReferralCodeAndMarkupAreEdited()
        AppFixture.Ui(Sub()
                          AppFixture.Click(Profil, "Button19")
                          ' The current referral code is shown along with an image.
                          Assert.Equal("MAJU01", Profil.TextBox7.Text)
                          Assert.NotNull(Profil.PictureBox1.Image)
                          ' Each round presses edit first. CABANG2 is already in use and is
                          ' refused, while MAJU99 is accepted.
                          For Each pair In {("CABANG2", "Kode refferal sudah di gunakan"), ("MAJU99", "Kode refferal berhasil di ubah")}
                              AppFixture.Click(Profil, "btnEditreff")
                              Profil.TextBox7.Text = pair.Item1
                              AppFixture.Click(Profil, "btnSimpanreff")
                              Assert.Equal(pair.Item2, Message())
                          Next
                          ' A markup equal to the current one is refused, and a new value is
                          ' saved.
                          For Each pair In {("100", "Nilai markup sama dengan sebelumnya"), ("150", "Markup berhasil di ubah")}
                              AppFixture.Click(Profil, "btnEditMarkup")
                              Profil.txMarkupreff.Text = pair.Item1
                              AppFixture.Click(Profil, "btnSimpanMarkup")
                              Assert.Equal(pair.Item2, Message())
                          Next
                      End Sub)
    End Sub

    <Fact>
    Public Sub WithdrawToABankAccount()
        AppFixture.Ui(Sub()
                          Dim token = mainForm.PublicVar.bearerToken
                          ' An invalid token for one click makes the bank list request fail. The
                          ' token is restored before the assertion.
                          mainForm.PublicVar.bearerToken = "expired"
                          AppFixture.Click(Profil, "Button44")
                          mainForm.PublicVar.bearerToken = token
                          Assert.Equal("Sistem masih dalam maintenance /cek koneksi internet anda", Message())
                          AppFixture.Click(Profil, "Button44")
                          Assert.Equal({"BCA"}, Profil.daftarprodukbank.Controls.Cast(Of Control).Select(Function(c) c.Name))
                          AppFixture.ClickTile(Profil.daftarprodukbank.Controls("BCA"))
                          Profil.txTujuan.Text = "1234567890"
                          ' Without a nominal, the numeric check refuses the request.
                          AppFixture.Click(Profil, "Button7")
                          Assert.Equal("Nominal hanya menerima " & vbNewLine & "input dalam bentuk angka !", Message())
                          ' For a nominal of 50000 the confirmation shows Rp 52500, which is 2500
                          ' above the nominal.
                          Profil.txNominal.Text = "50000"
                          AppFixture.Click(Profil, "Button7")
                          Assert.Equal("Rp 52500", Profil.txHargakonfirmasi.Text)
                          AppFixture.ClickAndWait(Profil, "Button22")
                          Assert.StartsWith("SUKSES Transfer BCA ke 1234567890 Rp 52500", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptsListOnlySuccessfulTransactions()
        AppFixture.Ui(Sub()
                          ' Button39 opens the receipt page. btnCariproduk is pressed through
                          ' ClickTile, which raises OnClick on any control type.
                          AppFixture.Click(Profil, "Button39")
                          Assert.True(Profil.Halamancetakstruk.Visible)
                          Profil.tglawalmutasi.Value = #12/1/2026#
                          Profil.tglakhirmutasi.Value = #12/1/2026#
                          AppFixture.ClickTile(Profil.btnCariproduk)
                          ' A day with no listed transaction shows the no-data panel.
                          Assert.True(Profil.Halamanhistorydatanotif.Visible)
                          Profil.tglawalmutasi.Value = #12/2/2026#
                          Profil.tglakhirmutasi.Value = #12/3/2026#
                          AppFixture.ClickTile(Profil.btnCariproduk)
                          Assert.Equal({"TRX900002", "TRX900001"}, Profil.HalamanHistoryTransaksi.Controls.Cast(Of mainForm.UserControl14).Select(Function(c) c.Name))
                      End Sub)
    End Sub

    <Fact>
    Public Sub LogoutAndAppLock()
        AppFixture.Ui(Sub()
                          ' Button46 opens the lock form, and code 4321 turns the lock on in
                          ' settings.
                          AppFixture.Click(Profil, "Button46")
                          Assert.Equal("SET KUNCI ON", Forms.Form1.Button9.Text)
                          Forms.Form1.TextBox1.Text = "4321"
                          Forms.Form1.Button9.PerformClick()
                          Assert.True(mainForm.My.Settings.kunciApp)
                          ' Logout hides the main window and returns to the login panel, not the
                          ' OTP step.
                          AppFixture.Click(Profil, "Button45")
                          Assert.False(Main.Visible)
                          Assert.True(Forms.loginFix.Visible)
                          Assert.True(Forms.loginFix.login.Visible)
                          Assert.False(Forms.loginFix.verifOTP.Visible)
                          ' With the lock on, logging in shows the lock form instead of the main
                          ' window.
                          AppFixture.LogIn(AppFixture.Phone, AppFixture.Pin)
                          Assert.False(Main.Visible)
                          Assert.True(Forms.Form1.Visible)
                          ' A wrong code is refused with a message, and the right code shows the
                          ' main window.
                          Forms.Form1.TextBox1.Text = "1111"
                          Forms.Form1.Button9.PerformClick()
                          Assert.Equal("Kode kunci yang anda masukan salah !", Message())
                          Forms.Form1.TextBox1.Text = "4321"
                          Forms.Form1.Button9.PerformClick()
                          Assert.True(Main.Visible)
                          ' The lock is switched off so that later MainWindow logins are not
                          ' stopped at the lock form.
                          mainForm.My.Settings.kunciApp = False
                      End Sub)
    End Sub
End Class
