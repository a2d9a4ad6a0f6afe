<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControl18
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.panelTujuan = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txTujuan = New System.Windows.Forms.TextBox()
        Me.btnLanjuttrx = New System.Windows.Forms.Button()
        Me.tampungantrx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txTujuankonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txKodekonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txNamakonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txHargakonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txVoucher = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.KONFIRMASITRX = New System.Windows.Forms.Panel()
        Me.PageCuan = New System.Windows.Forms.Panel()
        Me.produkCuan = New System.Windows.Forms.FlowLayoutPanel()
        Me.PageDigipost = New System.Windows.Forms.Panel()
        Me.produkDigipost = New System.Windows.Forms.FlowLayoutPanel()
        Me.PageTransfer = New System.Windows.Forms.Panel()
        Me.produkTransfer = New System.Windows.Forms.FlowLayoutPanel()
        Me.PageSuperSale = New System.Windows.Forms.Panel()
        Me.kategoriFlashsale = New System.Windows.Forms.FlowLayoutPanel()
        Me.halamanTransaksiflashsale = New System.Windows.Forms.Panel()
        Me.Daftarproduk1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PageOmniChannel = New System.Windows.Forms.Panel()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.panelTujuan.SuspendLayout()
        Me.KONFIRMASITRX.SuspendLayout()
        Me.PageCuan.SuspendLayout()
        Me.produkCuan.SuspendLayout()
        Me.PageDigipost.SuspendLayout()
        Me.produkDigipost.SuspendLayout()
        Me.PageTransfer.SuspendLayout()
        Me.produkTransfer.SuspendLayout()
        Me.PageSuperSale.SuspendLayout()
        Me.kategoriFlashsale.SuspendLayout()
        Me.halamanTransaksiflashsale.SuspendLayout()
        Me.Daftarproduk1.SuspendLayout()
        Me.PageOmniChannel.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTujuan
        '
        Me.panelTujuan.Controls.Add(Me.tampungantrx)
        Me.panelTujuan.Controls.Add(Me.btnLanjuttrx)
        Me.panelTujuan.Controls.Add(Me.txTujuan)
        Me.panelTujuan.Controls.Add(Me.Label1)
        Me.panelTujuan.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTujuan.Size = New System.Drawing.Size(600, 45)
        Me.panelTujuan.Name = "panelTujuan"
        Me.panelTujuan.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 14)
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Nomor tujuan :"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'txTujuan
        '
        Me.txTujuan.Location = New System.Drawing.Point(130, 12)
        Me.txTujuan.Size = New System.Drawing.Size(250, 20)
        Me.txTujuan.Name = "txTujuan"
        Me.txTujuan.TabIndex = 2
        '
        'btnLanjuttrx
        '
        Me.btnLanjuttrx.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnLanjuttrx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLanjuttrx.ForeColor = System.Drawing.Color.White
        Me.btnLanjuttrx.Location = New System.Drawing.Point(390, 7)
        Me.btnLanjuttrx.Size = New System.Drawing.Size(110, 32)
        Me.btnLanjuttrx.Text = "LANJUT"
        Me.btnLanjuttrx.Name = "btnLanjuttrx"
        Me.btnLanjuttrx.TabIndex = 3
        '
        'tampungantrx
        '
        Me.tampungantrx.Location = New System.Drawing.Point(510, 12)
        Me.tampungantrx.Visible = False
        Me.tampungantrx.Name = "tampungantrx"
        Me.tampungantrx.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 20)
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Nomor tujuan"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        '
        'txTujuankonfirmasi
        '
        Me.txTujuankonfirmasi.Location = New System.Drawing.Point(150, 18)
        Me.txTujuankonfirmasi.Size = New System.Drawing.Size(250, 20)
        Me.txTujuankonfirmasi.ReadOnly = True
        Me.txTujuankonfirmasi.Name = "txTujuankonfirmasi"
        Me.txTujuankonfirmasi.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 55)
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Kode produk"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        '
        'txKodekonfirmasi
        '
        Me.txKodekonfirmasi.Location = New System.Drawing.Point(150, 53)
        Me.txKodekonfirmasi.Size = New System.Drawing.Size(250, 20)
        Me.txKodekonfirmasi.ReadOnly = True
        Me.txKodekonfirmasi.Name = "txKodekonfirmasi"
        Me.txKodekonfirmasi.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 90)
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Nama produk"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        '
        'txNamakonfirmasi
        '
        Me.txNamakonfirmasi.Location = New System.Drawing.Point(150, 88)
        Me.txNamakonfirmasi.Size = New System.Drawing.Size(250, 20)
        Me.txNamakonfirmasi.ReadOnly = True
        Me.txNamakonfirmasi.Name = "txNamakonfirmasi"
        Me.txNamakonfirmasi.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 125)
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Harga"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        '
        'txHargakonfirmasi
        '
        Me.txHargakonfirmasi.Location = New System.Drawing.Point(150, 123)
        Me.txHargakonfirmasi.Size = New System.Drawing.Size(250, 20)
        Me.txHargakonfirmasi.ReadOnly = True
        Me.txHargakonfirmasi.Name = "txHargakonfirmasi"
        Me.txHargakonfirmasi.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 160)
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Kode voucher"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        '
        'txVoucher
        '
        Me.txVoucher.Location = New System.Drawing.Point(150, 158)
        Me.txVoucher.Size = New System.Drawing.Size(250, 20)
        Me.txVoucher.Name = "txVoucher"
        Me.txVoucher.TabIndex = 14
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(150, 200)
        Me.Button9.Size = New System.Drawing.Size(110, 32)
        Me.Button9.Text = "BAYAR"
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 15
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(270, 200)
        Me.Button10.Size = New System.Drawing.Size(110, 32)
        Me.Button10.Text = "KEMBALI"
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 16
        '
        'KONFIRMASITRX
        '
        Me.KONFIRMASITRX.Controls.Add(Me.Button10)
        Me.KONFIRMASITRX.Controls.Add(Me.Button9)
        Me.KONFIRMASITRX.Controls.Add(Me.txVoucher)
        Me.KONFIRMASITRX.Controls.Add(Me.Label6)
        Me.KONFIRMASITRX.Controls.Add(Me.txHargakonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label5)
        Me.KONFIRMASITRX.Controls.Add(Me.txNamakonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label4)
        Me.KONFIRMASITRX.Controls.Add(Me.txKodekonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label3)
        Me.KONFIRMASITRX.Controls.Add(Me.txTujuankonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label2)
        Me.KONFIRMASITRX.BackColor = System.Drawing.Color.White
        Me.KONFIRMASITRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KONFIRMASITRX.Visible = False
        Me.KONFIRMASITRX.Name = "KONFIRMASITRX"
        Me.KONFIRMASITRX.TabIndex = 17
        '
        'PageCuan
        '
        Me.PageCuan.Controls.Add(Me.produkCuan)
        Me.PageCuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageCuan.Visible = False
        Me.PageCuan.Name = "PageCuan"
        Me.PageCuan.TabIndex = 18
        '
        'produkCuan
        '
        Me.produkCuan.AutoScroll = True
        Me.produkCuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.produkCuan.Name = "produkCuan"
        Me.produkCuan.TabIndex = 19
        '
        'PageDigipost
        '
        Me.PageDigipost.Controls.Add(Me.produkDigipost)
        Me.PageDigipost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDigipost.Visible = False
        Me.PageDigipost.Name = "PageDigipost"
        Me.PageDigipost.TabIndex = 20
        '
        'produkDigipost
        '
        Me.produkDigipost.AutoScroll = True
        Me.produkDigipost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.produkDigipost.Name = "produkDigipost"
        Me.produkDigipost.TabIndex = 21
        '
        'PageTransfer
        '
        Me.PageTransfer.Controls.Add(Me.produkTransfer)
        Me.PageTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageTransfer.Visible = False
        Me.PageTransfer.Name = "PageTransfer"
        Me.PageTransfer.TabIndex = 22
        '
        'produkTransfer
        '
        Me.produkTransfer.AutoScroll = True
        Me.produkTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.produkTransfer.Name = "produkTransfer"
        Me.produkTransfer.TabIndex = 23
        '
        'PageSuperSale
        '
        Me.PageSuperSale.Controls.Add(Me.halamanTransaksiflashsale)
        Me.PageSuperSale.Controls.Add(Me.kategoriFlashsale)
        Me.PageSuperSale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageSuperSale.Visible = False
        Me.PageSuperSale.Name = "PageSuperSale"
        Me.PageSuperSale.TabIndex = 24
        '
        'kategoriFlashsale
        '
        Me.kategoriFlashsale.AutoScroll = True
        Me.kategoriFlashsale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kategoriFlashsale.Name = "kategoriFlashsale"
        Me.kategoriFlashsale.TabIndex = 25
        '
        'halamanTransaksiflashsale
        '
        Me.halamanTransaksiflashsale.Controls.Add(Me.Daftarproduk1)
        Me.halamanTransaksiflashsale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.halamanTransaksiflashsale.Visible = False
        Me.halamanTransaksiflashsale.Name = "halamanTransaksiflashsale"
        Me.halamanTransaksiflashsale.TabIndex = 26
        '
        'Daftarproduk1
        '
        Me.Daftarproduk1.AutoScroll = True
        Me.Daftarproduk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Daftarproduk1.Name = "Daftarproduk1"
        Me.Daftarproduk1.TabIndex = 27
        '
        'PageOmniChannel
        '
        Me.PageOmniChannel.Controls.Add(Me.WebView21)
        Me.PageOmniChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageOmniChannel.Visible = False
        Me.PageOmniChannel.Name = "PageOmniChannel"
        Me.PageOmniChannel.TabIndex = 28
        '
        'WebView21
        '
        Me.WebView21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView21.Name = "WebView21"
        Me.WebView21.TabIndex = 29
        '
        'UserControl18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Size = New System.Drawing.Size(600, 560)
        Me.Controls.Add(Me.PageSuperSale)
        Me.Controls.Add(Me.PageOmniChannel)
        Me.Controls.Add(Me.PageTransfer)
        Me.Controls.Add(Me.PageDigipost)
        Me.Controls.Add(Me.PageCuan)
        Me.Controls.Add(Me.KONFIRMASITRX)
        Me.Controls.Add(Me.panelTujuan)
        Me.Name = "UserControl18"
        Me.PageOmniChannel.ResumeLayout(False)
        Me.Daftarproduk1.ResumeLayout(False)
        Me.halamanTransaksiflashsale.ResumeLayout(False)
        Me.kategoriFlashsale.ResumeLayout(False)
        Me.PageSuperSale.ResumeLayout(False)
        Me.produkTransfer.ResumeLayout(False)
        Me.PageTransfer.ResumeLayout(False)
        Me.produkDigipost.ResumeLayout(False)
        Me.PageDigipost.ResumeLayout(False)
        Me.produkCuan.ResumeLayout(False)
        Me.PageCuan.ResumeLayout(False)
        Me.KONFIRMASITRX.ResumeLayout(False)
        Me.panelTujuan.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents panelTujuan As Panel
    Public WithEvents Label1 As Label
    Public WithEvents txTujuan As TextBox
    Public WithEvents btnLanjuttrx As Button
    Public WithEvents tampungantrx As TextBox
    Public WithEvents Label2 As Label
    Public WithEvents txTujuankonfirmasi As TextBox
    Public WithEvents Label3 As Label
    Public WithEvents txKodekonfirmasi As TextBox
    Public WithEvents Label4 As Label
    Public WithEvents txNamakonfirmasi As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents txHargakonfirmasi As TextBox
    Public WithEvents Label6 As Label
    Public WithEvents txVoucher As TextBox
    Public WithEvents Button9 As Button
    Public WithEvents Button10 As Button
    Public WithEvents KONFIRMASITRX As Panel
    Public WithEvents PageCuan As Panel
    Public WithEvents produkCuan As FlowLayoutPanel
    Public WithEvents PageDigipost As Panel
    Public WithEvents produkDigipost As FlowLayoutPanel
    Public WithEvents PageTransfer As Panel
    Public WithEvents produkTransfer As FlowLayoutPanel
    Public WithEvents PageSuperSale As Panel
    Public WithEvents kategoriFlashsale As FlowLayoutPanel
    Public WithEvents halamanTransaksiflashsale As Panel
    Public WithEvents Daftarproduk1 As FlowLayoutPanel
    Public WithEvents PageOmniChannel As Panel
    Public WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
End Class
