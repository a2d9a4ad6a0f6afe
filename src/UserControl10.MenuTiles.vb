' Builds this control's product tiles when it loads. It fetches the menu list from a web service,
' unwraps the nested JSON into PublicVar.MenuAll, and reads up to five saved favourite menu ids
' from a local SQLite param table. It then creates one menuTrx tile for each enabled menu entry,
' and the entry's id picks the tile's label, group text and category panel. A tile whose id
' matches a favourite is moved into the top row. The favourites must be read before the tile loop,
' because the loop checks every tile against them.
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
    ''' Runs on the control's Load event. Because the Sub is Async, Load returns at the first Await.
    ''' The rest then resumes on the UI thread, so the panels fill after the control is already
    ''' shown. Every failure that is not caught by one of the inner Try blocks falls through to the
    ''' single outer Catch at the end.
    ''' </summary>
    Friend Async Sub UserControl10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The request goes to the path on PublicVar.AdmSvc, and the query string asks for the
            ' windows menu. fungsiAuth receives this parameter object, and its string result is
            ' parsed as JSON below.
            Dim paramAuth As New PublicVar.MyParameters With {
            .path = "/api/v1/MobileMenu/Find?os=windows",
            .url = PublicVar.AdmSvc,
            .body = "GET",
            .aksi = "getMenu"
        }

            ' Awaiting here lets the UI stay responsive while the request runs. A failed request,
            ' or an exception thrown by fungsiAuth, ends the load through the outer Catch.
            Dim resultAuth As String = Await PublicVar.fungsiAuth(paramAuth)

            ' With no target type, Newtonsoft returns a JObject for a JSON object. Because the
            ' variable is typed Object, the GetValue calls below are late-bound.
            Dim jsonAuth As Object = JsonConvert.DeserializeObject(resultAuth)


            ' JObject.GetValue returns Nothing when the key is absent. The ToString call then
            ' throws, so a response without "data" ends in the outer Catch and its message box.
            Dim dataAuth As String = jsonAuth.GetValue("data").ToString()
            ' Turning "data" back into text and parsing it again works in both cases. It handles a
            ' nested JSON object, whose ToString is its JSON, and a JSON string that holds JSON
            ' text, whose ToString is the raw text.
            Dim jsonData As Object = JsonConvert.DeserializeObject(dataAuth)

            ' Same two-step unwrap as "data": "menu" is read from the inner object, turned into
            ' text, and parsed again.
            Dim menuAuth As String = jsonData.GetValue("menu").ToString()
            ' MenuAll is shared through PublicVar. The loop below uses its Count and index, so it
            ' must parse to an array of objects, and each object must carry "id" and "value".
            PublicVar.MenuAll = JsonConvert.DeserializeObject(menuAuth)


            Dim db As New ClassDB
            ' Opens the local SQLite connection once. It is closed right after the favourites read,
            ' before any tile is built.
            db.KoneksiSQLite(PublicVar.koneksiLite)


            'pilihan menu #############################
            Dim arr As String()
            ' These five stay Nothing unless the favourites read below assigns them.
            Dim menupilihan As String
            Dim menupilihan1 As String
            Dim menupilihan2 As String
            Dim menupilihan3 As String
            Dim menupilihan4 As String

            Try


                ' Reads the nilai column of the row whose param key is 'menupilihan'. If no such
                ' row exists, all five favourites remain Nothing.
                db.sqlstringLite = "select nilai from param where param='menupilihan' "
                db.commandLite.CommandText = db.sqlstringLite

                ' If there are several matching rows, each one overwrites the favourites, so the
                ' last row read wins.
                db.readerLite = db.commandLite.ExecuteReader
                If db.readerLite.HasRows Then
                    Do While db.readerLite.Read
                        ' Element 0 of the split is never used. For example,
                        ' "a|pulsa|pln|ovo|dana|gojek" gives six parts, and the favourites become
                        ' pulsa, pln, ovo, dana and gojek. With fewer than six parts, the first
                        ' missing index throws. The empty Catch keeps whatever was assigned before
                        ' that point.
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
            ' This line sits outside the inner Try, so the connection is closed whether the query
            ' and split succeeded or failed.
            db.connLite.Close()


            'looping menu all -> panel atas
            Dim all_menu = PublicVar.MenuAll.Count
            ' An empty menu array gives zero passes, so no tiles and no favourites are shown.
            For i = 0 To all_menu - 1


                ' A JSON boolean true renders as "True" here. The comparison with True then relies
                ' on late-bound conversion of that string. A value that cannot be converted
                ' throws, and the throw stops the whole loop in the outer Catch.
                Dim stat_value As String = PublicVar.MenuAll(i).GetValue("value").ToString
                ' Disabled entries get no tile at all, so they can never appear as a favourite
                ' either.
                If stat_value = True Then

                    Dim id_menu As String = PublicVar.MenuAll(i).GetValue("id").ToString
                    ' Each enabled entry gets its own new tile. Its Name is the raw id, without
                    ' lowering or trimming.
                    Dim tile = New menuTrx()
                    tile.Name = id_menu
                    Try


                        ' The path uses a literal backslash, so myPath must already end with a
                        ' separator. A missing or unreadable png is ignored here, and the tile
                        ' simply gets no image from this step.
                        tile.Button11.Image = System.Drawing.Image.FromFile(PublicVar.myPath & "image\" & id_menu & ".png")
                    Catch ex As Exception
                    End Try

                    ' The case match uses the lowered, trimmed id, but the image file name above
                    ' uses the raw id. An id of " PLN " therefore matches "pln" here, yet it looks
                    ' for the file " PLN .png".
                    Select Case PublicVar.MenuAll(i).GetValue("id").ToString.ToLower().Trim()
                        Case "aktivasi-axis"
                            ' Each case sets three things on its own: the label, the txGroup text
                            ' and the panel. Two-word labels are split across two lines with
                            ' vbCrLf.
                            tile.Button11.Text = "AKTIVASI" & vbCrLf & "AXIS/XL"
                            tile.txGroup.Text = "aktivasi"
                            ' Refresh redraws the panel at once after each tile is added, rather
                            ' than waiting for the next paint.
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-indosat"
                            tile.Button11.Text = "AKTIVASI" & vbCrLf & "INDOSAT"
                            tile.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-telkomsel"
                            tile.Button11.Text = "AKTIVASI" & vbCrLf & "TELKOMSEL"
                            tile.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-three"
                            tile.Button11.Text = "AKTIVASI" & vbCrLf & "THREE"
                            tile.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()
                        Case "aktivasi-smartfren"
                            tile.Button11.Text = "AKTIVASI" & vbCrLf & "SMARTFREN"
                            tile.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()
                        Case "voucher"
                            tile.Button11.Text = "CEK VOUCHER"
                            tile.txGroup.Text = "aktivasi"
                            PanelProdukaktivasi.Controls.Add(tile)
                            PanelProdukaktivasi.Refresh()

                        '------------------emoney ----------------
                        Case "gojek"
                            ' Single-name labels get two trailing line breaks, which gives them as
                            ' many lines as the two-word labels.
                            tile.Button11.Text = "GOJEK" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "grab"
                            tile.Button11.Text = "GRAP" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "link"
                            tile.Button11.Text = "LINK AJA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "brizzi"
                            tile.Button11.Text = "BRIZZI" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "bukalapak"
                            tile.Button11.Text = "BUKALAPAK" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "maxim"
                            tile.Button11.Text = "MAXIM" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "ovo"
                            tile.Button11.Text = "OVO" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "dana"
                            tile.Button11.Text = "DANA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "sakuku"
                            tile.Button11.Text = "SAKUKU" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "shop"
                            tile.Button11.Text = "I SAKU" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "shopeepay"
                            tile.Button11.Text = "SHOOPEEPAY" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "tix-id"
                            tile.Button11.Text = "TIX-ID" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        ' The panel and txGroup are chosen independently. The cinema tile goes
                        ' into the e-wallet panel, but its group text is "pascabayar".
                        Case "cinema"
                            tile.Button11.Text = "CINEMA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()

                        Case "mitra-shopee"
                            tile.Button11.Text = "MITRA" & vbCrLf & "SHOPEE"
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "tapcash"
                            tile.Button11.Text = "TAPCASH BNI" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()
                        Case "i-saku"
                            tile.Button11.Text = "I-SAKU" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "emoney"
                            panelProdukEwallet.Controls.Add(tile)
                            panelProdukEwallet.Refresh()

                        'cuan
                        Case "cuan-axis"
                            ' The cuan tiles go to menuProdukCuan with the group "cuan".
                            tile.Button11.Text = "CUAN " & vbCrLf & "AXIS"
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()
                        Case "cuan-indosat"
                            tile.Button11.Text = "CUAN " & vbCrLf & "INDOSAT"
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()
                        Case "cuan-xl"
                            tile.Button11.Text = "CUAN " & vbCrLf & "XL"
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()
                        Case "digi"
                            tile.Button11.Text = "DIGI" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()
                        Case "flash-sale"
                            tile.Button11.Text = "FLASHSALE" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()
                        Case "omni"
                            tile.Button11.Text = "OMNI" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "cuan"
                            menuProdukCuan.Controls.Add(tile)
                            menuProdukCuan.Refresh()

                        ' Prabayar -----------------
                        Case "modem-orbit"
                            tile.Button11.Text = "MODEM" & vbCrLf & "ORBIT"
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "call-chat"
                            tile.Button11.Text = "TELP dan SMS" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "voucher-data"
                            tile.Button11.Text = "VOUCHER" & vbCrLf & "DATA"
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "pulsa-transfer"
                            tile.Button11.Text = "PULSA" & vbCrLf & "TRANSFER"
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()


                        Case "masa-aktif"
                            tile.Button11.Text = "MASA AKTIF" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "pulsa"
                            tile.Button11.Text = "PULSA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "paket-data"
                            tile.Button11.Text = "PAKET DATA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                        Case "p-inter"
                            tile.Button11.Text = "PULSA INTER" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "prabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()

                            'voucher
                        Case "v-game"
                            ' Here txGroup is set after the tile is added. It is still set before
                            ' the favourites check runs.
                            tile.Button11.Text = "VOUCHER" & vbCrLf & "GAME"

                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                            tile.txGroup.Text = "prabayar"

                        'Pascabayar   ------------------------
                        Case "finance"
                            tile.Button11.Text = "FINANCE" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "pbb"
                            tile.Button11.Text = "PBB" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "pdam"
                            tile.Button11.Text = "PDAM" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "bpjs"
                            tile.Button11.Text = "BPJS" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "pln"
                            tile.Button11.Text = "PLN" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            panelProdukPrabayar.Controls.Add(tile)
                            panelProdukPrabayar.Refresh()
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "telkom"
                            tile.Button11.Text = "INDIHOME" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "simpospaid"
                            tile.Button11.Text = "SIMPOSTPAID" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "carlife"
                            tile.Button11.Text = "CARLIFE" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "cbn-fiber"
                            tile.Button11.Text = "CBN" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "gas"
                            tile.Button11.Text = "GAS" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "jiwasraya"
                            tile.Button11.Text = "JIWASRAYA" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()
                        Case "tv"
                            tile.Button11.Text = "TV" & vbCrLf & vbCrLf
                            tile.txGroup.Text = "pascabayar"
                            PanelProdukPasca.Controls.Add(tile)
                            PanelProdukPasca.Refresh()

                        'transfer
                        Case "transfer"
                            ' The tiles placed in panelProdukvoucher leave txGroup at whatever
                            ' value menuTrx starts with.
                            tile.Button11.Text = "TRANSFER" & vbCrLf & "UANG"

                            panelProdukvoucher.Controls.Add(tile)
                            panelProdukvoucher.Refresh()

                        Case "travel"
                            tile.Button11.Text = "TIKET" & vbCrLf & "PESAWAT"

                            panelProdukvoucher.Controls.Add(tile)
                            panelProdukvoucher.Refresh()
                        ' For "v-other", "e-wallet" and unknown ids, the tile is created but
                        ' placed in no panel. It becomes visible only if the favourites check
                        ' below adds it to the top row.
                        Case "v-other"

                        Case "v-tv"
                            tile.Button11.Text = "VOUCHER TV" & vbCrLf & vbCrLf

                            panelProdukvoucher.Controls.Add(tile)
                            panelProdukvoucher.Refresh()
                        Case "kupon-belanja"
                            tile.Button11.Text = "VOUCHER" & vbCrLf & "BELANJA"

                            panelProdukvoucher.Controls.Add(tile)
                            panelProdukvoucher.Refresh()
                        '------------------------------------------- emoney  ---------------------
                        Case "e-money"
                            ' This case replaces any image loaded above with wifiid.png, built
                            ' with Path.Combine. The load is outside the image Try, so a missing
                            ' wifiid.png throws to the outer Catch. That stops all remaining tiles
                            ' from being built.
                            tile.Button11.Image = System.Drawing.Image.FromFile(IO.Path.Combine(PublicVar.myPath, "image", "wifiid.png"))
                            tile.Button11.Text = "WIFI ID" & vbCrLf & vbCrLf

                            panelProdukvoucher.Controls.Add(tile)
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

                            ' A control has only one parent, so adding the tile here moves it out
                            ' of its category panel. The top row follows the order of MenuAll, not
                            ' the order of the saved favourites.
                            menuPilihanTrxAtas.Controls.Add(tile)
                            menuPilihanTrxAtas.Refresh()

                        End If
                    Catch ex As Exception

                    End Try


                End If

            Next

        Catch ex As Exception
            ' Tiles added before the failure stay in their panels. The user sees only this generic
            ' notice, and the exception detail is not shown.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try

    End Sub




End Class
