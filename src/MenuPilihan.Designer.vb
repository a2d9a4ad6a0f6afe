<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MenuPilihan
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
        Me.PilihanAtas = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PilihanBawah = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSimpan = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Menu pilihan"
        '
        'PilihanAtas
        '
        Me.PilihanAtas.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PilihanAtas.Location = New System.Drawing.Point(12, 32)
        Me.PilihanAtas.Name = "PilihanAtas"
        Me.PilihanAtas.Size = New System.Drawing.Size(420, 90)
        Me.PilihanAtas.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Menu lainnya"
        '
        'PilihanBawah
        '
        Me.PilihanBawah.AutoScroll = True
        Me.PilihanBawah.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PilihanBawah.Location = New System.Drawing.Point(12, 153)
        Me.PilihanBawah.Name = "PilihanBawah"
        Me.PilihanBawah.Size = New System.Drawing.Size(420, 280)
        Me.PilihanBawah.TabIndex = 3
        '
        'btnSimpan
        '
        Me.btnSimpan.Location = New System.Drawing.Point(162, 442)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(120, 35)
        Me.btnSimpan.TabIndex = 4
        Me.btnSimpan.Text = "SIMPAN"
        '
        'MenuPilihan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(444, 485)
        Me.Controls.Add(Me.btnSimpan)
        Me.Controls.Add(Me.PilihanBawah)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PilihanAtas)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "MenuPilihan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Pilihan"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Public WithEvents PilihanAtas As FlowLayoutPanel
    Friend WithEvents Label2 As Label
    Public WithEvents PilihanBawah As FlowLayoutPanel
    Public WithEvents btnSimpan As Button
End Class
