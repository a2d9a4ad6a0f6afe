''' <summary>
''' Lets a user control stand in for its inner TextBox by raising the child's events as its own.
''' Clicks on direct child Labels, Panels and TextBoxes become this control's Click at
''' control-relative coordinates, and TextBox1's KeyDown, KeyPress and Validating are passed on with
''' the same argument objects.
''' </summary>
Public Class Aktextbox
    Private Sub UserControl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label OrElse TypeOf ctrl Is Panel OrElse TypeOf ctrl Is System.Windows.Forms.TextBox Then
                AddHandler ctrl.Click, AddressOf ChildControls_Click
            End If
        Next
    End Sub

    Private Sub ChildControls_Click(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim childControl As Control = CType(sender, Control)
        Dim location As Point = Me.PointToClient(childControl.PointToScreen(e.Location))
        Dim newEventArgs As New MouseEventArgs(e.Button, e.Clicks, location.X, location.Y, e.Delta)
        Me.OnClick(newEventArgs)
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        Me.OnKeyDown(e)
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' The arguments object is shared, so setting Handled in this control's KeyPress handler
        ' also stops TextBox1 from taking the character.
        Me.OnKeyPress(e)
    End Sub

    Private Sub TextBox1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        ' Setting Cancel in this control's Validating handler also cancels TextBox1's validation,
        ' because the same CancelEventArgs is passed.
        Me.OnValidating(e)
    End Sub
End Class
