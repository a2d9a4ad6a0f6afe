''' <summary>
''' Lets the user drag the window by its header, closes it from Button9, and focuses PictureNews on
''' load. The three header mouse handlers share drag and start_point, so a drag works only after
''' MouseDown has set both.
''' </summary>
Public Class Newsopen
    Dim drag As Boolean = False
    Dim start_point As New Point(0, 0)

    Private Sub header_MouseDown(sender As Object, e As MouseEventArgs) Handles header.MouseDown
        drag = True
        start_point = New Point(e.X, e.Y)
    End Sub

    Private Sub header_MouseMove(sender As Object, e As MouseEventArgs) Handles header.MouseMove
        If drag Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' This subtracts the grip offset from the cursor's screen point: gripping at (10,5)
            ' and moving to screen (300,200) places the window at (290,195).
            Me.Location = New Point(p.X - Me.start_point.X, p.Y - Me.start_point.Y)
        End If
    End Sub
    Private Sub header_MouseUp(sender As Object, e As MouseEventArgs) Handles header.MouseUp
        drag = False
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Me.Close()

    End Sub


    Private Sub Newsopen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureNews.Select()
    End Sub
End Class
