''' <summary>
''' Switches the main window to the right transaction screen when a menu item is clicked. The text
''' in txGroup picks a branch (aktivasi, emoney, prabayar, pascabayar, cuan, or the ungrouped
''' items). The control's own Name then picks the product within that branch. Each branch sets the
''' header text and asks one panel of transaksiFix (Transaksiprepaid, TransaksiPostpaid or
''' Transaksipromo) to load a category code. It also hides the home, notify, promo, help and history
''' screens and shows Transaksi with that panel. Where a branch resets or hides sub-pages, it does
''' so before loading, so the new pick starts from a blank state.
''' </summary>
Public Class menuTrx
    ''' <summary>
    ''' One handler serves every menu item: the item's identity comes from Me.Name and Me.txGroup,
    ''' not from sender. Nothing in the body is awaited, so it runs straight through to the
    ''' re-enable at the end.
    ''' </summary>
    Private Async Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Disabling the item blocks repeated clicks while the panels are rebuilt. There is no
        ' Try/Finally, so if any call below throws, the matching Me.Enabled = True is skipped and
        ' the item stays disabled.
        Me.Enabled = False

        ' Every Select Case below keys on this Name, not on a caption. Outside pascabayar the
        ' match is exact under default binary comparison, so "paket-Data" must keep its capital D.
        ' A renamed control drops into the branch's no-match path.
        Dim Name As String = Me.Name
        ' txGroup's text must equal one of the lowercase group literals tested below. Any other
        ' value, including an empty one, falls to the final Else, which looks at Name alone.
        Dim Grup As String = Me.txGroup.Text
        If Grup = "aktivasi" Then
            ' The reset runs before Getkategori so the old category mode is cleared before new
            ' categories load. With a name that is not listed, the reset and panel switching still
            ' happen, but the header keeps its previous text and no category is requested.
            transaksiFix.Transaksiprepaid.ResetUcModekategori()
            Select Case Name
                Case "aktivasi-axis"
                    transaksiFix.txHeadertrx.Text = "AKTIVASI AXIS"
                    ' For example, Name "aktivasi-axis" sets the header to "AKTIVASI AXIS" and
                    ' requests category code "AAXIS". The other cases follow the same pairing.
                    transaksiFix.Transaksiprepaid.Getkategori("AAXIS")
                Case "aktivasi-indosat"
                    transaksiFix.txHeadertrx.Text = "AKTIVASI INDOSAT"
                    transaksiFix.Transaksiprepaid.Getkategori("AINDOSAT")
                Case "aktivasi-smartfren"
                    transaksiFix.txHeadertrx.Text = "AKTIVASI SMARTFREN"
                    transaksiFix.Transaksiprepaid.Getkategori("ASMA")
                Case "aktivasi-telkomsel"
                    transaksiFix.txHeadertrx.Text = "AKTIVASI TELKOMSEL"
                    transaksiFix.Transaksiprepaid.Getkategori("ATSEL")
                Case "aktivasi-three"
                    transaksiFix.txHeadertrx.Text = "AKTIVASI THREE"
                    transaksiFix.Transaksiprepaid.Getkategori("ATHREE")
                Case "voucher"
                    transaksiFix.txHeadertrx.Text = "CEK VOUCHER AKTIVASI"
                    transaksiFix.Transaksiprepaid.Getkategori("svoucher")
            End Select
            ' This hide/show block runs for every name in the group, matched or not, so the
            ' transaction area always replaces whatever screen was showing.
            transaksiFix.Notify.Visible = False
            transaksiFix.Home.Visible = False
            transaksiFix.Promo.Visible = False
            transaksiFix.Bantuan.Visible = False
            transaksiFix.History.Visible = False
            transaksiFix.Transaksi.Visible = True
            ' The product list is hidden and the category list shown, so the user starts at
            ' categories rather than a product list left from an earlier pick.
            transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
            transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
            transaksiFix.Transaksiprepaid.Visible = True
            transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
            transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False
            transaksiFix.TransaksiPostpaid.Visible = False
            transaksiFix.Transaksipromo.Visible = False

            ' These are set after the Select because every activation item uses the same
            ' phone-number prompt. The silver colour gives the prompt text a placeholder look
            ' instead of the look of entered data.
            transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
            transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
            transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
            ' This group hides Halamanhlrkosong. Of the grouped branches, only prabayar shows it.
            transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
        ElseIf Grup = "emoney" Then
            ' The label and prompt defaults are written before the Select on purpose. The two card
            ' items, brizzi and tapcash, overwrite them inside their cases, and defaults written
            ' afterwards would erase those overrides. Example: Name "tapcash" gives "Nomor Kartu:"
            ' and code "MBNI".
            transaksiFix.Transaksiprepaid.ResetUcModekategori()
            transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
            transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
            Select Case Name
                Case "brizzi"
                    transaksiFix.txHeadertrx.Text = "BRIZZI"
                    transaksiFix.Transaksiprepaid.Getkategori("MBRI")
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Kartu:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan Nomor Kartu Anda"
                Case "bukalapak"
                    transaksiFix.txHeadertrx.Text = "BUKALAPAK"
                    transaksiFix.Transaksiprepaid.Getkategori("BUKA")
                Case "gojek"
                    transaksiFix.txHeadertrx.Text = "GOJEK"
                    transaksiFix.Transaksiprepaid.Getkategori("GOJEKEMONEY")
                Case "grab"
                    transaksiFix.txHeadertrx.Text = "GRAB"
                    transaksiFix.Transaksiprepaid.Getkategori("GRABEMONEY")
                ' "link" shows the same header text as the "ovo" case but requests a different
                ' category code. Only the code tells the two apart.
                Case "link"
                    transaksiFix.txHeadertrx.Text = "OVO"
                    transaksiFix.Transaksiprepaid.Getkategori("TCASHEMONEY")
                Case "maxim"
                    transaksiFix.txHeadertrx.Text = "MAXIM"
                    transaksiFix.Transaksiprepaid.Getkategori("MAXIM")
                Case "ovo"
                    transaksiFix.txHeadertrx.Text = "OVO"
                    transaksiFix.Transaksiprepaid.Getkategori("OVOEMONEY")
                Case "mitra-shopee"
                    transaksiFix.txHeadertrx.Text = "MITRA SHOPEE"
                    transaksiFix.Transaksiprepaid.Getkategori("MISOP")
                Case "sakuku"
                    transaksiFix.txHeadertrx.Text = "SAKUKU"
                    transaksiFix.Transaksiprepaid.Getkategori("SAKUKU")
                Case "shop"
                    transaksiFix.txHeadertrx.Text = "I SAKU"
                    transaksiFix.Transaksiprepaid.Getkategori("ISAKU")
                Case "shopeepay"
                    transaksiFix.txHeadertrx.Text = "SHOPEEPAY"
                    transaksiFix.Transaksiprepaid.Getkategori("SHOPEEPAY")
                Case "tix-id"
                    transaksiFix.txHeadertrx.Text = "CINEMA"
                    transaksiFix.Transaksiprepaid.Getkategori("TIXEMONEY")
                Case "tapcash"
                    transaksiFix.txHeadertrx.Text = "TAPCASH"
                    transaksiFix.Transaksiprepaid.Getkategori("MBNI")
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Kartu:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan Nomor Kartu Anda"
                Case "dana"
                    transaksiFix.txHeadertrx.Text = "DANA"
                    transaksiFix.Transaksiprepaid.Getkategori("DANAEMONEY")
            End Select

            transaksiFix.Notify.Visible = False
            transaksiFix.Home.Visible = False
            transaksiFix.Promo.Visible = False
            transaksiFix.Bantuan.Visible = False
            transaksiFix.History.Visible = False
            transaksiFix.Transaksi.Visible = True
            transaksiFix.Transaksiprepaid.Visible = True
            transaksiFix.TransaksiPostpaid.Visible = False
            transaksiFix.Transaksipromo.Visible = False
            transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
            transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
            transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
            transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False

            ' panelutamaproduk is made visible in this branch, as in prabayar. Together with
            ' TrxReguler, it gives the regular purchase layout.
            transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
            transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
            ' Only the colour is set here. The prompt text itself was already chosen before the
            ' Select, as either the phone or the card wording.
            transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
            transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
        ElseIf Grup = "prabayar" Then
            ' Prepaid uses ResetUc rather than ResetUcModekategori and sends no category code.
            ' Every item in this group therefore opens the same panel state and differs only in
            ' header text.
            transaksiFix.Transaksiprepaid.ResetUc()
            transaksiFix.Notify.Visible = False
            transaksiFix.Home.Visible = False
            transaksiFix.Promo.Visible = False
            transaksiFix.Bantuan.Visible = False
            ' The continue button is hidden on entry to this group. No other branch touches it
            ' here.
            transaksiFix.Transaksiprepaid.btnLanjuttrx.Visible = False
            transaksiFix.History.Visible = False
            transaksiFix.Transaksi.Visible = True
            ' PULSA is written first as a default. The Select below only overrides it, so "pulsa"
            ' and any name not listed end with the same header.
            transaksiFix.txHeadertrx.Text = "PULSA"
            transaksiFix.Transaksiprepaid.Visible = True
            transaksiFix.TransaksiPostpaid.Visible = False
            transaksiFix.Transaksipromo.Visible = False
            transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
            transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False
            transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
            transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
            transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"

            transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
            ' This is the only grouped branch that shows Halamanhlrkosong. Every other path that
            ' switches to a transaction panel hides it.
            transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = True

            Select Case Name
                Case "pulsa"
                    transaksiFix.txHeadertrx.Text = "PULSA"
                Case "call-chat"
                    transaksiFix.txHeadertrx.Text = "TELEPON DAN SMS"
                Case "masa-aktif"
                    transaksiFix.txHeadertrx.Text = "MASA AKTIF"
                Case "paket-Data"
                    transaksiFix.txHeadertrx.Text = "PAKET DATA"
                Case "p-inter"
                    transaksiFix.txHeadertrx.Text = "PULSA INTERNATIONAL"
                Case "voucher-data"
                    transaksiFix.txHeadertrx.Text = "VOUCHER DATA"
                Case "pulsa-transfer"
                    transaksiFix.txHeadertrx.Text = "PULSA TRANSFER"
                Case "modem-orbit"
                    transaksiFix.txHeadertrx.Text = "ORBIT"
            End Select
        ElseIf Grup = "pascabayar" Then
            ' All four postpaid pages are hidden before the Select so each case starts blank.
            ' "pln" then turns its own page back on. The other cases leave the page choice to
            ' Getkategorippob.
            transaksiFix.TransaksiPostpaid.HALAMANPLN.Visible = False
            transaksiFix.TransaksiPostpaid.HALAMANUTAMANONPPOB.Visible = False
            transaksiFix.TransaksiPostpaid.KONFIRMASIALLPPOB.Visible = False
            transaksiFix.TransaksiPostpaid.KONFIRMASITRXNONPPOB.Visible = False
            ' ToLower makes matching in this group ignore case, unlike the other groups. All
            ' labels are lowercase, so a control named "PDAM" still reaches the "pdam" case.
            Select Case Name.ToLower
                Case "gas"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("gas")
                    transaksiFix.txHeadertrx.Text = "GAS"
                Case "cbn-fiber"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("cbn")
                    transaksiFix.txHeadertrx.Text = "CBN"
                Case "carlife"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("carlife")
                    transaksiFix.txHeadertrx.Text = "CARLIFE"
                Case "jiwasraya"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("POSTPAIDJIWASRAYA")
                    transaksiFix.txHeadertrx.Text = "JIWASRAYA"
                Case "bpjs"
                    ' "bpjs" and "finance" both put "FINANCE" in the header. Only the category
                    ' code sent to Getkategorippob differs between them.
                    transaksiFix.TransaksiPostpaid.Getkategorippob("BPJSPOSTPAID")
                    transaksiFix.txHeadertrx.Text = "FINANCE"

                Case "simpospaid"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("SIMPOS")
                    transaksiFix.txHeadertrx.Text = "SIMPOSTPAID"
                Case "finance"
                    ' Codes such as "FINANCEPOSTPAID,PPOB" and "POSTPAID,PPOB" are passed as one
                    ' string, comma included. Any splitting happens inside Getkategorippob.
                    transaksiFix.TransaksiPostpaid.Getkategorippob("FINANCEPOSTPAID,PPOB")
                    transaksiFix.txHeadertrx.Text = "FINANCE"


                Case "telkom"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("TELKOMPOSTPAID")
                    transaksiFix.txHeadertrx.Text = "INDIHOME"
                Case "tv"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("ENTERTAINMENTPOSTPAID")
                    transaksiFix.txHeadertrx.Text = "TV"
                Case "pbb"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("PBB")
                    transaksiFix.txHeadertrx.Text = "PBB"
                Case "pdam"
                    transaksiFix.TransaksiPostpaid.Getkategorippob("POSTPAID,PPOB")
                    transaksiFix.txHeadertrx.Text = "PDAM"
                ' "pln" is the one case with no Getkategorippob call. It shows HALAMANPLN and
                ' hides both main pages. It is also the only case here that sets HALAMANUTAMAPPOB.
                Case "pln"
                    transaksiFix.txHeadertrx.Text = "PLN"
                    transaksiFix.TransaksiPostpaid.HALAMANPLN.Visible = True
                    transaksiFix.TransaksiPostpaid.HALAMANUTAMANONPPOB.Visible = False
                    transaksiFix.TransaksiPostpaid.HALAMANUTAMAPPOB.Visible = False
            End Select
            transaksiFix.Notify.Visible = False
            transaksiFix.Home.Visible = False
            transaksiFix.Promo.Visible = False
            transaksiFix.Bantuan.Visible = False
            transaksiFix.History.Visible = False
            transaksiFix.Transaksi.Visible = True
            ' The postpaid panel is shown and the prepaid panel hidden. Unlike the prepaid groups,
            ' this branch leaves TrxReguler and TrxAktivasi as they were.
            transaksiFix.TransaksiPostpaid.Visible = True
            transaksiFix.Transaksiprepaid.Visible = False
            transaksiFix.Transaksipromo.Visible = False

            ' Both destination boxes get the placeholder prompt: txTujuan for the non-PPOB page
            ' and txTujuanPPOB for the PPOB page. Whichever page the load shows starts with the
            ' prompt.
            transaksiFix.TransaksiPostpaid.txTujuan.Text = "Masukan nomor tujuan anda"
            transaksiFix.TransaksiPostpaid.txTujuan.ForeColor = Color.Silver
            transaksiFix.TransaksiPostpaid.Halamanhlrkosong.Visible = False

            transaksiFix.TransaksiPostpaid.txTujuanPPOB.Text = "Masukan nomor tujuan anda"
            transaksiFix.TransaksiPostpaid.txTujuanPPOB.ForeColor = Color.Silver
            ' The transaction panel is hidden and the product panel shown, so the flow always
            ' starts at product selection, never at a half-filled transaction.
            transaksiFix.TransaksiPostpaid.PanelTrxPPOB.Visible = False
            transaksiFix.TransaksiPostpaid.PanelProdukPPOB.Visible = True
        ElseIf Grup = "cuan" Then
            ' All five promo pages are hidden first, and each case shows exactly one. A name that
            ' is not listed leaves Transaksipromo visible with none of its pages shown.
            transaksiFix.Transaksipromo.PageCuan.Visible = False
            transaksiFix.Transaksipromo.PageDigipost.Visible = False
            transaksiFix.Transaksipromo.PageSuperSale.Visible = False
            transaksiFix.Transaksipromo.PageOmniChannel.Visible = False
            transaksiFix.Transaksipromo.PageTransfer.Visible = False
            Select Case Name
                Case "cuan-axis"
                    transaksiFix.txHeadertrx.Text = "CUAN AXIS"
                    transaksiFix.Transaksipromo.GetkategoriPromo("caxis")
                    transaksiFix.Transaksipromo.PageCuan.Visible = True
                Case "cuan-indosat"
                    transaksiFix.txHeadertrx.Text = "CUAN INDOSAT"
                    transaksiFix.Transaksipromo.GetkategoriPromo("chot")
                    transaksiFix.Transaksipromo.PageCuan.Visible = True
                Case "cuan-xl"
                    transaksiFix.txHeadertrx.Text = "CUAN XL"
                    ' "cuan-xl" sends the same code, "caxis", as "cuan-axis". The two differ only
                    ' in the header text.
                    transaksiFix.Transaksipromo.GetkategoriPromo("caxis")
                    transaksiFix.Transaksipromo.PageCuan.Visible = True
                Case "omni"
                    transaksiFix.txHeadertrx.Text = "OMNI CHANNEL"
                    ' The omni channel page loads no category. It points WebView21 at a fixed web
                    ' address and refreshes it, so its content comes from the network, not from
                    ' the category loaders.
                    transaksiFix.Transaksipromo.WebView21.Source = New Uri("https://www.telkomsel.com/shops/channel/o2o")
                    transaksiFix.Transaksipromo.WebView21.Refresh()
                    transaksiFix.Transaksipromo.PageOmniChannel.Visible = True
                Case "digi"
                    transaksiFix.txHeadertrx.Text = "DIGIPOST TSEL"
                    ' Each promo kind uses its own loader on Transaksipromo: GetkategoriPromo,
                    ' Getkategori, Getkategoriflash, and Getkategoritransfer further down. Each is
                    ' paired with its own page.
                    transaksiFix.Transaksipromo.Getkategori("digi")
                    transaksiFix.Transaksipromo.PageDigipost.Visible = True
                Case "flash-sale"
                    transaksiFix.txHeadertrx.Text = "FLASHSALE"
                    transaksiFix.Transaksipromo.Getkategoriflash("flashsale")
                    transaksiFix.Transaksipromo.PageSuperSale.Visible = True
            End Select
            transaksiFix.Notify.Visible = False
            transaksiFix.Home.Visible = False
            transaksiFix.Promo.Visible = False
            transaksiFix.Bantuan.Visible = False
            transaksiFix.History.Visible = False
            transaksiFix.Transaksi.Visible = True
            transaksiFix.Transaksiprepaid.Visible = False
            transaksiFix.TransaksiPostpaid.Visible = False
            ' TrxReguler and TrxAktivasi are hidden along with their parent prepaid panel. When
            ' that panel is shown again, these sub-panels stay hidden unless the entering branch
            ' sets them.
            transaksiFix.Transaksiprepaid.TrxReguler.Visible = False
            transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False
            transaksiFix.Transaksipromo.Visible = True
        Else
            ' The ungrouped items share no common block after the Select, so each case carries its
            ' own full screen switch. A name that is not listed changes nothing at all.
            Select Case Name
                Case "kupon-belanja"
                    ' This case repeats the category-based prepaid sequence used by the aktivasi
                    ' and emoney branches, with a fixed phone-number prompt and code
                    ' "VOUCHERMAKAN".
                    transaksiFix.Transaksiprepaid.ResetUcModekategori()
                    transaksiFix.txHeadertrx.Text = "VOUCHER BELANJA"
                    transaksiFix.Transaksiprepaid.Getkategori("VOUCHERMAKAN")
                    transaksiFix.Notify.Visible = False
                    transaksiFix.Home.Visible = False
                    transaksiFix.Promo.Visible = False
                    transaksiFix.Bantuan.Visible = False
                    transaksiFix.History.Visible = False
                    transaksiFix.Transaksi.Visible = True
                    transaksiFix.Transaksiprepaid.Visible = True
                    transaksiFix.TransaksiPostpaid.Visible = False
                    transaksiFix.Transaksipromo.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False

                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
                    transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
                ' VB Select Case does not fall through, so "e-wallet" runs an empty body and does
                ' not share the "v-tv" code below it. Clicking it leaves the screen unchanged.
                Case "e-wallet"
                Case "v-tv"
                    ' This is the same prepaid sequence as "kupon-belanja", differing only in
                    ' header text and the code "VOUCHERTV".
                    transaksiFix.Transaksiprepaid.ResetUcModekategori()
                    transaksiFix.txHeadertrx.Text = "VOUCHER TV"
                    transaksiFix.Transaksiprepaid.Getkategori("VOUCHERTV")
                    transaksiFix.Notify.Visible = False
                    transaksiFix.Home.Visible = False
                    transaksiFix.Promo.Visible = False
                    transaksiFix.Bantuan.Visible = False
                    transaksiFix.History.Visible = False
                    transaksiFix.Transaksi.Visible = True
                    transaksiFix.Transaksiprepaid.Visible = True
                    transaksiFix.TransaksiPostpaid.Visible = False
                    transaksiFix.Transaksipromo.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False

                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
                    transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
                Case "v-other"
                    ' This is again the same sequence, with the code "vch" for the remaining
                    ' vouchers.
                    transaksiFix.Transaksiprepaid.ResetUcModekategori()
                    transaksiFix.txHeadertrx.Text = "VOUCHER LAIN-LAIN"
                    transaksiFix.Transaksiprepaid.Getkategori("vch")
                    transaksiFix.Notify.Visible = False
                    transaksiFix.Home.Visible = False
                    transaksiFix.Promo.Visible = False
                    transaksiFix.Bantuan.Visible = False
                    transaksiFix.History.Visible = False
                    transaksiFix.Transaksi.Visible = True
                    transaksiFix.Transaksiprepaid.Visible = True
                    transaksiFix.TransaksiPostpaid.Visible = False
                    transaksiFix.Transaksipromo.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False

                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
                    transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
                Case "transfer"
                    ' The five promo pages are hidden before PageTransfer is shown, as in the cuan
                    ' branch. This case does not touch the prepaid sub-panels TrxReguler and
                    ' TrxAktivasi.
                    transaksiFix.Transaksipromo.PageCuan.Visible = False
                    transaksiFix.Transaksipromo.PageDigipost.Visible = False
                    transaksiFix.Transaksipromo.PageSuperSale.Visible = False
                    transaksiFix.Transaksipromo.PageOmniChannel.Visible = False
                    transaksiFix.Transaksipromo.PageTransfer.Visible = False
                    transaksiFix.txHeadertrx.Text = "TRANSFER UANG"
                    transaksiFix.Transaksipromo.Getkategoritransfer("trf-dana")
                    transaksiFix.Transaksipromo.Visible = True
                    transaksiFix.Transaksipromo.PageTransfer.Visible = True
                    transaksiFix.Notify.Visible = False
                    transaksiFix.Home.Visible = False
                    transaksiFix.Promo.Visible = False
                    transaksiFix.Bantuan.Visible = False
                    transaksiFix.History.Visible = False
                    transaksiFix.Transaksi.Visible = True
                    transaksiFix.Transaksiprepaid.Visible = False
                    transaksiFix.TransaksiPostpaid.Visible = False

                Case "travel"
                    ' Travel hands a web address to Process.Start and changes no panel or header.
                    ' The current screen stays as it was while the external page opens.
                    Process.Start("https://flight-booking.example/")
                Case "e-money"
                    ' Name "e-money" here maps to the header "WIFI ID" and code "wifiid". The
                    ' e-wallet products are reached through the emoney group, chosen by txGroup,
                    ' not through this case.
                    transaksiFix.Transaksiprepaid.ResetUcModekategori()
                    transaksiFix.txHeadertrx.Text = "WIFI ID"
                    transaksiFix.Transaksiprepaid.Getkategori("wifiid")
                    transaksiFix.Notify.Visible = False
                    transaksiFix.Home.Visible = False
                    transaksiFix.Promo.Visible = False
                    transaksiFix.Bantuan.Visible = False
                    transaksiFix.History.Visible = False
                    transaksiFix.Transaksi.Visible = True
                    transaksiFix.Transaksiprepaid.Visible = True
                    transaksiFix.TransaksiPostpaid.Visible = False
                    transaksiFix.Transaksipromo.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarproduk1.Visible = False
                    transaksiFix.Transaksiprepaid.Daftarkategori1.Visible = True
                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.TrxAktivasi.Visible = False

                    transaksiFix.Transaksiprepaid.TrxReguler.Visible = True
                    transaksiFix.Transaksiprepaid.panelutamaproduk.Visible = True
                    transaksiFix.Transaksiprepaid.Label1.Text = "Nomor Handphone:"
                    transaksiFix.Transaksiprepaid.txTujuan.Text = "Masukan nomor tujuan anda"
                    transaksiFix.Transaksiprepaid.txTujuan.ForeColor = Color.Silver
                    transaksiFix.Transaksiprepaid.Halamanhlrkosong.Visible = False
            End Select
        End If
        ' This re-enables the clicked item. It is reached only when nothing above threw.
        Me.Enabled = True
    End Sub
End Class
