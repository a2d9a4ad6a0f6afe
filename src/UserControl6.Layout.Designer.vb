Partial Class UserControl6
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl6))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KONFIRMASITRXNONPPOB = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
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
        Me.HALAMANUTAMANONPPOB = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txTujuan = New System.Windows.Forms.TextBox()
        Me.btnLanjuttrx = New System.Windows.Forms.Button()
        Me.Daftarproduk = New System.Windows.Forms.FlowLayoutPanel()
        Me.Daftarkategori = New System.Windows.Forms.FlowLayoutPanel()
        Me.tampungantrx = New System.Windows.Forms.TextBox()
        Me.Halamanhlrkosong = New System.Windows.Forms.Panel()
        Me.txProdukhlrkosong = New System.Windows.Forms.Label()
        Me.PANELPOSTPAID = New System.Windows.Forms.Panel()
        Me.HALAMANUTAMAPPOB = New System.Windows.Forms.Panel()
        Me.PanelTrxPPOB = New System.Windows.Forms.Panel()
        Me.txKodebyrppob = New System.Windows.Forms.TextBox()
        Me.txKodeCekppob = New System.Windows.Forms.TextBox()
        Me.txNamaProdukTRX = New System.Windows.Forms.TextBox()
        Me.btnCekPPOB = New System.Windows.Forms.Button()
        Me.txTujuanPPOB = New System.Windows.Forms.TextBox()
        Me.PanelProdukPPOB = New System.Windows.Forms.Panel()
        Me.HalamanProdukPPOB = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.HALAMANPLN = New System.Windows.Forms.Panel()
        Me.btnKategori2 = New System.Windows.Forms.Button()
        Me.btnKategori1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KONFIRMASIALLPPOB = New System.Windows.Forms.Panel()
        Me.txParam5 = New System.Windows.Forms.TextBox()
        Me.txParam4 = New System.Windows.Forms.TextBox()
        Me.txParam3 = New System.Windows.Forms.TextBox()
        Me.txParam2 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.txpoinkonfirmasiall = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Txtottag = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txKonfirmtujuanppob = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txIsi1 = New System.Windows.Forms.TextBox()
        Me.txIsi2 = New System.Windows.Forms.TextBox()
        Me.txIsi4 = New System.Windows.Forms.TextBox()
        Me.txIsi3 = New System.Windows.Forms.TextBox()
        Me.txIsi5 = New System.Windows.Forms.TextBox()
        Me.txIsi9 = New System.Windows.Forms.TextBox()
        Me.txIsi8 = New System.Windows.Forms.TextBox()
        Me.txIsi7 = New System.Windows.Forms.TextBox()
        Me.txIsi6 = New System.Windows.Forms.TextBox()
        Me.txParam9 = New System.Windows.Forms.TextBox()
        Me.txParam8 = New System.Windows.Forms.TextBox()
        Me.txParam7 = New System.Windows.Forms.TextBox()
        Me.txParam6 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam6 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam7 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam8 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam9 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam5 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam4 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam2 = New System.Windows.Forms.TextBox()
        Me.TxAksesorisparam3 = New System.Windows.Forms.TextBox()
        Me.txPoinPPOB = New System.Windows.Forms.TextBox()
        Me.txKodebyr = New System.Windows.Forms.TextBox()
        Me.txVoucher = New mainForm.Aktextbox()
        Me.Aktextbox3 = New mainForm.Aktextbox()
        Me.KONFIRMASITRXNONPPOB.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HALAMANUTAMANONPPOB.SuspendLayout()
        Me.Halamanhlrkosong.SuspendLayout()
        Me.PANELPOSTPAID.SuspendLayout()
        Me.HALAMANUTAMAPPOB.SuspendLayout()
        Me.PanelTrxPPOB.SuspendLayout()
        Me.PanelProdukPPOB.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.HALAMANPLN.SuspendLayout()
        Me.KONFIRMASIALLPPOB.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(25, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(422, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Silahkan masukan no tujuan transaksi anda !"
        '
        'KONFIRMASITRXNONPPOB
        '
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button10)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button9)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txVoucher)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label14)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button5)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txPoinkonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.PictureBox2)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txHargakonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label13)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Panel22)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txNamakonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txKodekonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label12)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txTujuankonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label11)
        Me.KONFIRMASITRXNONPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KONFIRMASITRXNONPPOB.Location = New System.Drawing.Point(0, 0)
        Me.KONFIRMASITRXNONPPOB.Name = "KONFIRMASITRXNONPPOB"
        Me.KONFIRMASITRXNONPPOB.Size = New System.Drawing.Size(560, 513)
        Me.KONFIRMASITRXNONPPOB.TabIndex = 12
        Me.KONFIRMASITRXNONPPOB.Visible = False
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
        Me.Button10.Location = New System.Drawing.Point(46, 403)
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
        Me.Button9.Location = New System.Drawing.Point(373, 403)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(153, 37)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "BAYAR"
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(178, 275)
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
        Me.Button5.Location = New System.Drawing.Point(25, 318)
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
        Me.txPoinkonfirmasi.Location = New System.Drawing.Point(446, 177)
        Me.txPoinkonfirmasi.Name = "txPoinkonfirmasi"
        Me.txPoinkonfirmasi.Size = New System.Drawing.Size(75, 20)
        Me.txPoinkonfirmasi.TabIndex = 10
        Me.txPoinkonfirmasi.Text = "1 POIN"
        Me.txPoinkonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.image_4
        Me.PictureBox2.Location = New System.Drawing.Point(429, 181)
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
        Me.txHargakonfirmasi.Location = New System.Drawing.Point(143, 177)
        Me.txHargakonfirmasi.Name = "txHargakonfirmasi"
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
        Me.Label13.Location = New System.Drawing.Point(23, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 19)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Total bayar"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.Location = New System.Drawing.Point(29, 153)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(492, 4)
        Me.Panel22.TabIndex = 6
        '
        'txNamakonfirmasi
        '
        Me.txNamakonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txNamakonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txNamakonfirmasi.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamakonfirmasi.Location = New System.Drawing.Point(162, 119)
        Me.txNamakonfirmasi.Name = "txNamakonfirmasi"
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
        Me.txKodekonfirmasi.Location = New System.Drawing.Point(27, 119)
        Me.txKodekonfirmasi.Name = "txKodekonfirmasi"
        Me.txKodekonfirmasi.Size = New System.Drawing.Size(142, 26)
        Me.txKodekonfirmasi.TabIndex = 4
        Me.txKodekonfirmasi.Text = "SM100"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(23, 85)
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
        Me.txTujuankonfirmasi.Location = New System.Drawing.Point(157, 39)
        Me.txTujuankonfirmasi.Name = "txTujuankonfirmasi"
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
        Me.Label11.Location = New System.Drawing.Point(224, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 19)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "NOMOR TUJUAN"
        '
        'HALAMANUTAMANONPPOB
        '
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.Halamanhlrkosong)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.btnLanjuttrx)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.Label2)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.Label4)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.txTujuan)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.Daftarkategori)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.Daftarproduk)
        Me.HALAMANUTAMANONPPOB.Controls.Add(Me.tampungantrx)
        Me.HALAMANUTAMANONPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HALAMANUTAMANONPPOB.Location = New System.Drawing.Point(0, 0)
        Me.HALAMANUTAMANONPPOB.Name = "HALAMANUTAMANONPPOB"
        Me.HALAMANUTAMANONPPOB.Size = New System.Drawing.Size(560, 513)
        Me.HALAMANUTAMANONPPOB.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 19)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "No Meter / ID PLN :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(209, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 19)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Pilih Produk :"
        '
        'txTujuan
        '
        Me.txTujuan.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuan.ForeColor = System.Drawing.Color.Silver
        Me.txTujuan.Location = New System.Drawing.Point(23, 48)
        Me.txTujuan.Name = "txTujuan"
        Me.txTujuan.Size = New System.Drawing.Size(506, 33)
        Me.txTujuan.TabIndex = 50
        Me.txTujuan.Text = "Masukan nomor tujuan anda"
        Me.txTujuan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnLanjuttrx
        '
        Me.btnLanjuttrx.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.btnLanjuttrx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLanjuttrx.FlatAppearance.BorderSize = 0
        Me.btnLanjuttrx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLanjuttrx.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLanjuttrx.ForeColor = System.Drawing.Color.White
        Me.btnLanjuttrx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLanjuttrx.Location = New System.Drawing.Point(207, 427)
        Me.btnLanjuttrx.Name = "btnLanjuttrx"
        Me.btnLanjuttrx.Size = New System.Drawing.Size(142, 37)
        Me.btnLanjuttrx.TabIndex = 44
        Me.btnLanjuttrx.Text = "LANJUT"
        Me.btnLanjuttrx.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLanjuttrx.UseVisualStyleBackColor = True
        Me.btnLanjuttrx.Visible = False
        '
        'Daftarproduk
        '
        Me.Daftarproduk.AutoScroll = True
        Me.Daftarproduk.Location = New System.Drawing.Point(17, 121)
        Me.Daftarproduk.Name = "Daftarproduk"
        Me.Daftarproduk.Size = New System.Drawing.Size(530, 292)
        Me.Daftarproduk.TabIndex = 42
        Me.Daftarproduk.Visible = False
        '
        'Daftarkategori
        '
        Me.Daftarkategori.AutoScroll = True
        Me.Daftarkategori.Location = New System.Drawing.Point(64, 122)
        Me.Daftarkategori.Name = "Daftarkategori"
        Me.Daftarkategori.Size = New System.Drawing.Size(419, 299)
        Me.Daftarkategori.TabIndex = 35
        Me.Daftarkategori.Visible = False
        '
        'tampungantrx
        '
        Me.tampungantrx.Location = New System.Drawing.Point(540, 6)
        Me.tampungantrx.Name = "tampungantrx"
        Me.tampungantrx.Size = New System.Drawing.Size(10, 20)
        Me.tampungantrx.TabIndex = 11
        Me.tampungantrx.Visible = False
        '
        'Halamanhlrkosong
        '
        Me.Halamanhlrkosong.Controls.Add(Me.Label3)
        Me.Halamanhlrkosong.Controls.Add(Me.txProdukhlrkosong)
        Me.Halamanhlrkosong.Location = New System.Drawing.Point(21, 181)
        Me.Halamanhlrkosong.Name = "Halamanhlrkosong"
        Me.Halamanhlrkosong.Size = New System.Drawing.Size(494, 182)
        Me.Halamanhlrkosong.TabIndex = 6
        '
        'txProdukhlrkosong
        '
        Me.txProdukhlrkosong.AutoSize = True
        Me.txProdukhlrkosong.BackColor = System.Drawing.Color.Transparent
        Me.txProdukhlrkosong.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProdukhlrkosong.ForeColor = System.Drawing.Color.DimGray
        Me.txProdukhlrkosong.Location = New System.Drawing.Point(60, 50)
        Me.txProdukhlrkosong.Name = "txProdukhlrkosong"
        Me.txProdukhlrkosong.Size = New System.Drawing.Size(367, 24)
        Me.txProdukhlrkosong.TabIndex = 1
        Me.txProdukhlrkosong.Text = "PRODUK SAAT INI BELUM TERSEDIA"
        '
        'PANELPOSTPAID
        '
        Me.PANELPOSTPAID.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANELPOSTPAID.Controls.Add(Me.KONFIRMASIALLPPOB)
        Me.PANELPOSTPAID.Controls.Add(Me.KONFIRMASITRXNONPPOB)
        Me.PANELPOSTPAID.Controls.Add(Me.HALAMANUTAMANONPPOB)
        Me.PANELPOSTPAID.Controls.Add(Me.HALAMANPLN)
        Me.PANELPOSTPAID.Controls.Add(Me.HALAMANUTAMAPPOB)
        Me.PANELPOSTPAID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PANELPOSTPAID.Location = New System.Drawing.Point(0, 0)
        Me.PANELPOSTPAID.Name = "PANELPOSTPAID"
        Me.PANELPOSTPAID.Size = New System.Drawing.Size(560, 513)
        Me.PANELPOSTPAID.TabIndex = 2
        '
        'HALAMANUTAMAPPOB
        '
        Me.HALAMANUTAMAPPOB.Controls.Add(Me.PanelProdukPPOB)
        Me.HALAMANUTAMAPPOB.Controls.Add(Me.PanelTrxPPOB)
        Me.HALAMANUTAMAPPOB.Location = New System.Drawing.Point(4, 3)
        Me.HALAMANUTAMAPPOB.Name = "HALAMANUTAMAPPOB"
        Me.HALAMANUTAMAPPOB.Size = New System.Drawing.Size(553, 506)
        Me.HALAMANUTAMAPPOB.TabIndex = 46
        '
        'PanelTrxPPOB
        '
        Me.PanelTrxPPOB.Controls.Add(Me.txPoinPPOB)
        Me.PanelTrxPPOB.Controls.Add(Me.txKodebyrppob)
        Me.PanelTrxPPOB.Controls.Add(Me.txKodeCekppob)
        Me.PanelTrxPPOB.Controls.Add(Me.txNamaProdukTRX)
        Me.PanelTrxPPOB.Controls.Add(Me.btnCekPPOB)
        Me.PanelTrxPPOB.Controls.Add(Me.txTujuanPPOB)
        Me.PanelTrxPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTrxPPOB.Location = New System.Drawing.Point(0, 0)
        Me.PanelTrxPPOB.Name = "PanelTrxPPOB"
        Me.PanelTrxPPOB.Size = New System.Drawing.Size(553, 506)
        Me.PanelTrxPPOB.TabIndex = 0
        Me.PanelTrxPPOB.Visible = False
        '
        'txKodebyrppob
        '
        Me.txKodebyrppob.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodebyrppob.ForeColor = System.Drawing.Color.Silver
        Me.txKodebyrppob.Location = New System.Drawing.Point(406, 312)
        Me.txKodebyrppob.Name = "txKodebyrppob"
        Me.txKodebyrppob.Size = New System.Drawing.Size(121, 33)
        Me.txKodebyrppob.TabIndex = 57
        Me.txKodebyrppob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txKodebyrppob.Visible = False
        '
        'txKodeCekppob
        '
        Me.txKodeCekppob.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodeCekppob.ForeColor = System.Drawing.Color.Silver
        Me.txKodeCekppob.Location = New System.Drawing.Point(15, 309)
        Me.txKodeCekppob.Name = "txKodeCekppob"
        Me.txKodeCekppob.Size = New System.Drawing.Size(121, 33)
        Me.txKodeCekppob.TabIndex = 56
        Me.txKodeCekppob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txKodeCekppob.Visible = False
        '
        'txNamaProdukTRX
        '
        Me.txNamaProdukTRX.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamaProdukTRX.ForeColor = System.Drawing.Color.Silver
        Me.txNamaProdukTRX.Location = New System.Drawing.Point(22, 70)
        Me.txNamaProdukTRX.Name = "txNamaProdukTRX"
        Me.txNamaProdukTRX.ReadOnly = True
        Me.txNamaProdukTRX.Size = New System.Drawing.Size(506, 33)
        Me.txNamaProdukTRX.TabIndex = 55
        Me.txNamaProdukTRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCekPPOB
        '
        Me.btnCekPPOB.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.btnCekPPOB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCekPPOB.FlatAppearance.BorderSize = 0
        Me.btnCekPPOB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCekPPOB.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCekPPOB.ForeColor = System.Drawing.Color.White
        Me.btnCekPPOB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCekPPOB.Location = New System.Drawing.Point(202, 248)
        Me.btnCekPPOB.Name = "btnCekPPOB"
        Me.btnCekPPOB.Size = New System.Drawing.Size(142, 37)
        Me.btnCekPPOB.TabIndex = 54
        Me.btnCekPPOB.Text = "CEK TAGIHAN"
        Me.btnCekPPOB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCekPPOB.UseVisualStyleBackColor = True
        '
        'txTujuanPPOB
        '
        Me.txTujuanPPOB.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuanPPOB.ForeColor = System.Drawing.Color.Silver
        Me.txTujuanPPOB.Location = New System.Drawing.Point(20, 171)
        Me.txTujuanPPOB.Name = "txTujuanPPOB"
        Me.txTujuanPPOB.Size = New System.Drawing.Size(506, 33)
        Me.txTujuanPPOB.TabIndex = 53
        Me.txTujuanPPOB.Text = "Masukan nomor tujuan anda"
        Me.txTujuanPPOB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelProdukPPOB
        '
        Me.PanelProdukPPOB.BackColor = System.Drawing.SystemColors.Control
        Me.PanelProdukPPOB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelProdukPPOB.Controls.Add(Me.HalamanProdukPPOB)
        Me.PanelProdukPPOB.Controls.Add(Me.Panel1)
        Me.PanelProdukPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelProdukPPOB.Location = New System.Drawing.Point(0, 0)
        Me.PanelProdukPPOB.Name = "PanelProdukPPOB"
        Me.PanelProdukPPOB.Size = New System.Drawing.Size(553, 506)
        Me.PanelProdukPPOB.TabIndex = 56
        '
        'HalamanProdukPPOB
        '
        Me.HalamanProdukPPOB.AutoScroll = True
        Me.HalamanProdukPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanProdukPPOB.Location = New System.Drawing.Point(0, 50)
        Me.HalamanProdukPPOB.Name = "HalamanProdukPPOB"
        Me.HalamanProdukPPOB.Size = New System.Drawing.Size(551, 454)
        Me.HalamanProdukPPOB.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 50)
        Me.Panel1.TabIndex = 55
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(43, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 19)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Cari produk"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(161, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(297, 26)
        Me.TextBox1.TabIndex = 53
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = My.Resources.Resources.icons8_search_100
        Me.Button4.Location = New System.Drawing.Point(468, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 33)
        Me.Button4.TabIndex = 54
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = True
        '
        'HALAMANPLN
        '
        Me.HALAMANPLN.Controls.Add(Me.btnKategori2)
        Me.HALAMANPLN.Controls.Add(Me.btnKategori1)
        Me.HALAMANPLN.Controls.Add(Me.Label1)
        Me.HALAMANPLN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HALAMANPLN.Location = New System.Drawing.Point(0, 0)
        Me.HALAMANPLN.Name = "HALAMANPLN"
        Me.HALAMANPLN.Size = New System.Drawing.Size(560, 513)
        Me.HALAMANPLN.TabIndex = 44
        '
        'btnKategori2
        '
        Me.btnKategori2.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.btnKategori2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnKategori2.FlatAppearance.BorderSize = 0
        Me.btnKategori2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKategori2.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKategori2.ForeColor = System.Drawing.Color.White
        Me.btnKategori2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKategori2.Location = New System.Drawing.Point(162, 229)
        Me.btnKategori2.Name = "btnKategori2"
        Me.btnKategori2.Size = New System.Drawing.Size(220, 102)
        Me.btnKategori2.TabIndex = 76
        Me.btnKategori2.Text = "PLN PASCABAYAR"
        Me.btnKategori2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnKategori2.UseVisualStyleBackColor = True
        '
        'btnKategori1
        '
        Me.btnKategori1.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.btnKategori1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnKategori1.FlatAppearance.BorderSize = 0
        Me.btnKategori1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKategori1.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKategori1.ForeColor = System.Drawing.Color.White
        Me.btnKategori1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKategori1.Location = New System.Drawing.Point(162, 80)
        Me.btnKategori1.Name = "btnKategori1"
        Me.btnKategori1.Size = New System.Drawing.Size(220, 105)
        Me.btnKategori1.TabIndex = 75
        Me.btnKategori1.Text = "PLN TOKEN"
        Me.btnKategori1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnKategori1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pilih kategori :"
        '
        'KONFIRMASIALLPPOB
        '
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txKodebyr)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi9)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi8)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi7)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi6)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam9)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam9)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam8)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam8)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam7)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam7)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam6)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam6)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi5)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi4)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi3)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi2)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txIsi1)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam5)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam5)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam4)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam4)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam3)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam3)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.TxAksesorisparam2)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txParam2)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Button6)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Button7)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Aktextbox3)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Label9)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Button8)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txpoinkonfirmasiall)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.PictureBox3)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Txtottag)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Label15)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Panel4)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Label16)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.txKonfirmtujuanppob)
        Me.KONFIRMASIALLPPOB.Controls.Add(Me.Label17)
        Me.KONFIRMASIALLPPOB.Location = New System.Drawing.Point(0, 1)
        Me.KONFIRMASIALLPPOB.Name = "KONFIRMASIALLPPOB"
        Me.KONFIRMASIALLPPOB.Size = New System.Drawing.Size(553, 505)
        Me.KONFIRMASIALLPPOB.TabIndex = 57
        Me.KONFIRMASIALLPPOB.Visible = False
        '
        'txParam5
        '
        Me.txParam5.BackColor = System.Drawing.SystemColors.Control
        Me.txParam5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam5.Location = New System.Drawing.Point(23, 238)
        Me.txParam5.Name = "txParam5"
        Me.txParam5.Size = New System.Drawing.Size(86, 20)
        Me.txParam5.TabIndex = 36
        Me.txParam5.Text = "Tagihan"
        '
        'txParam4
        '
        Me.txParam4.BackColor = System.Drawing.SystemColors.Control
        Me.txParam4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam4.Location = New System.Drawing.Point(23, 203)
        Me.txParam4.Name = "txParam4"
        Me.txParam4.Size = New System.Drawing.Size(86, 20)
        Me.txParam4.TabIndex = 34
        Me.txParam4.Text = "Denda"
        '
        'txParam3
        '
        Me.txParam3.BackColor = System.Drawing.SystemColors.Control
        Me.txParam3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam3.Location = New System.Drawing.Point(23, 168)
        Me.txParam3.Name = "txParam3"
        Me.txParam3.Size = New System.Drawing.Size(92, 20)
        Me.txParam3.TabIndex = 32
        Me.txParam3.Text = "Periode"
        '
        'txParam2
        '
        Me.txParam2.BackColor = System.Drawing.SystemColors.Control
        Me.txParam2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam2.Location = New System.Drawing.Point(23, 135)
        Me.txParam2.Name = "txParam2"
        Me.txParam2.Size = New System.Drawing.Size(92, 20)
        Me.txParam2.TabIndex = 30
        Me.txParam2.Text = "Daya"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(43, 422)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(142, 37)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "KEMBALI"
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(354, 422)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(181, 37)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "BAYAR"
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(179, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(195, 21)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Masukan Kode Voucher"
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = My.Resources.Resources.image_5
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(40, 358)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(109, 35)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Favorit"
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'txpoinkonfirmasiall
        '
        Me.txpoinkonfirmasiall.BackColor = System.Drawing.SystemColors.Control
        Me.txpoinkonfirmasiall.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txpoinkonfirmasiall.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txpoinkonfirmasiall.Location = New System.Drawing.Point(261, 294)
        Me.txpoinkonfirmasiall.Name = "txpoinkonfirmasiall"
        Me.txpoinkonfirmasiall.Size = New System.Drawing.Size(61, 20)
        Me.txpoinkonfirmasiall.TabIndex = 10
        Me.txpoinkonfirmasiall.Text = "1 POIN"
        Me.txpoinkonfirmasiall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txpoinkonfirmasiall.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.image_4
        Me.PictureBox3.Location = New System.Drawing.Point(233, 297)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 17)
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Txtottag
        '
        Me.Txtottag.BackColor = System.Drawing.SystemColors.Control
        Me.Txtottag.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txtottag.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtottag.Location = New System.Drawing.Point(359, 297)
        Me.Txtottag.Name = "Txtottag"
        Me.Txtottag.Size = New System.Drawing.Size(167, 20)
        Me.Txtottag.TabIndex = 8
        Me.Txtottag.Text = "Rp 105.000"
        Me.Txtottag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(29, 295)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 19)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Total bayar"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(17, 282)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(515, 4)
        Me.Panel4.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(21, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 19)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Rincian tagihan :"
        '
        'txKonfirmtujuanppob
        '
        Me.txKonfirmtujuanppob.BackColor = System.Drawing.SystemColors.Control
        Me.txKonfirmtujuanppob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKonfirmtujuanppob.Font = New System.Drawing.Font("Century Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKonfirmtujuanppob.Location = New System.Drawing.Point(136, 28)
        Me.txKonfirmtujuanppob.Name = "txKonfirmtujuanppob"
        Me.txKonfirmtujuanppob.Size = New System.Drawing.Size(267, 36)
        Me.txKonfirmtujuanppob.TabIndex = 1
        Me.txKonfirmtujuanppob.Text = "0882XXXXXXXXX"
        Me.txKonfirmtujuanppob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(145, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(244, 19)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "NOMOR METER/ID PELANGGAN"
        '
        'txIsi1
        '
        Me.txIsi1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi1.Location = New System.Drawing.Point(23, 101)
        Me.txIsi1.Name = "txIsi1"
        Me.txIsi1.ReadOnly = True
        Me.txIsi1.Size = New System.Drawing.Size(505, 20)
        Me.txIsi1.TabIndex = 41
        Me.txIsi1.Text = "0"
        Me.txIsi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txIsi2
        '
        Me.txIsi2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi2.Location = New System.Drawing.Point(118, 137)
        Me.txIsi2.Name = "txIsi2"
        Me.txIsi2.ReadOnly = True
        Me.txIsi2.Size = New System.Drawing.Size(136, 20)
        Me.txIsi2.TabIndex = 42
        Me.txIsi2.Text = "0"
        Me.txIsi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi4
        '
        Me.txIsi4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi4.Location = New System.Drawing.Point(118, 205)
        Me.txIsi4.Name = "txIsi4"
        Me.txIsi4.ReadOnly = True
        Me.txIsi4.Size = New System.Drawing.Size(136, 20)
        Me.txIsi4.TabIndex = 44
        Me.txIsi4.Text = "0"
        Me.txIsi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi3
        '
        Me.txIsi3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi3.Location = New System.Drawing.Point(118, 170)
        Me.txIsi3.Name = "txIsi3"
        Me.txIsi3.ReadOnly = True
        Me.txIsi3.Size = New System.Drawing.Size(136, 20)
        Me.txIsi3.TabIndex = 43
        Me.txIsi3.Text = "0"
        Me.txIsi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi5
        '
        Me.txIsi5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi5.Location = New System.Drawing.Point(118, 241)
        Me.txIsi5.Name = "txIsi5"
        Me.txIsi5.ReadOnly = True
        Me.txIsi5.Size = New System.Drawing.Size(136, 20)
        Me.txIsi5.TabIndex = 45
        Me.txIsi5.Text = "0"
        Me.txIsi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi9
        '
        Me.txIsi9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi9.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi9.Location = New System.Drawing.Point(374, 243)
        Me.txIsi9.Name = "txIsi9"
        Me.txIsi9.ReadOnly = True
        Me.txIsi9.Size = New System.Drawing.Size(152, 20)
        Me.txIsi9.TabIndex = 59
        Me.txIsi9.Text = "0"
        Me.txIsi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi8
        '
        Me.txIsi8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi8.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi8.Location = New System.Drawing.Point(374, 206)
        Me.txIsi8.Name = "txIsi8"
        Me.txIsi8.ReadOnly = True
        Me.txIsi8.Size = New System.Drawing.Size(152, 20)
        Me.txIsi8.TabIndex = 58
        Me.txIsi8.Text = "0"
        Me.txIsi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi7
        '
        Me.txIsi7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi7.Location = New System.Drawing.Point(374, 173)
        Me.txIsi7.Name = "txIsi7"
        Me.txIsi7.ReadOnly = True
        Me.txIsi7.Size = New System.Drawing.Size(152, 20)
        Me.txIsi7.TabIndex = 57
        Me.txIsi7.Text = "0"
        Me.txIsi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txIsi6
        '
        Me.txIsi6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txIsi6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIsi6.Location = New System.Drawing.Point(374, 139)
        Me.txIsi6.Name = "txIsi6"
        Me.txIsi6.ReadOnly = True
        Me.txIsi6.Size = New System.Drawing.Size(152, 20)
        Me.txIsi6.TabIndex = 56
        Me.txIsi6.Text = "0"
        Me.txIsi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txParam9
        '
        Me.txParam9.BackColor = System.Drawing.SystemColors.Control
        Me.txParam9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam9.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam9.Location = New System.Drawing.Point(279, 240)
        Me.txParam9.Name = "txParam9"
        Me.txParam9.Size = New System.Drawing.Size(86, 20)
        Me.txParam9.TabIndex = 52
        Me.txParam9.Text = "Denda"
        '
        'txParam8
        '
        Me.txParam8.BackColor = System.Drawing.SystemColors.Control
        Me.txParam8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam8.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam8.Location = New System.Drawing.Point(279, 203)
        Me.txParam8.Name = "txParam8"
        Me.txParam8.Size = New System.Drawing.Size(92, 20)
        Me.txParam8.TabIndex = 50
        Me.txParam8.Text = "Periode"
        '
        'txParam7
        '
        Me.txParam7.BackColor = System.Drawing.SystemColors.Control
        Me.txParam7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam7.Location = New System.Drawing.Point(279, 170)
        Me.txParam7.Name = "txParam7"
        Me.txParam7.Size = New System.Drawing.Size(92, 20)
        Me.txParam7.TabIndex = 48
        Me.txParam7.Text = "Daya"
        '
        'txParam6
        '
        Me.txParam6.BackColor = System.Drawing.SystemColors.Control
        Me.txParam6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txParam6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txParam6.Location = New System.Drawing.Point(279, 136)
        Me.txParam6.Name = "txParam6"
        Me.txParam6.Size = New System.Drawing.Size(86, 20)
        Me.txParam6.TabIndex = 46
        Me.txParam6.Text = "Nama"
        '
        'TxAksesorisparam6
        '
        Me.TxAksesorisparam6.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam6.Location = New System.Drawing.Point(362, 139)
        Me.TxAksesorisparam6.Name = "TxAksesorisparam6"
        Me.TxAksesorisparam6.Size = New System.Drawing.Size(13, 20)
        Me.TxAksesorisparam6.TabIndex = 47
        Me.TxAksesorisparam6.Text = ":"
        '
        'TxAksesorisparam7
        '
        Me.TxAksesorisparam7.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam7.Location = New System.Drawing.Point(362, 171)
        Me.TxAksesorisparam7.Name = "TxAksesorisparam7"
        Me.TxAksesorisparam7.Size = New System.Drawing.Size(13, 20)
        Me.TxAksesorisparam7.TabIndex = 49
        Me.TxAksesorisparam7.Text = ":"
        '
        'TxAksesorisparam8
        '
        Me.TxAksesorisparam8.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam8.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam8.Location = New System.Drawing.Point(362, 204)
        Me.TxAksesorisparam8.Name = "TxAksesorisparam8"
        Me.TxAksesorisparam8.Size = New System.Drawing.Size(10, 20)
        Me.TxAksesorisparam8.TabIndex = 51
        Me.TxAksesorisparam8.Text = ":"
        '
        'TxAksesorisparam9
        '
        Me.TxAksesorisparam9.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam9.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam9.Location = New System.Drawing.Point(362, 242)
        Me.TxAksesorisparam9.Name = "TxAksesorisparam9"
        Me.TxAksesorisparam9.Size = New System.Drawing.Size(13, 20)
        Me.TxAksesorisparam9.TabIndex = 53
        Me.TxAksesorisparam9.Text = ":"
        '
        'TxAksesorisparam5
        '
        Me.TxAksesorisparam5.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam5.Location = New System.Drawing.Point(106, 239)
        Me.TxAksesorisparam5.Name = "TxAksesorisparam5"
        Me.TxAksesorisparam5.Size = New System.Drawing.Size(12, 20)
        Me.TxAksesorisparam5.TabIndex = 37
        Me.TxAksesorisparam5.Text = ":"
        '
        'TxAksesorisparam4
        '
        Me.TxAksesorisparam4.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam4.Location = New System.Drawing.Point(106, 205)
        Me.TxAksesorisparam4.Name = "TxAksesorisparam4"
        Me.TxAksesorisparam4.Size = New System.Drawing.Size(13, 20)
        Me.TxAksesorisparam4.TabIndex = 35
        Me.TxAksesorisparam4.Text = ":"
        '
        'TxAksesorisparam2
        '
        Me.TxAksesorisparam2.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam2.Location = New System.Drawing.Point(106, 136)
        Me.TxAksesorisparam2.Name = "TxAksesorisparam2"
        Me.TxAksesorisparam2.Size = New System.Drawing.Size(13, 20)
        Me.TxAksesorisparam2.TabIndex = 31
        Me.TxAksesorisparam2.Text = ":"
        '
        'TxAksesorisparam3
        '
        Me.TxAksesorisparam3.BackColor = System.Drawing.SystemColors.Control
        Me.TxAksesorisparam3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxAksesorisparam3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAksesorisparam3.Location = New System.Drawing.Point(106, 169)
        Me.TxAksesorisparam3.Name = "TxAksesorisparam3"
        Me.TxAksesorisparam3.Size = New System.Drawing.Size(10, 20)
        Me.TxAksesorisparam3.TabIndex = 33
        Me.TxAksesorisparam3.Text = ":"
        '
        'txPoinPPOB
        '
        Me.txPoinPPOB.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPoinPPOB.ForeColor = System.Drawing.Color.Silver
        Me.txPoinPPOB.Location = New System.Drawing.Point(209, 358)
        Me.txPoinPPOB.Name = "txPoinPPOB"
        Me.txPoinPPOB.Size = New System.Drawing.Size(121, 33)
        Me.txPoinPPOB.TabIndex = 58
        Me.txPoinPPOB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txPoinPPOB.Visible = False
        '
        'txKodebyr
        '
        Me.txKodebyr.Location = New System.Drawing.Point(213, 419)
        Me.txKodebyr.Name = "txKodebyr"
        Me.txKodebyr.Size = New System.Drawing.Size(100, 20)
        Me.txKodebyr.TabIndex = 60
        '
        'txVoucher
        '
        Me.txVoucher.BackgroundImage = CType(resources.GetObject("txVoucher.BackgroundImage"), System.Drawing.Image)
        Me.txVoucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txVoucher.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVoucher.Location = New System.Drawing.Point(167, 303)
        Me.txVoucher.Margin = New System.Windows.Forms.Padding(4)
        Me.txVoucher.Name = "txVoucher"
        Me.txVoucher.Padding = New System.Windows.Forms.Padding(5)
        Me.txVoucher.Size = New System.Drawing.Size(223, 30)
        Me.txVoucher.TabIndex = 13
        Me.txVoucher.textbox = Nothing
        '
        'Aktextbox3
        '
        Me.Aktextbox3.BackgroundImage = CType(resources.GetObject("Aktextbox3.BackgroundImage"), System.Drawing.Image)
        Me.Aktextbox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Aktextbox3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktextbox3.Location = New System.Drawing.Point(159, 364)
        Me.Aktextbox3.Margin = New System.Windows.Forms.Padding(4)
        Me.Aktextbox3.Name = "Aktextbox3"
        Me.Aktextbox3.Padding = New System.Windows.Forms.Padding(5)
        Me.Aktextbox3.Size = New System.Drawing.Size(223, 30)
        Me.Aktextbox3.TabIndex = 13
        Me.Aktextbox3.textbox = Nothing
        '
        'UserControl6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PANELPOSTPAID)
        Me.Name = "UserControl6"
        Me.Size = New System.Drawing.Size(560, 513)
        Me.KONFIRMASITRXNONPPOB.ResumeLayout(False)
        Me.KONFIRMASITRXNONPPOB.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HALAMANUTAMANONPPOB.ResumeLayout(False)
        Me.HALAMANUTAMANONPPOB.PerformLayout()
        Me.Halamanhlrkosong.ResumeLayout(False)
        Me.Halamanhlrkosong.PerformLayout()
        Me.PANELPOSTPAID.ResumeLayout(False)
        Me.HALAMANUTAMAPPOB.ResumeLayout(False)
        Me.PanelTrxPPOB.ResumeLayout(False)
        Me.PanelTrxPPOB.PerformLayout()
        Me.PanelProdukPPOB.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.HALAMANPLN.ResumeLayout(False)
        Me.HALAMANPLN.PerformLayout()
        Me.KONFIRMASIALLPPOB.ResumeLayout(False)
        Me.KONFIRMASIALLPPOB.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
