<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class tukarKomisi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnYa = New System.Windows.Forms.Button()
        Me.btnTidak = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tukarkan komisi anda menjadi saldo ?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnYa
        '
        Me.btnYa.Location = New System.Drawing.Point(60, 95)
        Me.btnYa.Name = "btnYa"
        Me.btnYa.Size = New System.Drawing.Size(100, 35)
        Me.btnYa.TabIndex = 1
        Me.btnYa.Text = "YA"
        '
        'btnTidak
        '
        Me.btnTidak.Location = New System.Drawing.Point(180, 95)
        Me.btnTidak.Name = "btnTidak"
        Me.btnTidak.Size = New System.Drawing.Size(100, 35)
        Me.btnTidak.TabIndex = 2
        Me.btnTidak.Text = "TIDAK"
        '
        'tukarKomisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(340, 150)
        Me.Controls.Add(Me.btnTidak)
        Me.Controls.Add(Me.btnYa)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "tukarKomisi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tukar Komisi"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Public WithEvents btnYa As Button
    Public WithEvents btnTidak As Button
End Class
