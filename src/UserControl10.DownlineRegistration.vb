' Registers a downline agent from the form's fields. On the button click it checks that the two
' PIN entries match, builds a JSON body, sends it through fungsiAuth with a MyParameters request,
' and picks a message from the returned statusCode. On 200 it shows the new agent code, on 400 an
' already-registered notice, and on any other code a separate message. Any exception gets one
' generic message.
Imports System.Text.Json
Imports System.Text.Json.Nodes
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class UserControl10
    Inherits System.Windows.Forms.UserControl

    Private Async Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The PINs are compared as exact strings, and a mismatch stops before any request is
        ' built.
        If txPin1.Text <> txPin2.Text Then
            callMsgbox(vbCrLf & "PIN dan ulangi PIN tidak sama", "Sellezo daftar downline", "info", "OKE")
            Exit Sub
        End If
        Try
            ' Integer.Parse throws on empty or non-numeric markup text such as "abc", which lands
            ' in the Catch below.
            Dim obj = New JObject(
                    New JProperty("NoHandphone", txNohpdaftar.Text),
                    New JProperty("KodeReferral", ""),
                    New JProperty("Pin", txPin1.Text),
                    New JProperty("Nama", Txnamadaftar.Text),
                    New JProperty("Catatan", txKotadaftar.Text),
                    New JProperty("Markup", Integer.Parse(txmarkupdaftar.Text))
                )
            Dim jsonString As String = JsonConvert.SerializeObject(obj)
            Dim PAR As New MyParameters
            PAR.path = "/api/v1/downline"
            PAR.url = apisvc
            PAR.body = jsonString
            PAR.aksi = "reffedit"
            Dim Response As String = Await fungsiAuth(PAR)
            ' jsonHasil is late-bound, so GetValue resolves at runtime on the parsed JObject. A
            ' missing key gives Nothing, and the following ToString then throws into the Catch.
            Dim jsonHasil As Object = JsonConvert.DeserializeObject(Response)
            If jsonHasil.GetValue("statusCode").ToString = "200" Then
                Dim kode As String = jsonHasil.GetValue("data").GetValue("kode").ToString
                ' txNohpdaftar is left filled so the success message can still show the registered
                ' number.
                txKotadaftar.Text = ""
                Txnamadaftar.Text = ""
                txKotadaftar.Text = ""
                txPin1.Text = ""
                txPin2.Text = ""
                ' Assigning 0 to Text relies on implicit conversion to the string "0".
                txmarkupdaftar.Text = 0
                callMsgbox(vbCrLf & "Nomor Hp " & txNohpdaftar.Text & " berhasil di daftarkan sebagai downline anda dengan kode agen " & kode.ToUpper, "Sellezo daftar downline", "info", "OKE")
            ElseIf jsonHasil.GetValue("statusCode").ToString = "400" Then
                callMsgbox(vbCrLf & "Nomor handphone sudah terdaftar sebagai agen sellezo ", "Sellezo daftar downline", "info", "OKE")
                txKotadaftar.Text = ""
                Txnamadaftar.Text = ""
                txKotadaftar.Text = ""
                txPin1.Text = ""
                txPin2.Text = ""
                txmarkupdaftar.Text = 0
            Else
                txKotadaftar.Text = ""
                Txnamadaftar.Text = ""
                txKotadaftar.Text = ""
                txPin1.Text = ""
                txPin2.Text = ""
                txmarkupdaftar.Text = 0
                callMsgbox(vbCrLf & vbCrLf & "Silahkan hubungi CS Sellezo Pulsa!", "Sellezo daftar downline", "info", "OKE")
            End If
        Catch ex As Exception
            ' Parse, network and response-shape failures all reach this same message.
            callMsgbox(vbCrLf & "Sistem masih dalam maintenance /cek koneksi internet anda", "Sellezo daftar downline", "info", "OKE")

        End Try
    End Sub
End Class
