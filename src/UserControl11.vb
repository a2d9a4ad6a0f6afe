Imports System.Web
Imports System.Web.HttpUtility
Imports RestSharp
Imports Microsoft.Web.WebView2
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data
Imports System.Data.SQLite
''' <summary>
''' Shows one reward, with its code, name, points and detail, and redeems it when any part of the
''' control is double-clicked.
''' </summary>
Public Class UserControl11

    ''' <summary>
    ''' The handler covers the control itself and every child panel, picture and label, so the whole
    ''' card acts as one button. Redeeming takes two requests in order: the reward is posted first,
    ''' and the redeem call runs only after a "200".
    ''' </summary>
    Private Async Sub Panel1_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, Panel1.DoubleClick, Panel2.DoubleClick, PictureBox1.DoubleClick, Panel4.DoubleClick, Panel5.DoubleClick, txPoinreward.DoubleClick, PictureBox2.DoubleClick, txdetailreward.DoubleClick, txNamareward.DoubleClick, Panel3.DoubleClick, txKodereward.DoubleClick
        ' The profile shows the points grouped, like "1,200", so they are read with thousands
        ' allowed; this line is outside the Try. Equal points are allowed.
        If Not Integer.Parse(transaksiFix.UserControl101.Txprofilpoin.Text, System.Globalization.NumberStyles.AllowThousands) < Integer.Parse(Me.txPoinreward.Text) Then
            Try
                Dim jsonTukar = New JObject(New JProperty("code", Me.txKodereward.Text), New JProperty("points", Integer.Parse(Me.txPoinreward.Text)), New JProperty("name", Me.txNamareward.Text))
                Dim payload = JsonConvert.SerializeObject(jsonTukar)
                Dim Req As New PublicVar.MyParameters()
                Req.path = "/api/v1/rewards"
                Req.url = PublicVar.apisvc
                Req.body = payload
                Req.aksi = "tukarpoin"
                Dim hasilTukar As String = Await PublicVar.fungsiAuth(Req)
                ' With no target type the result is late-bound, and GetValue works because a JSON
                ' object comes back as a JObject. A missing statusCode makes ToString throw, which
                ' lands in the Catch below.
                Dim jsonHasilTukar = JsonConvert.DeserializeObject(hasilTukar)
                ' The status is compared as text, so a numeric 200 in the reply also matches
                ' "200".
                If jsonHasilTukar.GetValue("statusCode").ToString = "200" Then
                    ' The redeem body carries only the reward code, not the points or name.
                    Dim jsonRedeem = New JObject(New JProperty("code", Me.txKodereward.Text))
                    Dim payload2 = JsonConvert.SerializeObject(jsonRedeem)
                    Dim Req2 As New PublicVar.MyParameters()
                    Req2.path = "/api/v1/rewards/redeem"
                    Req2.url = PublicVar.apisvc
                    Req2.body = payload2
                    Req2.aksi = "reedempoin"
                    Dim hasilRedeem As String = Await PublicVar.fungsiAuth(Req2)
                    Dim jsonHasilRedeem = JsonConvert.DeserializeObject(hasilRedeem)
                    If jsonHasilRedeem.GetValue("statusCode").ToString = "200" Then
                        PublicVar.callMsgbox("Poin anda berhasil di tukarkan,Silahkan hubungi CS Sellezo Pulsa!", "Tukar poin sukses", "info", "OKE")
                    ElseIf jsonHasilRedeem.GetValue("statusCode").ToString = "400" Then
                        PublicVar.callMsgbox(vbNewLine & vbNewLine & "Poin anda tidak cukup untuk di tukarkan !", "Tukar poin info", "info", "OKE")
                    Else
                        PublicVar.callMsgbox(vbNewLine & vbNewLine & "Silahkan hubungi CS Sellezo Pulsa!", "Tukar poin error", "info", "OKE")
                    End If

                Else
                    PublicVar.callMsgbox(vbNewLine & vbNewLine & "Silahkan hubungi CS Sellezo Pulsa!", "Tukar poin error", "info", "OKE")
                End If
            Catch ex As Exception
                ' Every failure inside the Try gets this one message, including network errors,
                ' unreadable replies and a missing status, and the exception itself is not shown.
                PublicVar.callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Tukar poin error", "info", "OKE")
            End Try
        Else
            ' Reached without any request when the profile points are below the reward points, for
            ' example 150 against 200.
            PublicVar.callMsgbox(vbNewLine & vbNewLine & "Poin anda tidak cukup untuk di tukarkan !", "Tukar poin info", "info", "OKE")
        End If
    End Sub
End Class
