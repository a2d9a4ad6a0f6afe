' Drives a user control that switches between a menu panel and a profile panel, opens profile
' sub-pages, toggles PIN masking and the auto-PIN setting, and shows grey hint text in input
' boxes. Button1's caption works as shared state. Several handlers set it to "Detail Profil",
' "Edit Profil" or "Menu Profil", and Button1_Click picks its branch by comparing that text, so
' its next action depends on which handler ran last. Most page handlers call resetHalaman before
' making one page visible. Each hint box pairs a Leave handler that restores the hint with a Click
' handler that clears it.
Partial Public Class UserControl10
    Inherits System.Windows.Forms.UserControl

    Public WithEvents KONFIRMASITRXNONPPOB As Panel
    Public WithEvents Label31 As Label
    Public WithEvents TextBox1 As TextBox
    Public WithEvents Button21 As Button
    Public WithEvents Button22 As Button
    Public WithEvents txVoucher As Aktextbox
    Public WithEvents Label26 As Label
    Public WithEvents Button23 As Button
    Public WithEvents txPoinkonfirmasi As TextBox
    Public WithEvents PictureBox2 As PictureBox
    Public WithEvents txHargakonfirmasi As TextBox
    Public WithEvents Label28 As Label
    Public WithEvents Panel22 As Panel
    Public WithEvents txNamakonfirmasi As TextBox
    Public WithEvents txKodekonfirmasi As TextBox
    Public WithEvents txTujuankonfirmasi As TextBox
    Public WithEvents Label30 As Label
    Public WithEvents Tariksaldo As Panel
    Public WithEvents Halamancetakstruk As Panel
    Public WithEvents btnCariproduk As Button
    Public WithEvents btnSimpanMarkup As Button
    Public WithEvents btnEditMarkup As Button
    Public WithEvents Panel10 As Panel
    Public WithEvents panelProdukvoucher As FlowLayoutPanel
    Public WithEvents Panel2 As Panel
    Public WithEvents headerVoucher As Label

    Private Sub btnPagemenu_Click(sender As Object, e As EventArgs) Handles btnPagemenu.Click
        ' The button's own caption records which panel is showing. The text set in each branch
        ' must match the literal tested here exactly, or every click would take the same branch.
        If btnPagemenu.Text = "Menuju Halaman Profil" Then
            PanelMenu.Visible = False
            PanelProfil.Visible = True
            btnPagemenu.Text = "Menuju Halaman Menu"
            ' resetUc is called on both branches, after the panels have been swapped.
            resetUc()
        Else
            PanelProfil.Visible = False
            PanelMenu.Visible = True
            btnPagemenu.Text = "Menuju Halaman Profil"
            resetUc()
        End If
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        resetHalaman()
        Halamantukarkomisi.Visible = True
        Button1.Text = "Menu Profil"
    End Sub


    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        MenuPilihan.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Three-way dispatch on the caption. For example, after btnProfilbatal sets "Detail
        ' Profil", one click shows the detail page and sets "Edit Profil". The next click takes
        ' the Else branch, which unlocks the fields and sets "Menu Profil". A third click shows
        ' the profile menu page.
        If Button1.Text = "Detail Profil" Then
            Button1.Text = "Edit Profil"
            resetHalaman()
            HalamanProfilDetail.Visible = True
        ElseIf Button1.Text = "Menu Profil" Then
            resetHalaman()
            HalamanProfilMenu.Visible = True
        Else
            ' The Else branch handles any caption other than the two tested, including "Edit
            ' Profil". It makes the profile fields writable and enables saving without calling
            ' resetHalaman.
            Button1.Text = "Menu Profil"
            txProfilnamagerai.ReadOnly = False
            txProfilemail.ReadOnly = False
            txProfilowner.ReadOnly = False
            btnProfilsimpan.Enabled = True
            txProfilalamat.ReadOnly = False
            Halamantukarkomisi.Visible = False
        End If
    End Sub

    Private Sub btnProfilbatal_Click(sender As Object, e As EventArgs) Handles btnProfilbatal.Click
        resetHalaman()
        HalamanProfilMenu.Visible = True
        Button1.Text = "Detail Profil"
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        resetHalaman()
        ' The registration inputs are cleared before the page is shown, so a new downline form
        ' starts empty. The markup box gets the integer 0, which is converted to the text "0".
        txKotadaftar.Text = ""
        Txnamadaftar.Text = ""
        txKotadaftar.Text = ""
        txPin1.Text = ""
        txPin2.Text = ""
        txmarkupdaftar.Text = 0
        HalamanDaftarkanDownline.Visible = True
        Button1.Text = "Menu Profil"
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Only UseSystemPasswordChar is tested, so that flag alone decides whether the next click
        ' masks or reveals the old PIN.
        If txPinlama.UseSystemPasswordChar = True Then
            txPinlama.UseSystemPasswordChar = False
            txPinlama.PasswordChar = ""
        Else
            txPinlama.UseSystemPasswordChar = True
            txPinlama.PasswordChar = "●"
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' This is the same toggle as Button11_Click, applied to the new-PIN box.
        If txPinbaru.UseSystemPasswordChar = True Then
            txPinbaru.UseSystemPasswordChar = False
            txPinbaru.PasswordChar = ""
        Else
            txPinbaru.UseSystemPasswordChar = True
            txPinbaru.PasswordChar = "●"
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' This is the same toggle again, applied to the PIN-confirmation box.
        If txKonfirmpinbaru.UseSystemPasswordChar = True Then
            txKonfirmpinbaru.UseSystemPasswordChar = False
            txKonfirmpinbaru.PasswordChar = ""
        Else
            txKonfirmpinbaru.UseSystemPasswordChar = True
            txKonfirmpinbaru.PasswordChar = "●"
        End If
    End Sub

    Private Sub btnOnpin_Click(sender As Object, e As EventArgs) Handles btnOnpin.Click
        ' btnOnpin and btnOffpin swap visibility so that only one shows at a time. The autoPin
        ' field and the saved setting change together, and Save writes the setting at once.
        btnOffpin.Visible = True
        btnOnpin.Visible = False
        autoPin = False
        My.Settings.pinAuto = False
        My.Settings.Save()
    End Sub

    Private Sub btnOffpin_Click(sender As Object, e As EventArgs) Handles btnOffpin.Click
        btnOffpin.Visible = False
        btnOnpin.Visible = True
        autoPin = True
        My.Settings.pinAuto = True
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows the PIN panel in place of the profile edit panel. Button12 and Button13 both
        ' reverse this.
        PanelPin.Visible = True
        PanelEditProfil.Visible = False
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        PanelPin.Visible = False
        PanelEditProfil.Visible = True
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        PanelPin.Visible = False
        PanelEditProfil.Visible = True
    End Sub

    Private Sub txNominal_Leave(sender As Object, e As EventArgs) Handles txNominal.Leave
        ' Any text containing "Masukan" counts as the hint. For example, leaving the box with
        ' "Masukan 50" typed in replaces it with the hint.
        If txNominal.Text = "" Or txNominal.Text.Trim.Contains("Masukan") Then
            txNominal.Text = "Masukan nominal transaksi"
            txNominal.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txNominal_Click(sender As Object, e As EventArgs) Handles txNominal.Click
        ' The box is cleared only while it holds the hint, so real input survives a click. The
        ' hint is recognised by its word, not by its colour.
        If txNominal.Text.Trim.Contains("Masukan") Then
            txNominal.Text = ""
            txNominal.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txTujuan_Leave(sender As Object, e As EventArgs) Handles txTujuan.Leave
        ' This uses the same hint rule as txNominal, with the account-number hint.
        If txTujuan.Text = "" Or txTujuan.Text.Trim.Contains("Masukan") Then
            txTujuan.Text = "Masukan nomer rekening tujuan"
            txTujuan.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txTujuan_Click(sender As Object, e As EventArgs) Handles txTujuan.Click
        If txTujuan.Text.Trim.Contains("Masukan") Then
            txTujuan.Text = ""
            txTujuan.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txKomisitukar_Leave(sender As Object, e As EventArgs) Handles txKomisitukar.Leave
        ' Here the hint marker is the word "Nominal", so any entry containing it is replaced on
        ' leave.
        If txKomisitukar.Text = "" Or txKomisitukar.Text.Trim.Contains("Nominal") Then
            txKomisitukar.Text = "Nominal tukar"
            txKomisitukar.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub txKomisitukar_Click(sender As Object, e As EventArgs) Handles txKomisitukar.Click
        If txKomisitukar.Text.Trim.Contains("Nominal") Then
            txKomisitukar.Text = ""
            txKomisitukar.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' Returns from the non-PPOB confirmation panel to the Tariksaldo panel.
        Tariksaldo.Visible = True
        KONFIRMASITRXNONPPOB.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Clears the same inputs as Button41_Click but goes to the profile menu page. Unlike
        ' Button41_Click, it does not set Button1's caption.
        resetHalaman()
        txKotadaftar.Text = ""
        Txnamadaftar.Text = ""
        txKotadaftar.Text = ""
        txPin1.Text = ""
        txPin2.Text = ""
        txmarkupdaftar.Text = 0
        HalamanProfilMenu.Visible = True
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnEditreff_Click(sender As Object, e As EventArgs) Handles btnEditreff.Click
        ' Swaps the Edit button for the Save button and unlocks both fields. btnEditMarkup_Click
        ' does the same for the markup field only.
        btnEditreff.Visible = False
        btnSimpanreff.Visible = True
        TextBox7.ReadOnly = False
        txMarkupreff.ReadOnly = False
    End Sub

    Private Sub btnEditMarkup_Click(sender As Object, e As EventArgs) Handles btnEditMarkup.Click
        btnEditMarkup.Visible = False
        btnSimpanMarkup.Visible = True
        txMarkupreff.ReadOnly = False
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            ' Any exception thrown while opening the address is caught and shown in a message box,
            ' so it does not propagate out of the click handler.
            Process.Start("https://agen.example/")
        Catch ex As Exception
            MessageBox.Show("Terjadi kesalahan: " & ex.Message)
        End Try
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ' An empty value is stored under "BearerTKN" before kembaliLogin runs.
        setreg("BearerTKN", "")
        kembaliLogin()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        resetHalaman()
        Halamancetakstruk.Visible = True
        Button1.Text = "Menu Profil"
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        ' Sets Form1's Button9 caption and clears its TextBox1 before showing Form1. Because the
        ' default form instance is used, these changes apply to the same instance that Show
        ' displays.
        Form1.Button9.Text = "SET KUNCI ON"
        Form1.TextBox1.Text = ""
        Form1.Show()
    End Sub
End Class
