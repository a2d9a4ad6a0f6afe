' Drives the main screen's home area and side navigation. Two buttons page a three-slot news
' carousel through twelve shared news strings. Timers run a clock, a scrolling message line and an
' image slider, and the side-menu buttons switch which content panel is visible. The carousel
' keeps no counter of its own: the list number written into the third slot is its only position
' state, so each paging click reads it back and rewrites all three slots together. The marquee and
' slider keep their positions in form fields (countTextjalan, countSlider1) that advance on timer
' ticks and wrap within twelve entries.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Data.SQLite
Imports Newtonsoft.Json.Linq
Partial Public Class transaksiFix
    Inherits Form

    ''' <summary>
    ''' Pages the carousel forward by one. With News3 showing list number n, the slots become items
    ''' n-1, n and n+1. Example: News3 shows 5, the counter is 6, so News1, News2 and News3 get
    ''' newsTitle4, newsTitle5 and newsTitle6. Only counters 4 through 12 match a branch, so nothing
    ''' changes when News3 shows 12 or less than 3.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Try
            ' The number in News3.listNumber comes from the rightmost item on show, and it alone
            ' decides where the window moves. If the text is not a whole number, Parse throws, the
            ' Catch swallows it and no slot changes.
            Dim carouselCount As Integer = Integer.Parse(News3.listNumber.Text)
            ' Target number for the new rightmost slot; every branch fills the three slots from
            ' items counter-2, counter-1 and counter.
            Dim carouselCounter As Integer = carouselCount + 1

            ' Each branch cuts its source strings the same way. Part 0 of the '|' split is the
            ' image name appended to the news image endpoint, part 1 goes to the title box, and
            ' part 2 goes to idNews. The text after the first '#' becomes the slot's listNumber.
            ' If a string has too few parts, the index throws and the Catch ends the handler, so
            ' slots already written in this branch keep their new content while later ones keep
            ' the old.
            If carouselCounter = 4 Then
                ' LoadAsync returns before the image arrives, so the title and id change at once
                ' while the picture fills in later. A failed image load is reported asynchronously
                ' rather than thrown here, so it never reaches the Catch.
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle2.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle2.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle2.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle2.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle3.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle3.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle3.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle3.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                ' This value is the one both paging buttons parse next, so it must be the highest
                ' list number of the three slots.
                News3.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

            ElseIf carouselCounter = 5 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle3.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle3.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle3.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle3.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

            ElseIf carouselCounter = 6 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

            ElseIf carouselCounter = 7 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)
            ElseIf carouselCounter = 8 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

            ElseIf carouselCounter = 9 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)
            ElseIf carouselCounter = 10 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle10.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle10.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle10.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle10.Split("#")(1)
            ElseIf carouselCounter = 11 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle10.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle10.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle10.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle10.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle11.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle11.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle11.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle11.Split("#")(1)
            ElseIf carouselCounter = 12 Then
                News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle10.Split("|")(0))
                News1.TextBox1.Text = PublicVar.newsTitle10.Split("|")(1)
                News1.idNews.Text = PublicVar.newsTitle10.Split("|")(2)
                News1.listNumber.Text = PublicVar.newsTitle10.Split("#")(1)

                News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle11.Split("|")(0))
                News2.TextBox1.Text = PublicVar.newsTitle11.Split("|")(1)
                News2.idNews.Text = PublicVar.newsTitle11.Split("|")(2)
                News2.listNumber.Text = PublicVar.newsTitle11.Split("#")(1)

                News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle12.Split("|")(0))
                News3.TextBox1.Text = PublicVar.newsTitle12.Split("|")(1)
                News3.idNews.Text = PublicVar.newsTitle12.Split("|")(2)
                News3.listNumber.Text = PublicVar.newsTitle12.Split("#")(1)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pages backward by one. With News3 showing n, the slots become items n-3, n-2 and n-1.
    ''' Example: News3 shows 7, so Case 7 loads newsTitle4, newsTitle5 and newsTitle6, after which
    ''' News3 shows 6. Cases run from 4 to 12, so at 3 or lower the window is already at its start
    ''' and nothing happens. Parse and split failures end the handler silently in the same way as in
    ''' the forward button.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Try
            Dim carouselCount As Integer = Integer.Parse(News3.listNumber.Text)
            ' No offset is added here, unlike the forward button; the Case value is the number
            ' currently in News3, not the target.
            Dim carouselCounter As Integer = carouselCount

            Select Case carouselCounter
                ' Lowest window the backward button can reach: items 1 to 3.
                Case 4
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle1.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle1.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle1.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle1.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle2.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle2.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle2.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle2.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle3.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle3.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle3.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle3.Split("#")(1)

                Case 5
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle2.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle2.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle2.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle2.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle3.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle3.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle3.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle3.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

                Case 6
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle3.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle3.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle3.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle3.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

                Case 7
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle4.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle4.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle4.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle4.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

                Case 8
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle5.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle5.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle5.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle5.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)

                Case 9
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle6.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle6.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle6.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle6.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

                Case 10
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle7.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle7.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle7.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle7.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)

                Case 11
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle8.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle8.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle8.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle8.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle10.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle10.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle10.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle10.Split("#")(1)

                ' Backing off from item 12 shows items 9 to 11; repeated clicks step the window
                ' down one item at a time until it shows 1 to 3.
                Case 12
                    News1.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle9.Split("|")(0))
                    News1.TextBox1.Text = PublicVar.newsTitle9.Split("|")(1)
                    News1.idNews.Text = PublicVar.newsTitle9.Split("|")(2)
                    News1.listNumber.Text = PublicVar.newsTitle9.Split("#")(1)

                    News2.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle10.Split("|")(0))
                    News2.TextBox1.Text = PublicVar.newsTitle10.Split("|")(1)
                    News2.idNews.Text = PublicVar.newsTitle10.Split("|")(2)
                    News2.listNumber.Text = PublicVar.newsTitle10.Split("#")(1)

                    News3.PictureBox1.LoadAsync(PublicVar.apisvc + "/api/image/news?image=" + PublicVar.newsTitle11.Split("|")(0))
                    News3.TextBox1.Text = PublicVar.newsTitle11.Split("|")(1)
                    News3.idNews.Text = PublicVar.newsTitle11.Split("|")(2)
                    News3.listNumber.Text = PublicVar.newsTitle11.Split("#")(1)
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs)
        ' Show opens menuPilihan non-modally, so this form stays usable behind it.
        menuPilihan.Show()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' Only minimizes; the form stays loaded and its timers keep ticking, so the clock, marquee
        ' and slider continue in the background.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Turning the timer off and back on around the update restarts its interval, so the next
        ' tick is counted from after this write.
        Timer2.Enabled = False
        ' Local time, shown as two-digit day and month, four-digit year, and 24-hour time to the
        ' second, separated by dashes and colons.
        Label9.Text = Now.ToString("dd-MM-yyyy HH:mm:ss")
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Running text: Label5 moves left across RunningText; once it has left, the next marquee message,
    ''' broadcastText1 up to countmarquee, starts again at the right edge.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' When no messages are counted the label stays where it is, so countmarquee must be set
        ' before any text scrolls.
        If countmarquee < 1 Then Return
        ' Two pixels per tick, so the scroll speed depends entirely on Timer1's interval.
        Label5.Left -= 2
        ' Swaps once the label's right edge has passed the left edge, or immediately when the
        ' label is empty, which also starts the first message without waiting for a scroll.
        If Label5.Right < 0 Or Label5.Text = "" Then
            ' Wraps at the smaller of countmarquee and 12, so the index never leaves the
            ' twelve-element array below. Example: with countmarquee 3 the sequence is 1, 2, 3, 1.
            ' With countmarquee 15 it stops at 12 before wrapping. A starting value of 0 moves to
            ' 1.
            countTextjalan = If(countTextjalan >= Math.Min(countmarquee, 12), 1, countTextjalan + 1)
            ' The array is rebuilt from the broadcastText fields on every swap, so changes to
            ' those fields show the next time that message comes round.
            Label5.Text = {broadcastText1, broadcastText2, broadcastText3, broadcastText4, broadcastText5, broadcastText6, broadcastText7, broadcastText8, broadcastText9, broadcastText10, broadcastText11, broadcastText12}(countTextjalan - 1)
            ' Setting Left to RunningText's width places the label just past that area's right
            ' side, so it scrolls in from the right.
            Label5.Left = RunningText.Width
        End If
    End Sub

    ''' <summary>
    ''' Slider: shows the next active slide (its slidepage is visible) in PictureBox1 and marks its page.
    ''' </summary>
    Private Sub TmSlider_Tick(sender As Object, e As EventArgs) Handles TmSlider.Tick
        ' Both arrays are rebuilt each tick and pair by position: pages(i) marks slides(i).
        Dim pages As Panel() = {slidepage1, slidepage2, slidepage3, slidepage4, slidepage5, slidepage6, slidepage7, slidepage8, slidepage9, slidepage10, slidepage11, slidepage12}
        Dim slides As String() = {slider1, slider2, slider3, slider4, slider5, slider6, slider7, slider8, slider9, slider10, slider11, slider12}
        ' At most one full cycle of twelve steps. If no page is visible, countSlider1 ends back at
        ' its starting value, no colors change, and PictureBox1 keeps its last image.
        For langkah = 1 To 12
            ' Cycles through 1 to 12. Examples: 12 becomes 1, 5 becomes 6, and an initial 0
            ' becomes 1.
            countSlider1 = countSlider1 Mod 12 + 1
            ' Visible reads false while any parent container is hidden, so pages are skipped
            ' whenever the panel holding them is not shown.
            If pages(countSlider1 - 1).Visible Then
                For Each page In pages
                    ' Resetting every page to silver before highlighting one keeps exactly one
                    ' page marked.
                    page.BackColor = Color.Silver
                Next
                pages(countSlider1 - 1).BackColor = Color.FromArgb(99, 173, 242)
                ' Each slider string is passed to LoadAsync as a path or address, so the image
                ' appears after this tick has already returned.
                PictureBox1.LoadAsync(slides(countSlider1 - 1))
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Handles both Button4 and btnHome; either way the SidePanel indicator moves beside btnHome.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, btnHome.Click
        Notify.Visible = False
        Home.Visible = True
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = False
        Transaksi.Visible = False
        SidePanel.Height = btnHome.Height
        SidePanel.Top = btnHome.Top
        txHeadertrx.Text = "HOME"
    End Sub
    ''' <summary>
    ''' Same panel switch as the home handler, including the indicator at btnHome's position and the
    ''' HOME header.
    ''' </summary>
    Private Sub btnTranswhite_Click(sender As Object, e As EventArgs)
        Notify.Visible = False
        Home.Visible = True
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = False
        Transaksi.Visible = False
        SidePanel.Height = btnHome.Height
        SidePanel.Top = btnHome.Top
        txHeadertrx.Text = "HOME"

    End Sub

    ''' <summary>
    ''' History always reopens at its menu, with the transaction list and detail views hidden,
    ''' whatever was open when the user left it.
    ''' </summary>
    Private Sub btnRiwayat_Click(sender As Object, e As EventArgs) Handles btnRiwayat.Click
        Notify.Visible = False
        Home.Visible = False
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = True
        Transaksi.Visible = False
        MenuHistori.Visible = True
        HistoriTransaksi.Visible = False
        HalamanHistoryTransaksi.Visible = False
        SidePanel.Height = btnRiwayat.Height
        SidePanel.Top = btnRiwayat.Top
        txHeadertrx.Text = "RIWAYAT"
    End Sub

    ''' <summary>
    ''' Also resets the help panel to its menu and hides the chat page, so chat is closed after
    ''' moving to promo. Promo itself starts on MenuPromo with MenuVoucher hidden.
    ''' </summary>
    Private Sub btnPromo_Click(sender As Object, e As EventArgs) Handles btnPromo.Click


        Notify.Visible = False
        Home.Visible = False
        Promo.Visible = True
        Bantuan.Visible = False
        Menubantuan.Visible = True
        halamanchat.Visible = False
        History.Visible = False
        Transaksi.Visible = False
        SidePanel.Height = btnPromo.Height
        SidePanel.Top = btnPromo.Top
        txHeadertrx.Text = "PROMO"
        MenuPromo.Visible = True
        MenuVoucher.Visible = False
    End Sub

    ''' <summary>
    ''' Returning to help always shows its menu rather than the chat; the chat page opens again only
    ''' through Button25.
    ''' </summary>
    Private Sub btnBantuan_Click(sender As Object, e As EventArgs) Handles btnBantuan.Click

        Notify.Visible = False
        Home.Visible = False
        Promo.Visible = False
        Bantuan.Visible = True
        halamanchat.Visible = False
        Menubantuan.Visible = True

        History.Visible = False
        Transaksi.Visible = False
        SidePanel.Height = btnBantuan.Height
        SidePanel.Top = btnBantuan.Top
        txHeadertrx.Text = "BANTUAN"
    End Sub

    ''' <summary>
    ''' No content panel is made visible here. Only the header changes, and the indicator takes
    ''' btnBantuan's height and position.
    ''' </summary>
    Private Sub btnSetting_Click(sender As Object, e As EventArgs)


        Notify.Visible = False
        Home.Visible = False
        Promo.Visible = False
        Bantuan.Visible = False
        History.Visible = False
        Transaksi.Visible = False

        SidePanel.Height = btnBantuan.Height
        SidePanel.Top = btnBantuan.Top
        txHeadertrx.Text = "SETTING"
    End Sub


    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Opens topup non-modally; this form stays active underneath.
        topup.Show()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' Switches UserControl101 from its menu panel to its profile panel and relabels its page
        ' button. resetUc runs after these visibility changes.
        UserControl101.PanelMenu.Visible = False
        UserControl101.PanelProfil.Visible = True
        UserControl101.btnPagemenu.Text = "Menuju Halaman Menu"
        UserControl101.resetUc()
    End Sub

    Private Sub transaksiFix_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form ends the whole application, including any other forms opened from here
        ' such as topup or detailtrx.
        Application.Exit()
    End Sub

    Private Sub Panel14_Click(sender As Object, e As EventArgs) Handles Panel14.Click
        ' Clicking the panel opens detailtrx non-modally.
        detailtrx.Show()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' Exits the application directly, with the same effect as closing this form.
        Application.Exit()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' Assigning Source starts navigation to the fixed chat address, and Refresh redraws the
        ' control. The help menu is then swapped for the chat page, which btnBantuan and btnPromo
        ' hide again.
        webchat.Source = New Uri("https://tawk.to/chat/YOUR_PROPERTY_ID/YOUR_WIDGET_ID")
        webchat.Refresh()
        Menubantuan.Visible = False
        halamanchat.Visible = True
    End Sub
End Class
