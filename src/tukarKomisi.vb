''' <summary>
''' Asks the user to approve a commission exchange; HasilPersetujuan tells the caller the answer.
''' </summary>
Public Class tukarKomisi
    Public HasilPersetujuan As Boolean = False

    Private Sub btnYa_Click(sender As Object, e As EventArgs) Handles btnYa.Click
        HasilPersetujuan = True
        Me.Close()
    End Sub

    Private Sub btnTidak_Click(sender As Object, e As EventArgs) Handles btnTidak.Click
        HasilPersetujuan = False
        Me.Close()
    End Sub
End Class
