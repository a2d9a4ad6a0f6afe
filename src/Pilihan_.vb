''' <summary>
''' Swaps this control between two panels of MenuPilihan. Plus reparents it into PilihanAtas and
''' shows minus, and minus sends it back to PilihanBawah.
''' </summary>
Public Class Pilihan_

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        btnMinus.Visible = True
        btnPlus.Visible = False
        MenuPilihan.PilihanAtas.Controls.Add(Me)

    End Sub
    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        btnMinus.Visible = False
        btnPlus.Visible = True
        MenuPilihan.PilihanBawah.Controls.Add(Me)

    End Sub
End Class
