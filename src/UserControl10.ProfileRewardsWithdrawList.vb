' Drives a profile panel that switches between several sub-pages inside one control. resetUc fills
' the profile menu from three authenticated API calls (cashback, profile, point) and from shared
' PublicVar values. Two button handlers fetch lists (rewards, and transfer products under operator
' TRF-DANA), sort them, and fill a container with one child control per item. Every page switch
' first calls resetHalaman to hide all sub-pages and then shows the one it needs, so only one page
' is visible at a time.
Imports Newtonsoft.Json
Imports System.Text.Json

Partial Public Class UserControl10
    Inherits UserControl

    ''' <summary>
    ''' Hides every sub-page; callers show the page they want right after this returns.
    ''' </summary>
    Public Async Sub resetHalaman()
        HalamanTukarpoin.Visible = False
        HalamanProfilMenu.Visible = False
        HalamanDaftarkanDownline.Visible = False
        HalamanProfilDetail.Visible = False
        Halamantukarkomisi.Visible = False
        Halamantariksaldo.Visible = False
        Halamanrefferal.Visible = False
        Halamandownlineanda.Visible = False
        Halamancetakstruk.Visible = False
    End Sub

    ''' <summary>
    ''' Each of the three requests sits in its own Try, so one failing request or missing JSON field
    ''' does not stop the others or the rest of the screen setup.
    ''' </summary>
    Public Async Sub resetUc()
        Dim totCashback As Integer
        Dim totPoint As Integer
        Try
            Dim strHasil = Await PublicVar.fungsiAuth(New PublicVar.MyParameters() With {
            .path = "/api/v1/cashback",
            .url = PublicVar.apisvc,
            .body = "GET",
            .aksi = "GetReward"
            })

            ' Newtonsoft parses the response late-bound, so the GetValue chain resolves at run
            ' time; a missing "data" or field throws and is swallowed below.
            Dim MyJson As Object = JsonConvert.DeserializeObject(strHasil)
            Dim tempData As String = MyJson.GetValue("data").GetValue("totalCashback").ToString
            ' The string is implicitly converted to Integer; a non-numeric value throws, and
            ' totCashback keeps its default of 0.
            totCashback = tempData
        Catch ex As Exception

        End Try

        Try
            Dim strHasil = Await PublicVar.fungsiAuth(New PublicVar.MyParameters() With {
            .path = "/api/v1/profile",
            .url = PublicVar.apisvc,
            .body = "GET",
            .aksi = "GetReward"
            })

            Dim MyJson As Object = JsonConvert.DeserializeObject(strHasil)
            Dim email As String = MyJson.GetValue("data").GetValue("email").ToString
            Dim nama As String = MyJson.GetValue("data").GetValue("nama").ToString
            Dim namapemilik As String = MyJson.GetValue("data").GetValue("namaPemilik").ToString
            Dim kota As String = MyJson.GetValue("data").GetValue("kota").ToString
            Dim statusVerifikasi As String = MyJson.GetValue("data").GetValue("statusVerifikasi").ToString
            txProfilalamat.Text = kota
            txProfilnamagerai.Text = nama
            txProfilemail.Text = email
            txProfilowner.Text = namapemilik
            ' Only the exact status "Verification" counts as verified; any other value shows the
            ' not-verified button.
            If statusVerifikasi = "Verification" Then
                btnProfilverified.Visible = True
            Else
                btnProfilnotverify.Visible = True
            End If
        Catch ex As Exception

        End Try
        Try
            Dim strHasil = Await PublicVar.fungsiAuth(New PublicVar.MyParameters() With {
            .path = "/api/v1/point",
            .url = PublicVar.apisvc,
            .body = "GET",
            .aksi = "GetReward"
            })

            Dim MyJson As Object = JsonConvert.DeserializeObject(strHasil)
            Dim tempData As String = MyJson.GetValue("data").GetValue("value").ToString
            ' As with cashback, a failed request or conversion leaves totPoint at 0.
            totPoint = tempData

        Catch ex As Exception

        End Try

        txProfilnama.Text = PublicVar.namaagen
        txProfilkoderess.Text = PublicVar.KodeReseller
        ' The format "#,###" prints nothing for zero, so values below 1 are shown as a literal "0"
        ' instead; for example, a saldo of 1500000 prints as 1,500,000 with the current culture's
        ' group separator.
        If PublicVar.saldo < 1 Then
            txProfilsaldo.Text = "Rp 0"
        Else
            txProfilsaldo.Text = "Rp " & PublicVar.saldo.ToString("#,###")

        End If

        If totCashback < 1 Then
            txProfilcashback.Text = "0"
        Else
            txProfilcashback.Text = totCashback.ToString("#,###")
        End If

        If totPoint < 1 Then
            Txprofilpoin.Text = "0"
        Else
            Txprofilpoin.Text = totPoint.ToString("#,###")
        End If

        ' Returns the profile fields to read-only view mode with saving disabled, then shows only
        ' the profile menu page.
        txProfilalamat.ReadOnly = True
        txProfilnamagerai.ReadOnly = True
        txProfilemail.ReadOnly = True
        txProfilowner.ReadOnly = True
        btnProfilsimpan.Enabled = False
        Button1.Text = "Detail Profil"
        resetHalaman()
        HalamanProfilMenu.Visible = True

    End Sub

    ''' <summary>
    ''' Loads the reward catalogue, sorts it by points ascending and builds one UserControl11 per
    ''' reward in pagereward1.
    ''' </summary>
    Private Async Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Try
            Dim strHasil = Await PublicVar.fungsiAuth(New PublicVar.MyParameters() With {
            .path = "/api/v1/rewards?find=",
            .url = PublicVar.apisvc,
            .body = "GET",
            .aksi = "GetReward"
            })


            Dim MyJson As Object = JsonConvert.DeserializeObject(strHasil)
            Dim myString As String = MyJson.GetValue("data").ToString

            ' Parsing string JSON menjadi objek JsonElement
            Dim jsonArray = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(myString)

            ' Mengubah jsonArray menjadi instance List(Of JsonElement)
            Dim orderedList = jsonArray.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("points").GetDouble()).ToList()

            Dim sortedJsonString As String = System.Text.Json.JsonSerializer.Serialize(orderedList, New JsonSerializerOptions With {.WriteIndented = True})

            ' The sorted array is serialized and parsed again with Newtonsoft so that the loop can
            ' index items and read fields late-bound.
            Dim MyJsonarray As Object = JsonConvert.DeserializeObject(sortedJsonString)
            Dim count = MyJsonarray.count

            ' Old reward tiles are cleared first, so repeated clicks do not pile up duplicates.
            pagereward1.Controls.Clear()

            For x = 0 To count - 1
                Dim uc As New mainForm.UserControl11()

                uc.txdetailreward.Text = MyJsonarray(x).GetValue("name").ToString
                uc.txKodereward.Text = MyJsonarray(x).GetValue("code").ToString
                uc.txPoinreward.Text = MyJsonarray(x).GetValue("points").ToString
                pagereward1.Controls.Add(uc)
            Next

            resetHalaman()
            HalamanTukarpoin.Visible = True
            Button1.Text = "Menu Profil"
        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try

    End Sub

    ''' <summary>
    ''' Resets the transfer inputs to their prompt text, then lists TRF-DANA products sorted by
    ''' harga in daftarprodukbank and opens the withdraw page.
    ''' </summary>
    Private Async Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        txTujuan.Text = "Masukan nomer rekening tujuan"
        txNominal.Text = "Masukan nominal transaksi"
        Try
            Dim strHasil = Await PublicVar.fungsiAuth(New PublicVar.MyParameters() With {
                .path = "/api/v1/product/operator/TRF-DANA/products",
                .url = PublicVar.apisvc,
                .body = "get",
                .aksi = "getProddetail"
            })
            Dim TransaksiType = "TRF-DANA"
            Dim MyJson As Object = JsonConvert.DeserializeObject(strHasil)
            Dim myString As String = MyJson.getvalue("data").ToString

            Dim jsonArray = System.Text.Json.JsonSerializer.Deserialize(Of JsonElement)(myString)

            ' Ordered by price ascending, the same way rewards are ordered by points.
            Dim ordered2dArray = jsonArray.EnumerateArray().OrderBy(Function(prod) prod.GetProperty("harga").GetDouble()).ToList()

            Dim sortedJsonString As String = System.Text.Json.JsonSerializer.Serialize(ordered2dArray, New JsonSerializerOptions With {.WriteIndented = True})

            Dim MyJsonarray As Object = JsonConvert.DeserializeObject(sortedJsonString)

            Dim count = MyJsonarray.count
            Dim syarat = 0

            daftarprodukbank.Controls.Clear()

            ' daftarprodukbank is made visible only inside the loop, so an empty product list
            ' leaves it with its earlier visibility.
            If count >= 1 Then
                For x = 0 To count - 1
                    Dim uc As New UserControl13()
                    ' The product code becomes the child control's Name, so the code can be read
                    ' from the control later.
                    uc.Name = MyJsonarray(x).GetValue("kode").ToString
                    uc.txNamaProduk.Text = "REGGULER" + " " + MyJsonarray(x).GetValue("nama").ToString.ToUpper
                    uc.TextBox1.Text = "Rp " + MyJsonarray(x).GetValue("harga").ToString
                    uc.TextBox2.Text = MyJsonarray(x).GetValue("poin").ToString + " POIN"
                    Dim gangguan As String = MyJsonarray(x).getvalue("gangguan").ToString

                    daftarprodukbank.Controls.Add(uc)
                    daftarprodukbank.Visible = True
                Next
            End If

            resetHalaman()
            Halamantariksaldo.Visible = True
            ' The withdraw form is shown and the confirmation panel is hidden, so the page always
            ' opens at the input step.
            Tariksaldo.Visible = True
            KONFIRMASITRXNONPPOB.Visible = False
            Button1.Text = "Menu Profil"
        Catch ex As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Sub
End Class
