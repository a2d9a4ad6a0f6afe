''' <summary>
''' Clicking Button5 passes the current Txkode and TxNamaproduk texts to
''' TransaksiPostpaid.CekTagPPOB.
''' </summary>
Public Class UserControl17
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        transaksiFix.TransaksiPostpaid.CekTagPPOB(Me.Txkode.Text, Me.TxNamaproduk.Text)
    End Sub
End Class
