<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl8
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txsaldo = New System.Windows.Forms.TextBox()
        Me.txhargaproduk = New System.Windows.Forms.TextBox()
        Me.txTgltransaksi = New System.Windows.Forms.Label()
        Me.txKodeproduk = New System.Windows.Forms.TextBox()
        Me.txtampungandatatrx = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txsaldo
        '
        Me.txsaldo.BackColor = System.Drawing.Color.Snow
        Me.txsaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txsaldo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txsaldo.Location = New System.Drawing.Point(413, 24)
        Me.txsaldo.Name = "txsaldo"
        Me.txsaldo.ReadOnly = True
        Me.txsaldo.Size = New System.Drawing.Size(146, 19)
        Me.txsaldo.TabIndex = 51
        Me.txsaldo.Text = "Sisa Saldo : Rp 54000"
        Me.txsaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txhargaproduk
        '
        Me.txhargaproduk.BackColor = System.Drawing.Color.Snow
        Me.txhargaproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txhargaproduk.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txhargaproduk.Location = New System.Drawing.Point(19, 14)
        Me.txhargaproduk.Name = "txhargaproduk"
        Me.txhargaproduk.ReadOnly = True
        Me.txhargaproduk.Size = New System.Drawing.Size(107, 24)
        Me.txhargaproduk.TabIndex = 50
        Me.txhargaproduk.Text = "Rp 54000"
        '
        'txTgltransaksi
        '
        Me.txTgltransaksi.AutoSize = True
        Me.txTgltransaksi.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTgltransaksi.Location = New System.Drawing.Point(420, 2)
        Me.txTgltransaksi.Name = "txTgltransaksi"
        Me.txTgltransaksi.Size = New System.Drawing.Size(143, 20)
        Me.txTgltransaksi.TabIndex = 48
        Me.txTgltransaksi.Text = "23-08-2023 00:00:00"
        '
        'txKodeproduk
        '
        Me.txKodeproduk.BackColor = System.Drawing.Color.Snow
        Me.txKodeproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodeproduk.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodeproduk.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txKodeproduk.Location = New System.Drawing.Point(158, 7)
        Me.txKodeproduk.Multiline = True
        Me.txKodeproduk.Name = "txKodeproduk"
        Me.txKodeproduk.ReadOnly = True
        Me.txKodeproduk.Size = New System.Drawing.Size(212, 38)
        Me.txKodeproduk.TabIndex = 47
        Me.txKodeproduk.Text = "TSEL50"
        '
        'txtampungandatatrx
        '
        Me.txtampungandatatrx.Location = New System.Drawing.Point(106, 26)
        Me.txtampungandatatrx.Multiline = True
        Me.txtampungandatatrx.Name = "txtampungandatatrx"
        Me.txtampungandatatrx.Size = New System.Drawing.Size(46, 20)
        Me.txtampungandatatrx.TabIndex = 52
        Me.txtampungandatatrx.Visible = False
        '
        'UserControl8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.txtampungandatatrx)
        Me.Controls.Add(Me.txsaldo)
        Me.Controls.Add(Me.txhargaproduk)
        Me.Controls.Add(Me.txTgltransaksi)
        Me.Controls.Add(Me.txKodeproduk)
        Me.DoubleBuffered = True
        Me.Name = "UserControl8"
        Me.Size = New System.Drawing.Size(584, 52)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txsaldo As TextBox
    Friend WithEvents txhargaproduk As TextBox
    Friend WithEvents txTgltransaksi As Label
    Friend WithEvents txKodeproduk As TextBox
    Friend WithEvents txtampungandatatrx As TextBox
End Class
