<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl3))
        Me.PanelPrepaid = New System.Windows.Forms.Panel()
        Me.panelutamaproduk = New System.Windows.Forms.Panel()
        Me.TrxReguler = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnLanjuttrx = New System.Windows.Forms.Button()
        Me.txTujuan = New System.Windows.Forms.TextBox()
        Me.Halamanhlrkosong = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txProdukhlrkosong = New System.Windows.Forms.Label()
        Me.Daftarkategori1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Daftarproduk1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TrxAktivasi = New System.Windows.Forms.Panel()
        Me.btnKembaliaktivasi = New System.Windows.Forms.Button()
        Me.btnByraktivasi = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txJumlah = New System.Windows.Forms.TextBox()
        Me.txTotharga = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txHarga = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ProdukAktivasiTerpilih = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txVoucherakhir = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txVoucherawal = New System.Windows.Forms.TextBox()
        Me.tampungantrx = New System.Windows.Forms.TextBox()
        Me.KONFIRMASITRX = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.txVoucher = New mainForm.Aktextbox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txPoinkonfirmasi = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txHargakonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txNamakonfirmasi = New System.Windows.Forms.TextBox()
        Me.txKodekonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txTujuankonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPrepaid.SuspendLayout()
        Me.panelutamaproduk.SuspendLayout()
        Me.TrxReguler.SuspendLayout()
        Me.Halamanhlrkosong.SuspendLayout()
        Me.TrxAktivasi.SuspendLayout()
        Me.KONFIRMASITRX.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPrepaid
        '
        Me.PanelPrepaid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelPrepaid.Controls.Add(Me.panelutamaproduk)
        Me.PanelPrepaid.Controls.Add(Me.KONFIRMASITRX)
        Me.PanelPrepaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPrepaid.Location = New System.Drawing.Point(5, 5)
        Me.PanelPrepaid.Name = "PanelPrepaid"
        Me.PanelPrepaid.Size = New System.Drawing.Size(559, 509)
        Me.PanelPrepaid.TabIndex = 1
        '
        'panelutamaproduk
        '
        Me.panelutamaproduk.Controls.Add(Me.TrxAktivasi)
        Me.panelutamaproduk.Controls.Add(Me.TrxReguler)
        Me.panelutamaproduk.Controls.Add(Me.tampungantrx)
        Me.panelutamaproduk.Location = New System.Drawing.Point(0, 0)
        Me.panelutamaproduk.Name = "panelutamaproduk"
        Me.panelutamaproduk.Size = New System.Drawing.Size(553, 506)
        Me.panelutamaproduk.TabIndex = 10
        '
        'TrxReguler
        '
        Me.TrxReguler.Controls.Add(Me.Label1)
        Me.TrxReguler.Controls.Add(Me.Label2)
        Me.TrxReguler.Controls.Add(Me.btnLanjuttrx)
        Me.TrxReguler.Controls.Add(Me.txTujuan)
        Me.TrxReguler.Controls.Add(Me.Halamanhlrkosong)
        Me.TrxReguler.Controls.Add(Me.Daftarkategori1)
        Me.TrxReguler.Controls.Add(Me.Daftarproduk1)
        Me.TrxReguler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrxReguler.Location = New System.Drawing.Point(0, 0)
        Me.TrxReguler.Name = "TrxReguler"
        Me.TrxReguler.Size = New System.Drawing.Size(553, 506)
        Me.TrxReguler.TabIndex = 46
        Me.TrxReguler.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 19)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "No Handphone :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(216, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 19)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Pilih Produk :"
        '
        'btnLanjuttrx
        '
        Me.btnLanjuttrx.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.btnLanjuttrx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLanjuttrx.FlatAppearance.BorderSize = 0
        Me.btnLanjuttrx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLanjuttrx.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLanjuttrx.ForeColor = System.Drawing.Color.White
        Me.btnLanjuttrx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLanjuttrx.Location = New System.Drawing.Point(207, 423)
        Me.btnLanjuttrx.Name = "btnLanjuttrx"
        Me.btnLanjuttrx.Size = New System.Drawing.Size(142, 37)
        Me.btnLanjuttrx.TabIndex = 51
        Me.btnLanjuttrx.Text = "LANJUT"
        Me.btnLanjuttrx.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLanjuttrx.UseVisualStyleBackColor = True
        Me.btnLanjuttrx.Visible = False
        '
        'txTujuan
        '
        Me.txTujuan.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txTujuan.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txTujuan.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuan.ForeColor = System.Drawing.Color.Silver
        Me.txTujuan.Location = New System.Drawing.Point(28, 32)
        Me.txTujuan.Name = "txTujuan"
        Me.txTujuan.Size = New System.Drawing.Size(501, 33)
        Me.txTujuan.TabIndex = 47
        Me.txTujuan.Text = "Masukan nomor tujuan anda"
        Me.txTujuan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Halamanhlrkosong
        '
        Me.Halamanhlrkosong.Controls.Add(Me.Label3)
        Me.Halamanhlrkosong.Controls.Add(Me.txProdukhlrkosong)
        Me.Halamanhlrkosong.Location = New System.Drawing.Point(35, 107)
        Me.Halamanhlrkosong.Name = "Halamanhlrkosong"
        Me.Halamanhlrkosong.Size = New System.Drawing.Size(467, 265)
        Me.Halamanhlrkosong.TabIndex = 48
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(41, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(422, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Silahkan masukan no tujuan transaksi anda !"
        '
        'txProdukhlrkosong
        '
        Me.txProdukhlrkosong.AutoSize = True
        Me.txProdukhlrkosong.BackColor = System.Drawing.Color.Transparent
        Me.txProdukhlrkosong.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProdukhlrkosong.ForeColor = System.Drawing.Color.DimGray
        Me.txProdukhlrkosong.Location = New System.Drawing.Point(84, 110)
        Me.txProdukhlrkosong.Name = "txProdukhlrkosong"
        Me.txProdukhlrkosong.Size = New System.Drawing.Size(367, 24)
        Me.txProdukhlrkosong.TabIndex = 1
        Me.txProdukhlrkosong.Text = "PRODUK SAAT INI BELUM TERSEDIA"
        '
        'Daftarkategori1
        '
        Me.Daftarkategori1.AutoScroll = True
        Me.Daftarkategori1.Location = New System.Drawing.Point(76, 110)
        Me.Daftarkategori1.Name = "Daftarkategori1"
        Me.Daftarkategori1.Size = New System.Drawing.Size(411, 296)
        Me.Daftarkategori1.TabIndex = 49
        Me.Daftarkategori1.Visible = False
        '
        'Daftarproduk1
        '
        Me.Daftarproduk1.AutoScroll = True
        Me.Daftarproduk1.Location = New System.Drawing.Point(11, 103)
        Me.Daftarproduk1.Name = "Daftarproduk1"
        Me.Daftarproduk1.Size = New System.Drawing.Size(533, 287)
        Me.Daftarproduk1.TabIndex = 50
        Me.Daftarproduk1.Visible = False
        '
        'TrxAktivasi
        '
        Me.TrxAktivasi.Controls.Add(Me.btnKembaliaktivasi)
        Me.TrxAktivasi.Controls.Add(Me.btnByraktivasi)
        Me.TrxAktivasi.Controls.Add(Me.Label9)
        Me.TrxAktivasi.Controls.Add(Me.txJumlah)
        Me.TrxAktivasi.Controls.Add(Me.txTotharga)
        Me.TrxAktivasi.Controls.Add(Me.Label8)
        Me.TrxAktivasi.Controls.Add(Me.txHarga)
        Me.TrxAktivasi.Controls.Add(Me.Label7)
        Me.TrxAktivasi.Controls.Add(Me.ProdukAktivasiTerpilih)
        Me.TrxAktivasi.Controls.Add(Me.Label4)
        Me.TrxAktivasi.Controls.Add(Me.Label6)
        Me.TrxAktivasi.Controls.Add(Me.txVoucherakhir)
        Me.TrxAktivasi.Controls.Add(Me.Label5)
        Me.TrxAktivasi.Controls.Add(Me.txVoucherawal)
        Me.TrxAktivasi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrxAktivasi.Location = New System.Drawing.Point(0, 0)
        Me.TrxAktivasi.Name = "TrxAktivasi"
        Me.TrxAktivasi.Size = New System.Drawing.Size(553, 506)
        Me.TrxAktivasi.TabIndex = 45
        Me.TrxAktivasi.Visible = False
        '
        'btnKembaliaktivasi
        '
        Me.btnKembaliaktivasi.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.btnKembaliaktivasi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnKembaliaktivasi.FlatAppearance.BorderSize = 0
        Me.btnKembaliaktivasi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKembaliaktivasi.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKembaliaktivasi.ForeColor = System.Drawing.Color.White
        Me.btnKembaliaktivasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKembaliaktivasi.Location = New System.Drawing.Point(41, 390)
        Me.btnKembaliaktivasi.Name = "btnKembaliaktivasi"
        Me.btnKembaliaktivasi.Size = New System.Drawing.Size(142, 37)
        Me.btnKembaliaktivasi.TabIndex = 79
        Me.btnKembaliaktivasi.Text = "KEMBALI"
        Me.btnKembaliaktivasi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnKembaliaktivasi.UseVisualStyleBackColor = True
        '
        'btnByraktivasi
        '
        Me.btnByraktivasi.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.btnByraktivasi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnByraktivasi.FlatAppearance.BorderSize = 0
        Me.btnByraktivasi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnByraktivasi.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByraktivasi.ForeColor = System.Drawing.Color.White
        Me.btnByraktivasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnByraktivasi.Location = New System.Drawing.Point(370, 390)
        Me.btnByraktivasi.Name = "btnByraktivasi"
        Me.btnByraktivasi.Size = New System.Drawing.Size(142, 37)
        Me.btnByraktivasi.TabIndex = 78
        Me.btnByraktivasi.Text = "BAYAR"
        Me.btnByraktivasi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnByraktivasi.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(341, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 21)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "X"
        '
        'txJumlah
        '
        Me.txJumlah.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txJumlah.ForeColor = System.Drawing.Color.Black
        Me.txJumlah.Location = New System.Drawing.Point(191, 278)
        Me.txJumlah.Name = "txJumlah"
        Me.txJumlah.Size = New System.Drawing.Size(146, 31)
        Me.txJumlah.TabIndex = 76
        Me.txJumlah.Text = "0"
        Me.txJumlah.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txTotharga
        '
        Me.txTotharga.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTotharga.ForeColor = System.Drawing.Color.Black
        Me.txTotharga.Location = New System.Drawing.Point(192, 328)
        Me.txTotharga.Name = "txTotharga"
        Me.txTotharga.Size = New System.Drawing.Size(323, 31)
        Me.txTotharga.TabIndex = 75
        Me.txTotharga.Text = "Rp 0"
        Me.txTotharga.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(39, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 21)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Total Harga"
        '
        'txHarga
        '
        Me.txHarga.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHarga.ForeColor = System.Drawing.Color.Black
        Me.txHarga.Location = New System.Drawing.Point(363, 278)
        Me.txHarga.Name = "txHarga"
        Me.txHarga.Size = New System.Drawing.Size(152, 31)
        Me.txHarga.TabIndex = 72
        Me.txHarga.Text = "Rp 0"
        Me.txHarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(36, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 21)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Jumlah Voucher : "
        '
        'ProdukAktivasiTerpilih
        '
        Me.ProdukAktivasiTerpilih.Location = New System.Drawing.Point(18, 41)
        Me.ProdukAktivasiTerpilih.Name = "ProdukAktivasiTerpilih"
        Me.ProdukAktivasiTerpilih.Size = New System.Drawing.Size(519, 79)
        Me.ProdukAktivasiTerpilih.TabIndex = 70
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(37, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 21)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Produk di Pilih"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 21)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Nomor Voucher Akhir"
        '
        'txVoucherakhir
        '
        Me.txVoucherakhir.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVoucherakhir.ForeColor = System.Drawing.Color.Silver
        Me.txVoucherakhir.Location = New System.Drawing.Point(41, 227)
        Me.txVoucherakhir.Name = "txVoucherakhir"
        Me.txVoucherakhir.Size = New System.Drawing.Size(474, 31)
        Me.txVoucherakhir.TabIndex = 67
        Me.txVoucherakhir.Text = "Nomor Voucher Anda"
        Me.txVoucherakhir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(37, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(177, 21)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Nomor Voucher Awal"
        '
        'txVoucherawal
        '
        Me.txVoucherawal.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVoucherawal.ForeColor = System.Drawing.Color.Silver
        Me.txVoucherawal.Location = New System.Drawing.Point(41, 156)
        Me.txVoucherawal.Name = "txVoucherawal"
        Me.txVoucherawal.Size = New System.Drawing.Size(474, 31)
        Me.txVoucherawal.TabIndex = 64
        Me.txVoucherawal.Text = "Nomor Voucher Anda"
        Me.txVoucherawal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tampungantrx
        '
        Me.tampungantrx.Location = New System.Drawing.Point(540, 6)
        Me.tampungantrx.Name = "tampungantrx"
        Me.tampungantrx.Size = New System.Drawing.Size(10, 20)
        Me.tampungantrx.TabIndex = 11
        Me.tampungantrx.Visible = False
        '
        'KONFIRMASITRX
        '
        Me.KONFIRMASITRX.Controls.Add(Me.Button10)
        Me.KONFIRMASITRX.Controls.Add(Me.Button9)
        Me.KONFIRMASITRX.Controls.Add(Me.txVoucher)
        Me.KONFIRMASITRX.Controls.Add(Me.Label14)
        Me.KONFIRMASITRX.Controls.Add(Me.Button5)
        Me.KONFIRMASITRX.Controls.Add(Me.txPoinkonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.PictureBox2)
        Me.KONFIRMASITRX.Controls.Add(Me.txHargakonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label13)
        Me.KONFIRMASITRX.Controls.Add(Me.Panel22)
        Me.KONFIRMASITRX.Controls.Add(Me.txNamakonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.txKodekonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label12)
        Me.KONFIRMASITRX.Controls.Add(Me.txTujuankonfirmasi)
        Me.KONFIRMASITRX.Controls.Add(Me.Label11)
        Me.KONFIRMASITRX.Location = New System.Drawing.Point(0, 0)
        Me.KONFIRMASITRX.Name = "KONFIRMASITRX"
        Me.KONFIRMASITRX.Size = New System.Drawing.Size(553, 497)
        Me.KONFIRMASITRX.TabIndex = 12
        Me.KONFIRMASITRX.Visible = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(22, 433)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(142, 37)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "KEMBALI"
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(339, 433)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(181, 37)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "BAYAR"
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button9.UseVisualStyleBackColor = True
        '
        'txVoucher
        '
        Me.txVoucher.BackgroundImage = CType(resources.GetObject("txVoucher.BackgroundImage"), System.Drawing.Image)
        Me.txVoucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txVoucher.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVoucher.Location = New System.Drawing.Point(296, 332)
        Me.txVoucher.Margin = New System.Windows.Forms.Padding(4)
        Me.txVoucher.Name = "txVoucher"
        Me.txVoucher.Padding = New System.Windows.Forms.Padding(5)
        Me.txVoucher.Size = New System.Drawing.Size(223, 30)
        Me.txVoucher.TabIndex = 13
        Me.txVoucher.textbox = Nothing
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(307, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(195, 21)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Masukan Kode Voucher"
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = My.Resources.Resources.image_5
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(18, 317)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(109, 35)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Favorit"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'txPoinkonfirmasi
        '
        Me.txPoinkonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txPoinkonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txPoinkonfirmasi.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPoinkonfirmasi.Location = New System.Drawing.Point(439, 176)
        Me.txPoinkonfirmasi.Name = "txPoinkonfirmasi"
        Me.txPoinkonfirmasi.ReadOnly = True
        Me.txPoinkonfirmasi.Size = New System.Drawing.Size(75, 20)
        Me.txPoinkonfirmasi.TabIndex = 10
        Me.txPoinkonfirmasi.Text = "1 POIN"
        Me.txPoinkonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.image_4
        Me.PictureBox2.Location = New System.Drawing.Point(422, 180)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 17)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'txHargakonfirmasi
        '
        Me.txHargakonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txHargakonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHargakonfirmasi.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHargakonfirmasi.Location = New System.Drawing.Point(136, 176)
        Me.txHargakonfirmasi.Name = "txHargakonfirmasi"
        Me.txHargakonfirmasi.ReadOnly = True
        Me.txHargakonfirmasi.Size = New System.Drawing.Size(167, 20)
        Me.txHargakonfirmasi.TabIndex = 8
        Me.txHargakonfirmasi.Text = "Rp 105.000"
        Me.txHargakonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(16, 177)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 19)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Total bayar"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.Location = New System.Drawing.Point(22, 152)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(492, 4)
        Me.Panel22.TabIndex = 6
        '
        'txNamakonfirmasi
        '
        Me.txNamakonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txNamakonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txNamakonfirmasi.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamakonfirmasi.Location = New System.Drawing.Point(155, 118)
        Me.txNamakonfirmasi.Name = "txNamakonfirmasi"
        Me.txNamakonfirmasi.ReadOnly = True
        Me.txNamakonfirmasi.Size = New System.Drawing.Size(359, 26)
        Me.txNamakonfirmasi.TabIndex = 5
        Me.txNamakonfirmasi.Text = "PULSA TELKOMSEL 10.000"
        Me.txNamakonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txKodekonfirmasi
        '
        Me.txKodekonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txKodekonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodekonfirmasi.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodekonfirmasi.Location = New System.Drawing.Point(20, 118)
        Me.txKodekonfirmasi.Name = "txKodekonfirmasi"
        Me.txKodekonfirmasi.ReadOnly = True
        Me.txKodekonfirmasi.Size = New System.Drawing.Size(142, 26)
        Me.txKodekonfirmasi.TabIndex = 4
        Me.txKodekonfirmasi.Text = "SM100"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(16, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(133, 19)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Produk transaksi"
        '
        'txTujuankonfirmasi
        '
        Me.txTujuankonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txTujuankonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTujuankonfirmasi.Font = New System.Drawing.Font("Century Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuankonfirmasi.Location = New System.Drawing.Point(150, 38)
        Me.txTujuankonfirmasi.Name = "txTujuankonfirmasi"
        Me.txTujuankonfirmasi.ReadOnly = True
        Me.txTujuankonfirmasi.Size = New System.Drawing.Size(267, 36)
        Me.txTujuankonfirmasi.TabIndex = 1
        Me.txTujuankonfirmasi.Text = "0882XXXXXXXXX"
        Me.txTujuankonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(217, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 19)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "NOMOR TUJUAN"
        '
        'UserControl3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelPrepaid)
        Me.Name = "UserControl3"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(569, 519)
        Me.PanelPrepaid.ResumeLayout(False)
        Me.panelutamaproduk.ResumeLayout(False)
        Me.panelutamaproduk.PerformLayout()
        Me.TrxReguler.ResumeLayout(False)
        Me.TrxReguler.PerformLayout()
        Me.Halamanhlrkosong.ResumeLayout(False)
        Me.Halamanhlrkosong.PerformLayout()
        Me.TrxAktivasi.ResumeLayout(False)
        Me.TrxAktivasi.PerformLayout()
        Me.KONFIRMASITRX.ResumeLayout(False)
        Me.KONFIRMASITRX.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents PanelPrepaid As System.Windows.Forms.Panel
    Public WithEvents tampungantrx As System.Windows.Forms.TextBox
    Public WithEvents KONFIRMASITRX As System.Windows.Forms.Panel
    Public WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents txVoucher As mainForm.Aktextbox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents txPoinkonfirmasi As System.Windows.Forms.TextBox
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents txHargakonfirmasi As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Panel22 As System.Windows.Forms.Panel
    Public WithEvents txNamakonfirmasi As System.Windows.Forms.TextBox
    Public WithEvents txKodekonfirmasi As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txTujuankonfirmasi As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents panelutamaproduk As System.Windows.Forms.Panel
    Friend WithEvents TrxAktivasi As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ProdukAktivasiTerpilih As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txVoucherakhir As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txVoucherawal As System.Windows.Forms.TextBox
    Public WithEvents txTotharga As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txHarga As System.Windows.Forms.TextBox
    Public WithEvents btnByraktivasi As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txJumlah As System.Windows.Forms.TextBox
    Public WithEvents btnKembaliaktivasi As System.Windows.Forms.Button
    Friend WithEvents TrxReguler As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents btnLanjuttrx As System.Windows.Forms.Button
    Public WithEvents txTujuan As System.Windows.Forms.TextBox
    Public WithEvents Halamanhlrkosong As System.Windows.Forms.Panel
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txProdukhlrkosong As System.Windows.Forms.Label
    Public WithEvents Daftarkategori1 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents Daftarproduk1 As System.Windows.Forms.FlowLayoutPanel
End Class
