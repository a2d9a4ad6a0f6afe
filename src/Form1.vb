''' <summary>
''' App lock. Opened from the profile with Button9 "SET KUNCI ON", it stores TextBox1 as the lock
''' code and turns the lock on; opened by loginFix while the lock is on, it lets the user into
''' transaksiFix when TextBox1 holds that code.
''' </summary>
Public Class Form1
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Button9.Text = "SET KUNCI ON" Then
            My.Settings.kunci = TextBox1.Text
            My.Settings.kunciApp = True
            My.Settings.Save()
            kunciApp = True
            Button9.Text = "MASUK"
            Me.Hide()
        ElseIf TextBox1.Text = My.Settings.kunci Then
            transaksiFix.Show()
            Me.Hide()
        Else
            callMsgbox("Kode kunci yang anda masukan salah !", "Informasi", "info", "OKE")
        End If
    End Sub
End Class
