<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl14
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txTujuan = New System.Windows.Forms.TextBox()
        Me.txSn = New System.Windows.Forms.TextBox()
        Me.txHarga = New System.Windows.Forms.TextBox()
        Me.txNamaProduk = New System.Windows.Forms.TextBox()
        Me.txTgl = New System.Windows.Forms.TextBox()
        Me.txtampungandatatrx = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.txtampungandatatrx)
        Me.Panel1.Controls.Add(Me.txTgl)
        Me.Panel1.Controls.Add(Me.txTujuan)
        Me.Panel1.Controls.Add(Me.txSn)
        Me.Panel1.Controls.Add(Me.txHarga)
        Me.Panel1.Controls.Add(Me.txNamaProduk)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(365, 57)
        Me.Panel1.TabIndex = 33
        '
        'txTujuan
        '
        Me.txTujuan.BackColor = System.Drawing.Color.Snow
        Me.txTujuan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTujuan.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txTujuan.ForeColor = System.Drawing.Color.Black
        Me.txTujuan.Location = New System.Drawing.Point(13, 36)
        Me.txTujuan.Name = "txTujuan"
        Me.txTujuan.ReadOnly = True
        Me.txTujuan.Size = New System.Drawing.Size(120, 13)
        Me.txTujuan.TabIndex = 30
        Me.txTujuan.Text = "783784732472374" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txSn
        '
        Me.txSn.BackColor = System.Drawing.Color.Snow
        Me.txSn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txSn.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txSn.ForeColor = System.Drawing.Color.Black
        Me.txSn.Location = New System.Drawing.Point(13, 19)
        Me.txSn.Name = "txSn"
        Me.txSn.ReadOnly = True
        Me.txSn.Size = New System.Drawing.Size(336, 13)
        Me.txSn.TabIndex = 29
        Me.txSn.Text = "Rp 5300"
        Me.txSn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txHarga
        '
        Me.txHarga.BackColor = System.Drawing.Color.Snow
        Me.txHarga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHarga.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txHarga.ForeColor = System.Drawing.Color.Black
        Me.txHarga.Location = New System.Drawing.Point(152, 38)
        Me.txHarga.Name = "txHarga"
        Me.txHarga.ReadOnly = True
        Me.txHarga.Size = New System.Drawing.Size(57, 13)
        Me.txHarga.TabIndex = 28
        Me.txHarga.Text = "Rp 5300"
        Me.txHarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txNamaProduk
        '
        Me.txNamaProduk.BackColor = System.Drawing.Color.Snow
        Me.txNamaProduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txNamaProduk.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamaProduk.ForeColor = System.Drawing.Color.Black
        Me.txNamaProduk.Location = New System.Drawing.Point(13, 3)
        Me.txNamaProduk.Multiline = True
        Me.txNamaProduk.Name = "txNamaProduk"
        Me.txNamaProduk.ReadOnly = True
        Me.txNamaProduk.Size = New System.Drawing.Size(336, 18)
        Me.txNamaProduk.TabIndex = 27
        Me.txNamaProduk.Text = "PULSA REGULER 5000 PULSA REGULER 5000PULSA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txNamaProduk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txTgl
        '
        Me.txTgl.BackColor = System.Drawing.Color.Snow
        Me.txTgl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTgl.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txTgl.ForeColor = System.Drawing.Color.Black
        Me.txTgl.Location = New System.Drawing.Point(218, 36)
        Me.txTgl.Name = "txTgl"
        Me.txTgl.ReadOnly = True
        Me.txTgl.Size = New System.Drawing.Size(135, 13)
        Me.txTgl.TabIndex = 31
        Me.txTgl.Text = "783784732472374" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txTgl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtampungandatatrx
        '
        Me.txtampungandatatrx.Location = New System.Drawing.Point(348, 21)
        Me.txtampungandatatrx.Name = "txtampungandatatrx"
        Me.txtampungandatatrx.Size = New System.Drawing.Size(100, 20)
        Me.txtampungandatatrx.TabIndex = 32
        Me.txtampungandatatrx.Visible = False
        '
        'UserControl14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UserControl14"
        Me.Size = New System.Drawing.Size(365, 57)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents txHarga As TextBox
    Friend WithEvents txNamaProduk As TextBox
    Friend WithEvents txSn As TextBox
    Friend WithEvents txTujuan As TextBox
    Friend WithEvents txTgl As TextBox
    Friend WithEvents txtampungandatatrx As TextBox
End Class
