<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl7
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
        Me.components = New System.ComponentModel.Container()
        Me.txKodeproduk = New System.Windows.Forms.TextBox()
        Me.txStatusproduk = New System.Windows.Forms.Button()
        Me.txTgltransaksi = New System.Windows.Forms.Label()
        Me.txtujuan = New System.Windows.Forms.TextBox()
        Me.txhargaproduk = New System.Windows.Forms.TextBox()
        Me.txsaldo = New System.Windows.Forms.TextBox()
        Me.txtampungandatatrx = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txTampungankodetrx = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txKodeproduk
        '
        Me.txKodeproduk.BackColor = System.Drawing.Color.Snow
        Me.txKodeproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodeproduk.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txKodeproduk.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodeproduk.Location = New System.Drawing.Point(21, 6)
        Me.txKodeproduk.Name = "txKodeproduk"
        Me.txKodeproduk.ReadOnly = True
        Me.txKodeproduk.Size = New System.Drawing.Size(88, 20)
        Me.txKodeproduk.TabIndex = 39
        Me.txKodeproduk.Text = "TSEL50"
        '
        'txStatusproduk
        '
        Me.txStatusproduk.BackColor = System.Drawing.Color.DarkRed
        Me.txStatusproduk.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txStatusproduk.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txStatusproduk.ForeColor = System.Drawing.Color.White
        Me.txStatusproduk.Location = New System.Drawing.Point(317, 8)
        Me.txStatusproduk.Name = "txStatusproduk"
        Me.txStatusproduk.Size = New System.Drawing.Size(75, 36)
        Me.txStatusproduk.TabIndex = 36
        Me.txStatusproduk.Text = "CLOSE"
        Me.txStatusproduk.UseVisualStyleBackColor = False
        '
        'txTgltransaksi
        '
        Me.txTgltransaksi.AutoSize = True
        Me.txTgltransaksi.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txTgltransaksi.Font = New System.Drawing.Font("Century Gothic", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTgltransaksi.Location = New System.Drawing.Point(18, 33)
        Me.txTgltransaksi.Name = "txTgltransaksi"
        Me.txTgltransaksi.Size = New System.Drawing.Size(94, 13)
        Me.txTgltransaksi.TabIndex = 41
        Me.txTgltransaksi.Text = "23-08-2023 00:00:00"
        '
        'txtujuan
        '
        Me.txtujuan.BackColor = System.Drawing.Color.Snow
        Me.txtujuan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtujuan.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txtujuan.Font = New System.Drawing.Font("Century Gothic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtujuan.Location = New System.Drawing.Point(144, 13)
        Me.txtujuan.Name = "txtujuan"
        Me.txtujuan.ReadOnly = True
        Me.txtujuan.Size = New System.Drawing.Size(166, 23)
        Me.txtujuan.TabIndex = 42
        Me.txtujuan.Text = "081200000000"
        '
        'txhargaproduk
        '
        Me.txhargaproduk.BackColor = System.Drawing.Color.Snow
        Me.txhargaproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txhargaproduk.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txhargaproduk.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txhargaproduk.Location = New System.Drawing.Point(434, 7)
        Me.txhargaproduk.Name = "txhargaproduk"
        Me.txhargaproduk.ReadOnly = True
        Me.txhargaproduk.Size = New System.Drawing.Size(137, 19)
        Me.txhargaproduk.TabIndex = 43
        Me.txhargaproduk.Text = "Rp 54000"
        Me.txhargaproduk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txsaldo
        '
        Me.txsaldo.BackColor = System.Drawing.Color.Snow
        Me.txsaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txsaldo.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txsaldo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txsaldo.Location = New System.Drawing.Point(425, 27)
        Me.txsaldo.Name = "txsaldo"
        Me.txsaldo.ReadOnly = True
        Me.txsaldo.Size = New System.Drawing.Size(146, 19)
        Me.txsaldo.TabIndex = 44
        Me.txsaldo.Text = "Sisa Saldo : Rp 54000"
        Me.txsaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtampungandatatrx
        '
        Me.txtampungandatatrx.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txtampungandatatrx.Location = New System.Drawing.Point(425, 6)
        Me.txtampungandatatrx.Multiline = True
        Me.txtampungandatatrx.Name = "txtampungandatatrx"
        Me.txtampungandatatrx.Size = New System.Drawing.Size(46, 20)
        Me.txtampungandatatrx.TabIndex = 45
        Me.txtampungandatatrx.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(187, 28)
        '
        'DetailToolStripMenuItem
        '
        Me.DetailToolStripMenuItem.Name = "DetailToolStripMenuItem"
        Me.DetailToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.DetailToolStripMenuItem.Text = "Detail Transaksi"
        '
        'txTampungankodetrx
        '
        Me.txTampungankodetrx.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txTampungankodetrx.Location = New System.Drawing.Point(264, 33)
        Me.txTampungankodetrx.Multiline = True
        Me.txTampungankodetrx.Name = "txTampungankodetrx"
        Me.txTampungankodetrx.Size = New System.Drawing.Size(46, 20)
        Me.txTampungankodetrx.TabIndex = 47
        Me.txTampungankodetrx.Visible = False
        '
        'UserControl7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.txTampungankodetrx)
        Me.Controls.Add(Me.txtampungandatatrx)
        Me.Controls.Add(Me.txsaldo)
        Me.Controls.Add(Me.txhargaproduk)
        Me.Controls.Add(Me.txtujuan)
        Me.Controls.Add(Me.txTgltransaksi)
        Me.Controls.Add(Me.txKodeproduk)
        Me.Controls.Add(Me.txStatusproduk)
        Me.DoubleBuffered = True
        Me.Name = "UserControl7"
        Me.Size = New System.Drawing.Size(584, 52)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txKodeproduk As TextBox
    Friend WithEvents txStatusproduk As Button
    Friend WithEvents txTgltransaksi As Label
    Friend WithEvents txtujuan As TextBox
    Friend WithEvents txhargaproduk As TextBox
    Friend WithEvents txsaldo As TextBox
    Friend WithEvents txtampungandatatrx As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DetailToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txTampungankodetrx As TextBox
End Class
