''' <summary>
''' Product tile with an OPEN/CLOSE status. A click makes it the chosen product, as UserControl4 does.
''' </summary>
Public Class UserControl5
    Private Sub UserControl5_Click(sender As Object, e As EventArgs) Handles Me.Click, txNamaproduk.Click, txHargaproduk.Click, txPoinproduk.Click
        UserControl4.PilihProduk(Me, txNamaproduk.Text, txHargaproduk.Text, txPoinproduk.Text)
    End Sub
End Class
