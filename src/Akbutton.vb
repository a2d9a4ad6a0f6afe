''' <summary>
''' Makes a composite user control act as one clickable button: Load attaches a click handler to
''' each child Label, Panel and TextBox, which raises the control's own Click at control-relative
''' coordinates. Hovering Label1 or Panel1 darkens the back color, and leaving restores the lighter
''' one.
''' </summary>
Public Class Akbutton
    Private Sub UserControl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only direct children are visited, so controls nested inside a Panel get no handler.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label OrElse TypeOf ctrl Is Panel OrElse TypeOf ctrl Is TextBox Then
                AddHandler ctrl.Click, AddressOf ChildControls_Click
            End If
        Next
    End Sub

    Private Sub ChildControls_Click(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim childControl As Control = CType(sender, Control)
        ' Child coordinates go to screen and then into this control's, so a click at (5, 5) in a
        ' direct child placed at (10, 20) reports (15, 25).
        Dim location As Point = Me.PointToClient(childControl.PointToScreen(e.Location))
        Dim newEventArgs As New MouseEventArgs(e.Button, e.Clicks, location.X, location.Y, e.Delta)
        Me.OnClick(newEventArgs)
    End Sub

    Private Sub button_MouseHover(sender As Object, e As EventArgs) Handles Label1.MouseHover, Panel1.MouseHover
        Me.BackColor = Color.FromArgb(84, 94, 117)
    End Sub

    Private Sub button_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Panel1.MouseLeave
        Me.BackColor = Color.FromArgb(99, 173, 242)
    End Sub

    Public Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click, Button2.Click
        Me.OnClick(e)
    End Sub

    ''' <summary>
    ''' Panel1's own clicks are passed on by ChildControls_Click, which Load adds.
    ''' </summary>
    Private Sub Panel1_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.OnClick(e)
    End Sub
End Class
