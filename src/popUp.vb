''' <summary>
''' A pop-up form that closes itself when Button6 is clicked.
''' </summary>
Public Class popUp
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
End Class
