' Refreshes the form's cached data by calling a series of authenticated GET endpoints one after
' another and copying parts of each JSON reply into shared PublicVar fields and into controls on
' this form. Each request builds a PublicVar.MyParameters, awaits PublicVar.fungsiAuth for the
' reply string, then unwraps it with late-bound Newtonsoft.Json calls on the untyped result of
' DeserializeObject. Every request sits in its own Try with an empty Catch, so a failed call or a
' missing key stops only that block. Values already written are kept, and the later requests still
' run. The claims block is the only place where the saved PIN and phone are copied into the
' transaction fields.
Imports System.ComponentModel
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports RestSharp

Partial Public Class transaksiFix
    Inherits Form

	''' <summary>
	''' The requests are awaited strictly in sequence, so none of them overlap. Because the method
	''' sets Visible, Items and Text on this form's controls after an Await, it has to be started
	''' from the UI thread, so that each continuation resumes there through the WinForms
	''' synchronization context.
	''' </summary>
	Public Async Function perbaharuidata() As Task(Of String)
        Try
            ' path is appended to the service base in url, body carries the verb "GET" as written,
            ' and aksi labels the call. All four fields are handed to PublicVar.fungsiAuth, whose
            ' string result is then parsed as JSON.
            Dim getmenu = New PublicVar.MyParameters With {
                .path = "/api/v1/MobileMenu/Find?os=windows",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getMenu"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getmenu)
            ' Deserializing without a target type yields a JObject, so GetValue is resolved late.
            ' The "data" value is turned back into text and parsed again before "menu" is read.
            ' For example, {"data":{"menu":[...]}} leaves MenuAll holding the parsed menu array.
            ' If a key is absent, GetValue returns Nothing, the following ToString throws, and
            ' MenuAll keeps its previous value.
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            respon = objdata.GetValue("menu").ToString
            PublicVar.MenuAll = JsonConvert.DeserializeObject(respon)
        Catch ex As Exception
        End Try
        Try
            Dim getsaldo = New PublicVar.MyParameters With {
                .path = "/api/v1/balance",
                .url = PublicVar.apisvc,
                .body = "GET",
                .aksi = "getSaldo"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getsaldo)
            ' The balance is stored as text. A reply of {"data":{"value":150000}} sets saldo to
            ' "150000".
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            PublicVar.saldo = objdata.GetValue("value").ToString
        Catch ex As Exception
        End Try
        Try
            Dim getSlider = New PublicVar.MyParameters With {
                .path = "/api/v1/AdminSetting/splashscreen?category=home",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getSlider"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getSlider)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            ' countSlider records the full length of the array, including inactive entries and any
            ' entries past the twelfth. Only indexes 0 through 11 have a Case, so later entries
            ' match nothing and are ignored.
            Dim panjang As Integer = objdata.Count
            PublicVar.countSlider = panjang
            For index = 0 To panjang - 1
                Select Case index
                    Case 0
                        ' ToString on a JSON boolean gives "True" or "False", which If then
                        ' converts back to Boolean. For an entry marked false, the slider field
                        ' and its panel are left as they were; nothing here hides a panel or
                        ' clears a path. A value that cannot be converted throws, which ends the
                        ' loop and leaves the entries after it unprocessed.
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider1 = objdata(index).GetValue("imagePath").ToString
                            slidepage1.Visible = True
                        End If
                    Case 1
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider2 = objdata(index).GetValue("imagePath").ToString
                            slidepage2.Visible = True
                        End If
                    Case 2
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider3 = objdata(index).GetValue("imagePath").ToString
                            slidepage3.Visible = True
                        End If
                    Case 3
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider4 = objdata(index).GetValue("imagePath").ToString
                            slidepage4.Visible = True
                        End If
                    Case 4
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider5 = objdata(index).GetValue("imagePath").ToString
                            slidepage5.Visible = True
                        End If
                    Case 5
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider6 = objdata(index).GetValue("imagePath").ToString
                            slidepage6.Visible = True
                        End If
                    Case 6
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider7 = objdata(index).GetValue("imagePath").ToString
                            slidepage7.Visible = True
                        End If
                    Case 7
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider8 = objdata(index).GetValue("imagePath").ToString
                            slidepage8.Visible = True
                        End If
                    Case 8
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider9 = objdata(index).GetValue("imagePath").ToString
                            slidepage9.Visible = True
                        End If
                    Case 9
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider10 = objdata(index).GetValue("imagePath").ToString
                            slidepage10.Visible = True
                        End If
                    Case 10
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider11 = objdata(index).GetValue("imagePath").ToString
                            slidepage11.Visible = True
                        End If
                    Case 11
                        Dim aktif = objdata(index).GetValue("isActive").ToString
                        If aktif Then
                            PublicVar.slider12 = objdata(index).GetValue("imagePath").ToString
                            slidepage12.Visible = True
                        End If
                End Select
            Next
        Catch ex As Exception
        End Try
        Try
            Dim getBroadcast = New PublicVar.MyParameters With {
                .path = "/api/v1/Broadcast?from=" & Now.AddDays(-2).ToString("yyyy-MM-dd 00:00", Globalization.CultureInfo.InvariantCulture) & "&bctype=notif",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getBroadcast"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getBroadcast)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            Dim countbroadcast As Object = objdata.Count
        Catch ex As Exception
        End Try
        Try
            Dim getBroadcast = New PublicVar.MyParameters With {
                .path = "/api/v1/Broadcast?from=" & Now.AddDays(-2).ToString("yyyy-MM-dd 00:00", Globalization.CultureInfo.InvariantCulture) & "&bctype=outbox",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getBroadcast"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getBroadcast)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            Dim countbroadcast As Object = objdata.Count
        Catch ex As Exception
        End Try
        Try
            Dim getMarquee = New PublicVar.MyParameters With {
                .path = "/api/v1/Marquee/find",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getBroadcast"
            }
            ' This call reuses the aksi label "getBroadcast". Its messages fill the broadcastText
            ' fields, not any broadcast data.
            Dim respon As String = Await PublicVar.fungsiAuth(getMarquee)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            Dim countmarquee As Object = objdata.Count
            ' countmarquee is held as an Object, so the For bound below is converted late. An
            ' empty array gives a count of 0, and the loop from 0 to -1 runs no iterations.
            PublicVar.countmarquee = countmarquee
            ' Message n goes into broadcastTextn+1, up to the twelfth message. Slots above the new
            ' count keep whatever an earlier call stored there, so readers should use
            ' PublicVar.countmarquee to know how many are current.
            For index = 0 To countmarquee - 1
                Select Case index
                    Case 0
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText1 = marqueetext
                    Case 1
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText2 = marqueetext
                    Case 2
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText3 = marqueetext
                    Case 3
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText4 = marqueetext
                    Case 4
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText5 = marqueetext
                    Case 5
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText6 = marqueetext
                    Case 6
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText7 = marqueetext
                    Case 7
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText8 = marqueetext
                    Case 8
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText9 = marqueetext
                    Case 9
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText10 = marqueetext
                    Case 10
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText11 = marqueetext
                    Case 11
                        Dim marqueetext = objdata(index).GetValue("message").ToString
                        PublicVar.broadcastText12 = marqueetext
                End Select
            Next
        Catch ex As Exception
        End Try
        Try
            Dim getnews = New PublicVar.MyParameters With {
                .path = "/api/v1/Post/get?category=news",
                .url = PublicVar.AdmSvc,
                .body = "GET",
                .aksi = "getNews"
            }
            Dim respon As String = Await PublicVar.fungsiAuth(getnews)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            Dim objdata As Object = JsonConvert.DeserializeObject(respon)
            Dim countnews As Object = objdata.Count
            PublicVar.countnews = countnews
            ' The content of every news item is appended, including items past the twelfth, which
            ' get no title slot. The combo box is not cleared in this method, so each call adds to
            ' the items already there. Item i of cmbNewscontent therefore lines up with newsTitle
            ' i+1 only when the list started empty.
            For index = 0 To countnews - 1
                cmbNewscontent.Items.Add(objdata(index).GetValue("content").ToString)
                Select Case index
                    Case 0
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        ' Each slot is packed as imageURL|title|id#n, where n is the index plus
                        ' one. For example, index 2 with imageURL "a.png", title "Promo" and id 7
                        ' gives "a.png|Promo|7#3". A reader must split on "|" and "#", so a title
                        ' that contains either character shifts the fields.
                        PublicVar.newsTitle1 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#1"
                    Case 1
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle2 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#2"
                    Case 2
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle3 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#3"
                    Case 3
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle4 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#4"
                    Case 4
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle5 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#5"
                    Case 5
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle6 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#6"
                    Case 6
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle7 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#7"
                    Case 7
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle8 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#8"
                    Case 8
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle9 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#9"
                    Case 9
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle10 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#10"
                    Case 10
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle11 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#11"
                    Case 11
                        Dim title = objdata(index).GetValue("imageURL").ToString()
                        PublicVar.newsTitle12 = title & "|" & objdata(index).GetValue("title").ToString & "|" & objdata(index).GetValue("id").ToString & "#12"
                End Select
            Next
        Catch ex As Exception
        End Try
        Try
            Dim getclaims = New PublicVar.MyParameters With {
                .path = "/api/v1/auth/claims",
                .url = PublicVar.AuthSvc,
                .body = "GET",
                .aksi = "claim"
            }
            ' Unlike the other endpoints, this reply is read from a top-level "claims" object
            ' rather than "data", and it comes from AuthSvc.
            Dim respon As String = Await PublicVar.fungsiAuth(getclaims)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            Dim msg = obj.GetValue("claims").ToString
            Dim objmsg As Object = JsonConvert.DeserializeObject(msg)
            ' The fields are assigned in this order. If a later key is missing, the exception
            ' leaves the earlier fields updated and the rest, including txKoderess and both PIN
            ' and phone copies, at their old values. For example, a missing Level claim updates
            ' Phone, namaagen, Id and KodeReseller only.
            PublicVar.Phone = objmsg.GetValue("sellezo:Phone").ToString
            PublicVar.namaagen = objmsg.GetValue("sellezo:Name").ToString
            PublicVar.Id = objmsg.GetValue("sellezo:Id").ToString
            PublicVar.KodeReseller = objmsg.GetValue("sellezo:KodeReseller").ToString
            PublicVar.Level = objmsg.GetValue("sellezo:Level").ToString
            PublicVar.SessionId = objmsg.GetValue("sellezo:SessionId").ToString
            ' exp, iss and aud are the registered JWT claim names. They are stored as text exactly
            ' as the service returns them.
            PublicVar.exp = objmsg.GetValue("exp").ToString
            PublicVar.iss = objmsg.GetValue("iss").ToString
            PublicVar.aud = objmsg.GetValue("aud").ToString
            ' The reseller code is shown on the form only after every claim has been read
            ' successfully.
            txKoderess.Text = PublicVar.KodeReseller
            ' The PIN and phone saved at login are read only after all claims parse. The PIN is
            ' trimmed before it is stored, but the phone is stored as read.
            PublicVar.PinTransaksi = PublicVar.pinTersimpan.Trim()
            PublicVar.phoneNumber = My.Settings.Phone
        Catch ex As Exception
        End Try
        Try
            Dim produkAll = New PublicVar.MyParameters With {
                .path = "/api/v1/product/catalog",
                .url = PublicVar.apisvc,
                .body = "GET",
                .aksi = "getProdukall"
            }
            ' The catalog is fetched last and stored as the parsed "data" value without any
            ' further shaping. If this call fails, produkAll keeps the catalog from the previous
            ' refresh.
            Dim respon As String = Await PublicVar.fungsiAuth(produkAll)
            Dim obj As Object = JsonConvert.DeserializeObject(respon)
            respon = obj.GetValue("data").ToString
            PublicVar.produkAll = JsonConvert.DeserializeObject(respon)
        Catch ex As Exception
        End Try
    End Function

End Class
