Imports System.Drawing.Text
Imports System.Text.Json.Serialization
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports RestSharp.Extensions
Imports System.Text.Json
Imports System.Web
Imports System.Web.UI
Imports System.Windows.Forms
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports System.Windows.Forms.VisualStyles.VisualStyleElement


Partial Public Class UserControl10
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Async Sub load handler. Every failure lands in the empty outer catch: server call, missing
    ''' "data" or "menu" key, local database, or a missing image file. The screen then keeps
    ''' whatever tiles were placed before the failure, with no message.
    ''' </summary>
    Friend Async Sub UserControl10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim paramAuth As New PublicVar.MyParameters With {
            .patch = "/api/v1/MobileMenu/Find?os=windows",
            .url = PublicVar.AdmSvc,
            .body = "GET",
            .aksi = "getMenu"
        }

            Dim resultAuth As String = Await PublicVar.fungsiAuth(paramAuth)

            ' The result is used late-bound as a Newtonsoft object. If a key is absent, GetValue
            ' returns Nothing and the following ToString throws.
            Dim jsonAuth As Object = JsonConvert.DeserializeObject(resultAuth)


            ' "data" is serialised back to text and parsed again, so this works whether the server
            ' sends it as a nested object or as a JSON string.
            Dim dataAuth As String = jsonAuth.GetValue("data").ToString()
            Dim jsonData As Object = JsonConvert.DeserializeObject(dataAuth)

            Dim menuAuth As String = jsonData.GetValue("menu").ToString()
            ' Stored before the local database is touched, so the menu stays available to the rest
            ' of the program even if the favourites read fails.
            PublicVar.MenuAll = JsonConvert.DeserializeObject(menuAuth)


            Dim db As New ClassDB
            ' Opens the local SQLite connection once. It is closed right after the favourites read,
            ' before any tile is built.
            db.KoneksiSQLite(PublicVar.koneksiLite)


            'pilihan menu #############################
            Dim arr As String()
            Dim menupilihan As String
            Dim menupilihan1 As String
            Dim menupilihan2 As String
            Dim menupilihan3 As String
            Dim menupilihan4 As String

            Try


                ' Expects one pipe-separated row. Index 0 is skipped and indexes 1 to 5 hold the
                ' five favourite menu ids, so "x|pulsa|pln|ovo|dana|bpjs" gives pulsa, pln, ovo,
                ' dana and bpjs. If several rows match, the last one read wins.
                db.sqlstringLite = "select nilai from param where param='menupilihan' "
                db.commandLite.CommandText = db.sqlstringLite

                db.readerLite = db.commandLite.ExecuteReader
                If db.readerLite.HasRows Then
                    Do While db.readerLite.Read
                        ' Fewer than six pieces makes one of the index reads below throw.
                        ' Favourites assigned before that keep their values, the rest stay
                        ' Nothing, and the catch hides the error.
                        arr = db.readerLite("nilai").ToString().Split("|")
                        menupilihan = arr(1)
                        menupilihan1 = arr(2)
                        menupilihan2 = arr(3)
                        menupilihan3 = arr(4)
                        menupilihan4 = arr(5)
                    Loop
                End If
                db.readerLite.Close()

            Catch ex As Exception

            End Try
            ' Runs whether or not the favourites read failed, because the inner catch swallows
            ' that failure. If the read throws, the reader is not closed at this point.
            db.connLite.Close()


            'looping menu all -> panel atas
            Dim all_menu = PublicVar.MenuAll.Count
            ' An empty menu array places no tiles and leaves the favourites row empty.
            For i = 0 To all_menu - 1


                Dim stat_value As String = PublicVar.MenuAll(i).GetValue("value").ToString
                ' The string is converted to Boolean for this comparison. "True" and "False" (how
                ' a JSON bool prints) and numeric text convert. Any other text throws, which the
                ' outer catch turns into a silent stop of the whole loop.
                If stat_value = True Then

                    Dim cBT_Name As String = ""
                    Dim id_menu As String = PublicVar.MenuAll(i).GetValue("id").ToString
                    Dim Utama = New menuTrx()
                    ' The tile keeps the id exactly as the server sent it. Matching below is done
                    ' on a lowered, trimmed copy, so ids that differ only in case or surrounding
                    ' spaces still reach the same case.
                    Utama.Name = id_menu
                    Try


                        ' The image file name uses the raw id. A missing file only leaves the tile
                        ' without an image.
                        Utama.Button11.Image = System.Drawing.Image.FromFile(PublicVar.myPath & "image\" & id_menu & ".png")
                    Catch ex As Exception
                    End Try

                    ' Ids not listed here, and the empty "v-other" and "e-wallet" cases, get no
                    ' category panel. Such a tile can still appear in the favourites row if its id
                    ' is one of the saved five.
                    Select Case PublicVar.MenuAll(i).GetValue("id").ToString.ToLower().Trim()
                        Case "aktivasi-axis"
                            cBT_Name = "AKTIVASI" & vbCrLf & "AXIS/XL"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-indosat"
                            cBT_Name = "AKTIVASI" & vbCrLf & "INDOSAT"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-telkomsel"
                            cBT_Name = "AKTIVASI" & vbCrLf & "TELKOMSEL"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-three"
                            cBT_Name = "AKTIVASI" & vbCrLf & "THREE"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-smartfren"
                            cBT_Name = "AKTIVASI" & vbCrLf & "SMARTFREN"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()
                        Case "voucher"
                            cBT_Name = "CEK VOUCHER"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(Utama)
                            PanelProdukaktivasi.Refresh()

                        '------------------emoney ----------------
                        Case "gojek"
                            cBT_Name = "GOJEK" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "grab"
                            cBT_Name = "GRAP" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "link"
                            cBT_Name = "LINK AJA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "brizzi"
                            cBT_Name = "BRIZZI" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "bukalapak"
                            cBT_Name = "BUKALAPAK" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "maxim"
                            cBT_Name = "MAXIM" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "ovo"
                            cBT_Name = "OVO" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "dana"
                            cBT_Name = "DANA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "sakuku"
                            cBT_Name = "SAKUKU" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "shop"
                            cBT_Name = "I SAKU" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "shopeepay"
                            cBT_Name = "SHOOPEEPAY" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "tix-id"
                            cBT_Name = "TIX-ID" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "cinema"
                            cBT_Name = "CINEMA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()

                        Case "mitra-shopee"
                            cBT_Name = "MITRA" & vbCrLf & "SHOPEE"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "tapcash"
                            cBT_Name = "TAPCASH BNI" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()
                        Case "i-saku"
                            cBT_Name = "I-SAKU" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(Utama)
                            panelProdukEwallet.Refresh()

                        'cuan
                        Case "cuan-axis"
                            cBT_Name = "CUAN " & vbCrLf & "AXIS"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()
                        Case "cuan-indosat"
                            cBT_Name = "CUAN " & vbCrLf & "INDOSAT"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()
                        Case "cuan-xl"
                            cBT_Name = "CUAN " & vbCrLf & "XL"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()
                        Case "digi"
                            cBT_Name = "DIGI" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()
                        Case "flash-sale"
                            cBT_Name = "FLASHSALE" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()
                        Case "omni"
                            cBT_Name = "OMNI" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(Utama)
                            menuProdukCuan.Refresh()

                        ' Prabayar -----------------
                        Case "modem-orbit"
                            cBT_Name = "MODEM" & vbCrLf & "ORBIT"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "call-chat"
                            cBT_Name = "TELP dan SMS" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "voucher-data"
                            cBT_Name = "VOUCHER" & vbCrLf & "DATA"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "pulsa-transfer"
                            cBT_Name = "PULSA" & vbCrLf & "TRANSFER"
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()


                        Case "masa-aktif"
                            cBT_Name = "MASA AKTIF" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "pulsa"
                            cBT_Name = "PULSA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "paket-data"
                            cBT_Name = "PAKET DATA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                        Case "p-inter"
                            cBT_Name = "PULSA INTER" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()

                            'voucher
                        Case "v-game"
                            cBT_Name = "VOUCHER" & vbCrLf & "GAME"
                            Utama.Button11.Text = cBT_Name

                            ' Setting txGroup after adding the tile to the panel gives the same
                            ' result as setting it before.
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                            Utama.txGroup.Text = "prabayar"

                        'Pascabayar   ------------------------
                        Case "finance"
                            cBT_Name = "FINANCE" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "pbb"
                            cBT_Name = "PBB" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "pdam"
                            cBT_Name = "PDAM" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "bpjs"
                            cBT_Name = "BPJS" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "pln"
                            cBT_Name = "PLN" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            panelProdukPrabayar.Controls.Add(Utama)
                            panelProdukPrabayar.Refresh()
                            ' The PLN tile was first added to the prepaid panel. Adding it again
                            ' here moves it, so it ends up only in the postpaid panel.
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "telkom"
                            cBT_Name = "INDIHOME" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "simpospaid"
                            cBT_Name = "SIMPOSTPAID" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "carlife"
                            cBT_Name = "CARLIFE" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "cbn-fiber"
                            cBT_Name = "CBN" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "gas"
                            cBT_Name = "GAS" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "jiwasraya"
                            cBT_Name = "JIWASRAYA" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()
                        Case "tv"
                            cBT_Name = "TV" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name
                            Utama.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(Utama)
                            PanelProdukPasca.Refresh()

                        'transfer
                        Case "transfer"
                            ' The transfer, travel, TV voucher, shopping voucher and WIFI ID tiles
                            ' leave txGroup at the value the tile already had.
                            cBT_Name = "TRANSFER" & vbCrLf & "UANG"
                            Utama.Button11.Text = cBT_Name

                            panelProdukvoucher.Controls.Add(Utama)
                            panelProdukvoucher.Refresh()

                        Case "travel"
                            cBT_Name = "TIKET" & vbCrLf & "PESAWAT"
                            Utama.Button11.Text = cBT_Name

                            panelProdukvoucher.Controls.Add(Utama)
                            panelProdukvoucher.Refresh()
                        Case "v-other"

                        Case "v-tv"
                            cBT_Name = "VOUCHER TV" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name

                            panelProdukvoucher.Controls.Add(Utama)
                            panelProdukvoucher.Refresh()
                        Case "kupon-belanja"
                            cBT_Name = "VOUCHER" & vbCrLf & "BELANJA"
                            Utama.Button11.Text = cBT_Name

                            panelProdukvoucher.Controls.Add(Utama)
                            panelProdukvoucher.Refresh()
                        '------------------------------------------- emoney  ---------------------
                        Case "e-money"
                            Utama.Button11.Image = System.Drawing.Image.FromFile(IO.Path.Combine(PublicVar.myPath, "image", "wifiid.png"))
                            cBT_Name = "WIFI ID" & vbCrLf & vbCrLf
                            Utama.Button11.Text = cBT_Name

                            panelProdukvoucher.Controls.Add(Utama)
                            panelProdukvoucher.Refresh()
                        Case "e-wallet"

                        Case Else

                    End Select

                    'menu pilihan  --------------------
                    Try

                        ' OrElse stops at the first match, so a tile that matches a saved favourite
                        ' reaches the top row even when a later favourite is left as Nothing. For
                        ' example, a saved value "x|pulsa|pln|ovo" fills three favourites, then
                        ' arr(4) throws; pulsa, pln and ovo still reach the top row. For any other
                        ' tile the unset favourite throws, and the catch below only skips the
                        ' favourites step; the tile stays in its category panel. id_menu is lowered
                        ' but not trimmed, while the saved names are trimmed.
                        If id_menu.ToLower() = menupilihan.ToLower.Trim() OrElse id_menu.ToLower() = menupilihan1.ToLower.Trim() OrElse id_menu.ToLower() = menupilihan2.ToLower.Trim() OrElse id_menu.ToLower() = menupilihan3.ToLower.Trim() OrElse id_menu.ToLower() = menupilihan4.ToLower.Trim() Then

                            ' A control has only one parent, so adding the tile here takes it out
                            ' of the category panel it was just added to. A favourite therefore
                            ' shows only in this top row. Tiles are added in menu order, not in
                            ' the order of the five saved entries.
                            menuPilihanTrxAtas.Controls.Add(Utama)
                            menuPilihanTrxAtas.Refresh()

                        End If
                    Catch ex As Exception

                    End Try


                End If

            Next

        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try

    End Sub




End Class
