''' <summary>
''' Product tile. A click makes it the chosen product: "kode|nama|Rp harga|poin" goes into the
''' hidden tampungantrx (or txTampungantrx) box of the page that holds the tile.
''' </summary>
Public Class UserControl4
    Private Sub UserControl4_Click(sender As Object, e As EventArgs) Handles Me.Click, txNamaProduk.Click, TextBox1.Click, TextBox2.Click
        PilihProduk(Me, txNamaProduk.Text.Replace("REGGULER ", ""), TextBox1.Text, TextBox2.Text)
    End Sub

    Public Shared Sub PilihProduk(tile As Control, nama As String, harga As String, poin As String)
        Dim induk As Control = tile.Parent
        While induk IsNot Nothing
            Dim tampung As Control = If(FindControl(induk, "tampungantrx"), FindControl(induk, "txTampungantrx"))
            If tampung IsNot Nothing Then
                tampung.Text = tile.Name & "|" & nama & "|" & harga & "|" & poin.Replace(" POIN", "")
                Return
            End If
            induk = induk.Parent
        End While
    End Sub
End Class
