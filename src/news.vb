''' <summary>
''' News tile of the home page. idNews and listNumber (the item's number, 1 to 12) are hidden;
''' a click opens Newsopen with the picture, the title and the content that perbaharuidata put
''' into cmbNewscontent at the item's position.
''' </summary>
Public Class news
    Private Sub news_Click(sender As Object, e As EventArgs) Handles Me.Click, PictureBox1.Click, TextBox1.Click
        Newsopen.PictureNews.Image = PictureBox1.Image
        Newsopen.TxtNewstitle.Text = TextBox1.Text
        Newsopen.RichTextBox1.Text = transaksiFix.cmbNewscontent.Items(Integer.Parse(listNumber.Text) - 1).ToString
        Newsopen.Show()
    End Sub
End Class
