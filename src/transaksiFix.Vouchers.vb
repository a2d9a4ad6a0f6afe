' Clicking Button12 fetches vouchers from the admin service and lists every voucher whose start
' date has passed as a UserControl12 in daftarvoucher. It then hides MenuPromo and shows the
' voucher menu. Any failure in the request or the parsing ends in one information message box.
Imports System.Net.NetworkInformation
Imports System.Security.Claims
Imports System.Security.Cryptography
Imports System.Web.UI
Imports iTextSharp.text
Imports Newtonsoft.Json
Imports ZXing
Imports ZXing.QrCode

Partial Public Class transaksiFix
    Inherits System.Windows.Forms.Form


    Private Async Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Try
            Dim data As New PublicVar.MyParameters With {
                .path = "/api/v1/Voucher",
                .url = PublicVar.AdmSvc,
                .body = "get",
                .aksi = "getProddetail"
                }
            Dim responseBody As String = Await PublicVar.fungsiAuth(data)

            Dim jsonObj = JsonConvert.DeserializeObject(responseBody)
            ' "data" is turned back into JSON text and parsed again, so mainValue is indexed and
            ' counted as an array.
            Dim nestedjson As Object = jsonObj.getvalue("data").ToString()
            Dim mainValue = JsonConvert.DeserializeObject(nestedjson)

            Dim lengtharray = mainValue.count

            ' An empty list leaves the panel, its old entries and the menus unchanged.
            If lengtharray >= 1 Then
                Me.daftarvoucher.Controls.Clear()
                For i = 0 To lengtharray - 1
                    ' Only vouchers starting in the future are skipped; endDate is displayed but
                    ' never checked.
                    If Not Now < DateTime.Parse(mainValue(i).GetValue("startDate").ToString) Then
                        Dim list As New UserControl12

                        ' The control is named by the voucher id.
                        list.Name = mainValue(i).GetValue("id").ToString
                        list.txvoucher.Text = mainValue(i).GetValue("discountCode").ToString
                        list.txnama.Text = mainValue(i).GetValue("name").ToString
                        list.btnNominal.Text = "Rp " & mainValue(i).GetValue("value").ToString
                        list.txberlaku.Text = "Berlaku Sampai " & mainValue(i).GetValue("endDate").ToString

                        Me.daftarvoucher.Controls.Add(list)
                    End If
                Next

                Me.MenuPromo.Visible = False
                Me.MenuVoucher.Visible = True
                Me.daftarvoucher.Visible = True
            Else

            End If

        Catch ex As Exception
            ' A missing field or a bad date lands here too, not only network errors.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Informasi", "info", "OKE")
        End Try
    End Sub
End Class
