Partial Class UserControl10
    Inherits System.Windows.Forms.UserControl

    'The Windows Form designer requires the following procedure
    'It can be modified using the Windows Form designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl10))
        Me.Rightpanel = New System.Windows.Forms.Panel()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.DinamicPanel = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.headerVoucher = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.HeaderPasca = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.HeaderAktivasi = New System.Windows.Forms.Label()
        Me.HeaderEwallet = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HeaderPrabayar = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HeaderCuan = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HeaderPilihan = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelProfil = New System.Windows.Forms.Panel()
        Me.DinamicProfil = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HalamanProfilMenu = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Halamanrefferal = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txMarkupreff = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Halamancetakstruk = New System.Windows.Forms.Panel()
        Me.Halamanhistorydatanotif = New System.Windows.Forms.Panel()
        Me.txHalamandatanotif = New System.Windows.Forms.TextBox()
        Me.HalamanHistoryTransaksi = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tglakhirmutasi = New System.Windows.Forms.DateTimePicker()
        Me.tglawalmutasi = New System.Windows.Forms.DateTimePicker()
        Me.Halamandownlineanda = New System.Windows.Forms.Panel()
        Me.daftardownline = New System.Windows.Forms.FlowLayoutPanel()
        Me.paneldownlinekosong = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.HalamanDaftarkanDownline = New System.Windows.Forms.Panel()
        Me.txPin2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txPin1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txmarkupdaftar = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txKotadaftar = New System.Windows.Forms.TextBox()
        Me.txNohpdaftar = New System.Windows.Forms.TextBox()
        Me.Txnamadaftar = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Halamantukarkomisi = New System.Windows.Forms.Panel()
        Me.txKomisitukar = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Halamantariksaldo = New System.Windows.Forms.Panel()
        Me.Tariksaldo = New System.Windows.Forms.Panel()
        Me.txTampungantrx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.daftarprodukbank = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txNominal = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txTujuan = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.KONFIRMASITRXNONPPOB = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txPoinkonfirmasi = New System.Windows.Forms.TextBox()
        Me.txHargakonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txNamakonfirmasi = New System.Windows.Forms.TextBox()
        Me.txKodekonfirmasi = New System.Windows.Forms.TextBox()
        Me.txTujuankonfirmasi = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.HalamanProfilDetail = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PanelEditProfil = New System.Windows.Forms.Panel()
        Me.txProfilemail = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txProfilnamagerai = New System.Windows.Forms.TextBox()
        Me.txProfilalamat = New System.Windows.Forms.TextBox()
        Me.txProfilowner = New System.Windows.Forms.TextBox()
        Me.PanelPin = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnOffpin = New System.Windows.Forms.Button()
        Me.btnOnpin = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txKonfirmpinbaru = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txPinlama = New System.Windows.Forms.TextBox()
        Me.txPinbaru = New System.Windows.Forms.TextBox()
        Me.HalamanTukarpoin = New System.Windows.Forms.Panel()
        Me.pagereward1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.HeaderProfil = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.txProfilcashback = New System.Windows.Forms.TextBox()
        Me.Txprofilpoin = New System.Windows.Forms.TextBox()
        Me.txProfildownline = New System.Windows.Forms.TextBox()
        Me.txProfilsaldo = New System.Windows.Forms.TextBox()
        Me.HeaderMenu = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.panelProdukvoucher = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelProdukPasca = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PanelProdukaktivasi = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuEwallet = New System.Windows.Forms.Panel()
        Me.panelProdukEwallet = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuPrabayar = New System.Windows.Forms.Panel()
        Me.panelProdukPrabayar = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuCuan = New System.Windows.Forms.Panel()
        Me.menuProdukCuan = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuPilihanTrx = New System.Windows.Forms.Panel()
        Me.menuPilihanTrxAtas = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.btnSimpanMarkup = New System.Windows.Forms.Button()
        Me.btnEditMarkup = New System.Windows.Forms.Button()
        Me.btnEditreff = New System.Windows.Forms.Button()
        Me.btnSimpanreff = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCariproduk = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.txVoucher = New mainForm.Aktextbox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnProfilbatal = New System.Windows.Forms.Button()
        Me.btnProfilsimpan = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnProfilverified = New System.Windows.Forms.Button()
        Me.btnProfilnotverify = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.txProfilkoderess = New System.Windows.Forms.Label()
        Me.txProfilnama = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnPagemenu = New System.Windows.Forms.Button()
        Me.Rightpanel.SuspendLayout()
        Me.PanelMenu.SuspendLayout()
        Me.DinamicPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.HeaderEwallet.SuspendLayout()
        Me.HeaderPrabayar.SuspendLayout()
        Me.HeaderCuan.SuspendLayout()
        Me.HeaderPilihan.SuspendLayout()
        Me.PanelProfil.SuspendLayout()
        Me.DinamicProfil.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.HalamanProfilMenu.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.Halamanrefferal.SuspendLayout()
        Me.Halamancetakstruk.SuspendLayout()
        Me.Halamanhistorydatanotif.SuspendLayout()
        Me.Halamandownlineanda.SuspendLayout()
        Me.paneldownlinekosong.SuspendLayout()
        Me.HalamanDaftarkanDownline.SuspendLayout()
        Me.Halamantukarkomisi.SuspendLayout()
        Me.Halamantariksaldo.SuspendLayout()
        Me.Tariksaldo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.KONFIRMASITRXNONPPOB.SuspendLayout()
        Me.HalamanProfilDetail.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelEditProfil.SuspendLayout()
        Me.PanelPin.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.HalamanTukarpoin.SuspendLayout()
        Me.HeaderProfil.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.HeaderMenu.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.MenuEwallet.SuspendLayout()
        Me.MenuPrabayar.SuspendLayout()
        Me.MenuCuan.SuspendLayout()
        Me.MenuPilihanTrx.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Rightpanel
        '
        Me.Rightpanel.BackColor = System.Drawing.Color.White
        Me.Rightpanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rightpanel.Controls.Add(Me.PanelProfil)
        Me.Rightpanel.Controls.Add(Me.PanelMenu)
        Me.Rightpanel.Controls.Add(Me.HeaderMenu)
        Me.Rightpanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Rightpanel.Location = New System.Drawing.Point(0, 0)
        Me.Rightpanel.Name = "Rightpanel"
        Me.Rightpanel.Padding = New System.Windows.Forms.Padding(5)
        Me.Rightpanel.Size = New System.Drawing.Size(449, 605)
        Me.Rightpanel.TabIndex = 13
        '
        'PanelMenu
        '
        Me.PanelMenu.Controls.Add(Me.DinamicPanel)
        Me.PanelMenu.Controls.Add(Me.MenuPilihanTrx)
        Me.PanelMenu.Controls.Add(Me.HeaderPilihan)
        Me.PanelMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMenu.Location = New System.Drawing.Point(5, 39)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(435, 557)
        Me.PanelMenu.TabIndex = 10
        '
        'DinamicPanel
        '
        Me.DinamicPanel.AutoScroll = True
        Me.DinamicPanel.Controls.Add(Me.Panel10)
        Me.DinamicPanel.Controls.Add(Me.Panel2)
        Me.DinamicPanel.Controls.Add(Me.Panel4)
        Me.DinamicPanel.Controls.Add(Me.Panel5)
        Me.DinamicPanel.Controls.Add(Me.Panel6)
        Me.DinamicPanel.Controls.Add(Me.Panel7)
        Me.DinamicPanel.Controls.Add(Me.MenuEwallet)
        Me.DinamicPanel.Controls.Add(Me.HeaderEwallet)
        Me.DinamicPanel.Controls.Add(Me.MenuPrabayar)
        Me.DinamicPanel.Controls.Add(Me.HeaderPrabayar)
        Me.DinamicPanel.Controls.Add(Me.MenuCuan)
        Me.DinamicPanel.Controls.Add(Me.HeaderCuan)
        Me.DinamicPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DinamicPanel.Location = New System.Drawing.Point(0, 149)
        Me.DinamicPanel.Name = "DinamicPanel"
        Me.DinamicPanel.Size = New System.Drawing.Size(435, 379)
        Me.DinamicPanel.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.headerVoucher)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 1282)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(418, 28)
        Me.Panel2.TabIndex = 10
        '
        'headerVoucher
        '
        Me.headerVoucher.AutoSize = True
        Me.headerVoucher.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerVoucher.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.headerVoucher.Location = New System.Drawing.Point(3, 6)
        Me.headerVoucher.Name = "headerVoucher"
        Me.headerVoucher.Size = New System.Drawing.Size(184, 19)
        Me.headerVoucher.TabIndex = 3
        Me.headerVoucher.Text = "Produk Voucher dan Hiburan"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.HeaderPasca)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 978)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(418, 28)
        Me.Panel5.TabIndex = 9
        '
        'HeaderPasca
        '
        Me.HeaderPasca.AutoSize = True
        Me.HeaderPasca.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderPasca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.HeaderPasca.Location = New System.Drawing.Point(3, 6)
        Me.HeaderPasca.Name = "HeaderPasca"
        Me.HeaderPasca.Size = New System.Drawing.Size(124, 19)
        Me.HeaderPasca.TabIndex = 3
        Me.HeaderPasca.Text = "Produk Pascabayar"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.HeaderAktivasi)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 762)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(418, 28)
        Me.Panel7.TabIndex = 8
        '
        'HeaderAktivasi
        '
        Me.HeaderAktivasi.AutoSize = True
        Me.HeaderAktivasi.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderAktivasi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.HeaderAktivasi.Location = New System.Drawing.Point(3, 6)
        Me.HeaderAktivasi.Name = "HeaderAktivasi"
        Me.HeaderAktivasi.Size = New System.Drawing.Size(104, 19)
        Me.HeaderAktivasi.TabIndex = 2
        Me.HeaderAktivasi.Text = "Produk Aktivasi"
        '
        'HeaderEwallet
        '
        Me.HeaderEwallet.Controls.Add(Me.Label7)
        Me.HeaderEwallet.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderEwallet.Location = New System.Drawing.Point(0, 437)
        Me.HeaderEwallet.Name = "HeaderEwallet"
        Me.HeaderEwallet.Size = New System.Drawing.Size(418, 28)
        Me.HeaderEwallet.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 19)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Produk E-Wallet"
        '
        'HeaderPrabayar
        '
        Me.HeaderPrabayar.Controls.Add(Me.Label4)
        Me.HeaderPrabayar.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPrabayar.Location = New System.Drawing.Point(0, 221)
        Me.HeaderPrabayar.Name = "HeaderPrabayar"
        Me.HeaderPrabayar.Size = New System.Drawing.Size(418, 28)
        Me.HeaderPrabayar.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Produk Prabayar"
        '
        'HeaderCuan
        '
        Me.HeaderCuan.Controls.Add(Me.Label3)
        Me.HeaderCuan.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderCuan.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCuan.Name = "HeaderCuan"
        Me.HeaderCuan.Size = New System.Drawing.Size(418, 28)
        Me.HeaderCuan.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Produk Cuan"
        '
        'HeaderPilihan
        '
        Me.HeaderPilihan.Controls.Add(Me.Label2)
        Me.HeaderPilihan.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPilihan.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPilihan.Name = "HeaderPilihan"
        Me.HeaderPilihan.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.HeaderPilihan.Size = New System.Drawing.Size(435, 28)
        Me.HeaderPilihan.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Sitka Subheading", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Produk Pilihan"
        '
        'PanelProfil
        '
        Me.PanelProfil.Controls.Add(Me.DinamicProfil)
        Me.PanelProfil.Controls.Add(Me.HeaderProfil)
        Me.PanelProfil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelProfil.Location = New System.Drawing.Point(5, 39)
        Me.PanelProfil.Name = "PanelProfil"
        Me.PanelProfil.Size = New System.Drawing.Size(435, 557)
        Me.PanelProfil.TabIndex = 11
        Me.PanelProfil.Visible = False
        '
        'DinamicProfil
        '
        Me.DinamicProfil.Controls.Add(Me.GroupBox1)
        Me.DinamicProfil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DinamicProfil.Location = New System.Drawing.Point(0, 141)
        Me.DinamicProfil.Name = "DinamicProfil"
        Me.DinamicProfil.Size = New System.Drawing.Size(435, 416)
        Me.DinamicProfil.TabIndex = 105
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Halamantariksaldo)
        Me.GroupBox1.Controls.Add(Me.HalamanProfilMenu)
        Me.GroupBox1.Controls.Add(Me.Halamanrefferal)
        Me.GroupBox1.Controls.Add(Me.Halamancetakstruk)
        Me.GroupBox1.Controls.Add(Me.Halamandownlineanda)
        Me.GroupBox1.Controls.Add(Me.HalamanDaftarkanDownline)
        Me.GroupBox1.Controls.Add(Me.Halamantukarkomisi)
        Me.GroupBox1.Controls.Add(Me.HalamanProfilDetail)
        Me.GroupBox1.Controls.Add(Me.HalamanTukarpoin)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(435, 416)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'HalamanProfilMenu
        '
        Me.HalamanProfilMenu.BackColor = System.Drawing.Color.Transparent
        Me.HalamanProfilMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanProfilMenu.Controls.Add(Me.Panel35)
        Me.HalamanProfilMenu.Controls.Add(Me.Panel34)
        Me.HalamanProfilMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanProfilMenu.Location = New System.Drawing.Point(3, 16)
        Me.HalamanProfilMenu.Name = "HalamanProfilMenu"
        Me.HalamanProfilMenu.Size = New System.Drawing.Size(429, 397)
        Me.HalamanProfilMenu.TabIndex = 1
        '
        'Panel35
        '
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel35.Location = New System.Drawing.Point(0, 393)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(429, 4)
        Me.Panel35.TabIndex = 1
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.FlowLayoutPanel5)
        Me.Panel34.Controls.Add(Me.SplitContainer1)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(429, 397)
        Me.Panel34.TabIndex = 0
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.Button46)
        Me.FlowLayoutPanel5.Controls.Add(Me.Button45)
        Me.FlowLayoutPanel5.Controls.Add(Me.Button20)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(0, 228)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(429, 169)
        Me.FlowLayoutPanel5.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel6)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.FlowLayoutPanel7)
        Me.SplitContainer1.Size = New System.Drawing.Size(429, 228)
        Me.SplitContainer1.SplitterDistance = 213
        Me.SplitContainer1.TabIndex = 0
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.Button5)
        Me.FlowLayoutPanel6.Controls.Add(Me.Button39)
        Me.FlowLayoutPanel6.Controls.Add(Me.Button6)
        Me.FlowLayoutPanel6.Controls.Add(Me.Button8)
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(213, 228)
        Me.FlowLayoutPanel6.TabIndex = 2
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.Controls.Add(Me.Button40)
        Me.FlowLayoutPanel7.Controls.Add(Me.Button44)
        Me.FlowLayoutPanel7.Controls.Add(Me.Button41)
        Me.FlowLayoutPanel7.Controls.Add(Me.Button19)
        Me.FlowLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel7.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(212, 228)
        Me.FlowLayoutPanel7.TabIndex = 2
        '
        'Halamanrefferal
        '
        Me.Halamanrefferal.BackColor = System.Drawing.Color.White
        Me.Halamanrefferal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Halamanrefferal.Controls.Add(Me.Label33)
        Me.Halamanrefferal.Controls.Add(Me.btnSimpanMarkup)
        Me.Halamanrefferal.Controls.Add(Me.btnEditMarkup)
        Me.Halamanrefferal.Controls.Add(Me.txMarkupreff)
        Me.Halamanrefferal.Controls.Add(Me.btnEditreff)
        Me.Halamanrefferal.Controls.Add(Me.btnSimpanreff)
        Me.Halamanrefferal.Controls.Add(Me.PictureBox1)
        Me.Halamanrefferal.Controls.Add(Me.TextBox7)
        Me.Halamanrefferal.Controls.Add(Me.Label27)
        Me.Halamanrefferal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamanrefferal.Location = New System.Drawing.Point(3, 16)
        Me.Halamanrefferal.Name = "Halamanrefferal"
        Me.Halamanrefferal.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.Halamanrefferal.Size = New System.Drawing.Size(429, 397)
        Me.Halamanrefferal.TabIndex = 9
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(97, 270)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 20)
        Me.Label33.TabIndex = 113
        Me.Label33.Text = "Markup anda"
        '
        'txMarkupreff
        '
        Me.txMarkupreff.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMarkupreff.Location = New System.Drawing.Point(217, 260)
        Me.txMarkupreff.Name = "txMarkupreff"
        Me.txMarkupreff.ReadOnly = True
        Me.txMarkupreff.Size = New System.Drawing.Size(89, 37)
        Me.txMarkupreff.TabIndex = 107
        Me.txMarkupreff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(242, 101)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(163, 37)
        Me.TextBox7.TabIndex = 53
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(238, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(176, 20)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Share Kode Refferalmu"
        '
        'Halamancetakstruk
        '
        Me.Halamancetakstruk.BackColor = System.Drawing.SystemColors.Control
        Me.Halamancetakstruk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Halamancetakstruk.Controls.Add(Me.Halamanhistorydatanotif)
        Me.Halamancetakstruk.Controls.Add(Me.HalamanHistoryTransaksi)
        Me.Halamancetakstruk.Controls.Add(Me.Label29)
        Me.Halamancetakstruk.Controls.Add(Me.Label32)
        Me.Halamancetakstruk.Controls.Add(Me.tglakhirmutasi)
        Me.Halamancetakstruk.Controls.Add(Me.tglawalmutasi)
        Me.Halamancetakstruk.Controls.Add(Me.btnCariproduk)
        Me.Halamancetakstruk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamancetakstruk.Location = New System.Drawing.Point(3, 16)
        Me.Halamancetakstruk.Name = "Halamancetakstruk"
        Me.Halamancetakstruk.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.Halamancetakstruk.Size = New System.Drawing.Size(429, 397)
        Me.Halamancetakstruk.TabIndex = 10
        '
        'Halamanhistorydatanotif
        '
        Me.Halamanhistorydatanotif.Controls.Add(Me.txHalamandatanotif)
        Me.Halamanhistorydatanotif.Location = New System.Drawing.Point(30, 164)
        Me.Halamanhistorydatanotif.Name = "Halamanhistorydatanotif"
        Me.Halamanhistorydatanotif.Size = New System.Drawing.Size(359, 54)
        Me.Halamanhistorydatanotif.TabIndex = 61
        '
        'txHalamandatanotif
        '
        Me.txHalamandatanotif.BackColor = System.Drawing.SystemColors.Control
        Me.txHalamandatanotif.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHalamandatanotif.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txHalamandatanotif.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHalamandatanotif.Location = New System.Drawing.Point(0, 28)
        Me.txHalamandatanotif.Name = "txHalamandatanotif"
        Me.txHalamandatanotif.ReadOnly = True
        Me.txHalamandatanotif.Size = New System.Drawing.Size(359, 26)
        Me.txHalamandatanotif.TabIndex = 0
        Me.txHalamandatanotif.Text = "DATA TIDAK DI TEMUKAN"
        Me.txHalamandatanotif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HalamanHistoryTransaksi
        '
        Me.HalamanHistoryTransaksi.AutoScroll = True
        Me.HalamanHistoryTransaksi.Location = New System.Drawing.Point(10, 47)
        Me.HalamanHistoryTransaksi.Name = "HalamanHistoryTransaksi"
        Me.HalamanHistoryTransaksi.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.HalamanHistoryTransaksi.Size = New System.Drawing.Size(406, 347)
        Me.HalamanHistoryTransaksi.TabIndex = 60
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(222, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 20)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "-"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(12, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 17)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "Tanggal"
        '
        'tglakhirmutasi
        '
        Me.tglakhirmutasi.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tglakhirmutasi.Location = New System.Drawing.Point(237, 15)
        Me.tglakhirmutasi.Name = "tglakhirmutasi"
        Me.tglakhirmutasi.Size = New System.Drawing.Size(144, 23)
        Me.tglakhirmutasi.TabIndex = 57
        '
        'tglawalmutasi
        '
        Me.tglawalmutasi.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tglawalmutasi.Location = New System.Drawing.Point(77, 14)
        Me.tglawalmutasi.Name = "tglawalmutasi"
        Me.tglawalmutasi.Size = New System.Drawing.Size(144, 23)
        Me.tglawalmutasi.TabIndex = 56
        '
        'Halamandownlineanda
        '
        Me.Halamandownlineanda.BackColor = System.Drawing.SystemColors.Control
        Me.Halamandownlineanda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Halamandownlineanda.Controls.Add(Me.daftardownline)
        Me.Halamandownlineanda.Controls.Add(Me.paneldownlinekosong)
        Me.Halamandownlineanda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamandownlineanda.Location = New System.Drawing.Point(3, 16)
        Me.Halamandownlineanda.Name = "Halamandownlineanda"
        Me.Halamandownlineanda.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.Halamandownlineanda.Size = New System.Drawing.Size(429, 397)
        Me.Halamandownlineanda.TabIndex = 7
        '
        'daftardownline
        '
        Me.daftardownline.AutoScroll = True
        Me.daftardownline.Location = New System.Drawing.Point(33, 4)
        Me.daftardownline.Name = "daftardownline"
        Me.daftardownline.Size = New System.Drawing.Size(356, 388)
        Me.daftardownline.TabIndex = 1
        '
        'paneldownlinekosong
        '
        Me.paneldownlinekosong.Controls.Add(Me.Label22)
        Me.paneldownlinekosong.Location = New System.Drawing.Point(19, 3)
        Me.paneldownlinekosong.Name = "paneldownlinekosong"
        Me.paneldownlinekosong.Size = New System.Drawing.Size(387, 387)
        Me.paneldownlinekosong.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(49, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(285, 22)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Belum ada downline terdaftar"
        '
        'HalamanDaftarkanDownline
        '
        Me.HalamanDaftarkanDownline.BackColor = System.Drawing.Color.White
        Me.HalamanDaftarkanDownline.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanDaftarkanDownline.Controls.Add(Me.txPin2)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label12)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.txPin1)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label16)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.txmarkupdaftar)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label15)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.txKotadaftar)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Button3)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Button4)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.txNohpdaftar)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Txnamadaftar)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label9)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label13)
        Me.HalamanDaftarkanDownline.Controls.Add(Me.Label14)
        Me.HalamanDaftarkanDownline.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanDaftarkanDownline.Location = New System.Drawing.Point(3, 16)
        Me.HalamanDaftarkanDownline.Name = "HalamanDaftarkanDownline"
        Me.HalamanDaftarkanDownline.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.HalamanDaftarkanDownline.Size = New System.Drawing.Size(429, 397)
        Me.HalamanDaftarkanDownline.TabIndex = 4
        '
        'txPin2
        '
        Me.txPin2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPin2.Location = New System.Drawing.Point(147, 199)
        Me.txPin2.Name = "txPin2"
        Me.txPin2.Size = New System.Drawing.Size(112, 23)
        Me.txPin2.TabIndex = 101
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(26, 202)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 20)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = "Konfirmasi PIN"
        '
        'txPin1
        '
        Me.txPin1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPin1.Location = New System.Drawing.Point(148, 152)
        Me.txPin1.Name = "txPin1"
        Me.txPin1.Size = New System.Drawing.Size(112, 23)
        Me.txPin1.TabIndex = 99
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(27, 155)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 20)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "PIN"
        '
        'txmarkupdaftar
        '
        Me.txmarkupdaftar.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txmarkupdaftar.Location = New System.Drawing.Point(148, 247)
        Me.txmarkupdaftar.Name = "txmarkupdaftar"
        Me.txmarkupdaftar.Size = New System.Drawing.Size(112, 23)
        Me.txmarkupdaftar.TabIndex = 97
        Me.txmarkupdaftar.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 250)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 20)
        Me.Label15.TabIndex = 96
        Me.Label15.Text = "Markup"
        '
        'txKotadaftar
        '
        Me.txKotadaftar.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKotadaftar.Location = New System.Drawing.Point(148, 108)
        Me.txKotadaftar.Name = "txKotadaftar"
        Me.txKotadaftar.Size = New System.Drawing.Size(262, 23)
        Me.txKotadaftar.TabIndex = 95
        '
        'txNohpdaftar
        '
        Me.txNohpdaftar.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNohpdaftar.Location = New System.Drawing.Point(148, 64)
        Me.txNohpdaftar.Name = "txNohpdaftar"
        Me.txNohpdaftar.Size = New System.Drawing.Size(262, 23)
        Me.txNohpdaftar.TabIndex = 7
        '
        'Txnamadaftar
        '
        Me.Txnamadaftar.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txnamadaftar.Location = New System.Drawing.Point(147, 21)
        Me.Txnamadaftar.Name = "Txnamadaftar"
        Me.Txnamadaftar.Size = New System.Drawing.Size(262, 23)
        Me.Txnamadaftar.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(27, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Kota"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Nomor Hp"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Nama"
        '
        'Halamantukarkomisi
        '
        Me.Halamantukarkomisi.BackColor = System.Drawing.Color.White
        Me.Halamantukarkomisi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Halamantukarkomisi.Controls.Add(Me.txKomisitukar)
        Me.Halamantukarkomisi.Controls.Add(Me.Button14)
        Me.Halamantukarkomisi.Controls.Add(Me.Label21)
        Me.Halamantukarkomisi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamantukarkomisi.Location = New System.Drawing.Point(3, 16)
        Me.Halamantukarkomisi.Name = "Halamantukarkomisi"
        Me.Halamantukarkomisi.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.Halamantukarkomisi.Size = New System.Drawing.Size(429, 397)
        Me.Halamantukarkomisi.TabIndex = 6
        '
        'txKomisitukar
        '
        Me.txKomisitukar.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKomisitukar.ForeColor = System.Drawing.Color.Silver
        Me.txKomisitukar.Location = New System.Drawing.Point(124, 127)
        Me.txKomisitukar.Name = "txKomisitukar"
        Me.txKomisitukar.Size = New System.Drawing.Size(170, 31)
        Me.txKomisitukar.TabIndex = 51
        Me.txKomisitukar.Text = "Nominal tukar"
        Me.txKomisitukar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(32, 85)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(349, 20)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Masukan nilai komisi yang ingin anda tukarkan "
        '
        'Halamantariksaldo
        '
        Me.Halamantariksaldo.BackColor = System.Drawing.Color.White
        Me.Halamantariksaldo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Halamantariksaldo.Controls.Add(Me.Tariksaldo)
        Me.Halamantariksaldo.Controls.Add(Me.KONFIRMASITRXNONPPOB)
        Me.Halamantariksaldo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamantariksaldo.Location = New System.Drawing.Point(3, 16)
        Me.Halamantariksaldo.Name = "Halamantariksaldo"
        Me.Halamantariksaldo.Padding = New System.Windows.Forms.Padding(3)
        Me.Halamantariksaldo.Size = New System.Drawing.Size(429, 397)
        Me.Halamantariksaldo.TabIndex = 8
        '
        'Tariksaldo
        '
        Me.Tariksaldo.Controls.Add(Me.txTampungantrx)
        Me.Tariksaldo.Controls.Add(Me.Panel1)
        Me.Tariksaldo.Controls.Add(Me.Label25)
        Me.Tariksaldo.Controls.Add(Me.txNominal)
        Me.Tariksaldo.Controls.Add(Me.Label24)
        Me.Tariksaldo.Controls.Add(Me.txTujuan)
        Me.Tariksaldo.Controls.Add(Me.Button7)
        Me.Tariksaldo.Controls.Add(Me.Label23)
        Me.Tariksaldo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tariksaldo.Location = New System.Drawing.Point(3, 3)
        Me.Tariksaldo.Name = "Tariksaldo"
        Me.Tariksaldo.Size = New System.Drawing.Size(423, 391)
        Me.Tariksaldo.TabIndex = 58
        Me.Tariksaldo.Visible = False
        '
        'txTampungantrx
        '
        Me.txTampungantrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTampungantrx.Location = New System.Drawing.Point(127, 141)
        Me.txTampungantrx.Name = "txTampungantrx"
        Me.txTampungantrx.Size = New System.Drawing.Size(262, 29)
        Me.txTampungantrx.TabIndex = 56
        Me.txTampungantrx.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.daftarprodukbank)
        Me.Panel1.Location = New System.Drawing.Point(34, 173)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 166)
        Me.Panel1.TabIndex = 55
        '
        'daftarprodukbank
        '
        Me.daftarprodukbank.AutoScroll = True
        Me.daftarprodukbank.Location = New System.Drawing.Point(3, 3)
        Me.daftarprodukbank.Name = "daftarprodukbank"
        Me.daftarprodukbank.Size = New System.Drawing.Size(349, 159)
        Me.daftarprodukbank.TabIndex = 56
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(30, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 20)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "Bank tujuan"
        '
        'txNominal
        '
        Me.txNominal.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNominal.ForeColor = System.Drawing.Color.Silver
        Me.txNominal.Location = New System.Drawing.Point(34, 108)
        Me.txNominal.Name = "txNominal"
        Me.txNominal.Size = New System.Drawing.Size(355, 27)
        Me.txNominal.TabIndex = 53
        Me.txNominal.Text = "Masukan nominal transaksi"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(30, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(180, 20)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Jumlah nominal transfer"
        '
        'txTujuan
        '
        Me.txTujuan.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuan.ForeColor = System.Drawing.Color.Silver
        Me.txTujuan.Location = New System.Drawing.Point(34, 36)
        Me.txTujuan.Name = "txTujuan"
        Me.txTujuan.Size = New System.Drawing.Size(355, 27)
        Me.txTujuan.TabIndex = 51
        Me.txTujuan.Text = "Masukan nomer rekening tujuan"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(30, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(126, 20)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Nomor rekening"
        '
        'KONFIRMASITRXNONPPOB
        '
        Me.KONFIRMASITRXNONPPOB.BackColor = System.Drawing.SystemColors.Control
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label31)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.TextBox1)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button21)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button22)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txVoucher)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label26)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Button23)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txPoinkonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.PictureBox2)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txHargakonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label28)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Panel22)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txNamakonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txKodekonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.txTujuankonfirmasi)
        Me.KONFIRMASITRXNONPPOB.Controls.Add(Me.Label30)
        Me.KONFIRMASITRXNONPPOB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KONFIRMASITRXNONPPOB.Location = New System.Drawing.Point(3, 3)
        Me.KONFIRMASITRXNONPPOB.Name = "KONFIRMASITRXNONPPOB"
        Me.KONFIRMASITRXNONPPOB.Size = New System.Drawing.Size(423, 391)
        Me.KONFIRMASITRXNONPPOB.TabIndex = 57
        Me.KONFIRMASITRXNONPPOB.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(175, 114)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 19)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Nominal"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(258, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(142, 26)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.Text = "SM100"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(194, 232)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(195, 21)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Masukan Kode Voucher"
        '
        'txPoinkonfirmasi
        '
        Me.txPoinkonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txPoinkonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txPoinkonfirmasi.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPoinkonfirmasi.Location = New System.Drawing.Point(185, 81)
        Me.txPoinkonfirmasi.Name = "txPoinkonfirmasi"
        Me.txPoinkonfirmasi.Size = New System.Drawing.Size(75, 20)
        Me.txPoinkonfirmasi.TabIndex = 10
        Me.txPoinkonfirmasi.Text = "1 POIN"
        Me.txPoinkonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txHargakonfirmasi
        '
        Me.txHargakonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txHargakonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHargakonfirmasi.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHargakonfirmasi.Location = New System.Drawing.Point(256, 155)
        Me.txHargakonfirmasi.Name = "txHargakonfirmasi"
        Me.txHargakonfirmasi.Size = New System.Drawing.Size(144, 20)
        Me.txHargakonfirmasi.TabIndex = 8
        Me.txHargakonfirmasi.Text = "Rp 105.000"
        Me.txHargakonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(9, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 19)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Total bayar"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.Location = New System.Drawing.Point(-20, 144)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(492, 4)
        Me.Panel22.TabIndex = 6
        '
        'txNamakonfirmasi
        '
        Me.txNamakonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txNamakonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txNamakonfirmasi.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamakonfirmasi.Location = New System.Drawing.Point(19, 54)
        Me.txNamakonfirmasi.Name = "txNamakonfirmasi"
        Me.txNamakonfirmasi.Size = New System.Drawing.Size(388, 16)
        Me.txNamakonfirmasi.TabIndex = 5
        Me.txNamakonfirmasi.Text = "PULSA TELKOMSEL 10.000"
        Me.txNamakonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txKodekonfirmasi
        '
        Me.txKodekonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txKodekonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodekonfirmasi.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodekonfirmasi.Location = New System.Drawing.Point(12, 110)
        Me.txKodekonfirmasi.Name = "txKodekonfirmasi"
        Me.txKodekonfirmasi.Size = New System.Drawing.Size(142, 26)
        Me.txKodekonfirmasi.TabIndex = 4
        Me.txKodekonfirmasi.Text = "SM100"
        '
        'txTujuankonfirmasi
        '
        Me.txTujuankonfirmasi.BackColor = System.Drawing.SystemColors.Control
        Me.txTujuankonfirmasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTujuankonfirmasi.Font = New System.Drawing.Font("Century Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTujuankonfirmasi.Location = New System.Drawing.Point(107, 9)
        Me.txTujuankonfirmasi.Name = "txTujuankonfirmasi"
        Me.txTujuankonfirmasi.Size = New System.Drawing.Size(293, 36)
        Me.txTujuankonfirmasi.TabIndex = 1
        Me.txTujuankonfirmasi.Text = "0882XXXXXXXXX"
        Me.txTujuankonfirmasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(8, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(99, 19)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "REK TUJUAN"
        '
        'HalamanProfilDetail
        '
        Me.HalamanProfilDetail.BackColor = System.Drawing.Color.Transparent
        Me.HalamanProfilDetail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanProfilDetail.Controls.Add(Me.Panel8)
        Me.HalamanProfilDetail.Controls.Add(Me.Panel9)
        Me.HalamanProfilDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanProfilDetail.Location = New System.Drawing.Point(3, 16)
        Me.HalamanProfilDetail.Name = "HalamanProfilDetail"
        Me.HalamanProfilDetail.Size = New System.Drawing.Size(429, 397)
        Me.HalamanProfilDetail.TabIndex = 5
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PanelEditProfil)
        Me.Panel8.Controls.Add(Me.PanelPin)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.btnProfilverified)
        Me.Panel8.Controls.Add(Me.btnProfilnotverify)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(429, 397)
        Me.Panel8.TabIndex = 0
        '
        'PanelEditProfil
        '
        Me.PanelEditProfil.Controls.Add(Me.txProfilemail)
        Me.PanelEditProfil.Controls.Add(Me.Label1)
        Me.PanelEditProfil.Controls.Add(Me.Label8)
        Me.PanelEditProfil.Controls.Add(Me.Label10)
        Me.PanelEditProfil.Controls.Add(Me.Label11)
        Me.PanelEditProfil.Controls.Add(Me.btnProfilbatal)
        Me.PanelEditProfil.Controls.Add(Me.txProfilnamagerai)
        Me.PanelEditProfil.Controls.Add(Me.btnProfilsimpan)
        Me.PanelEditProfil.Controls.Add(Me.txProfilalamat)
        Me.PanelEditProfil.Controls.Add(Me.txProfilowner)
        Me.PanelEditProfil.Location = New System.Drawing.Point(16, 113)
        Me.PanelEditProfil.Name = "PanelEditProfil"
        Me.PanelEditProfil.Size = New System.Drawing.Size(405, 274)
        Me.PanelEditProfil.TabIndex = 108
        '
        'txProfilemail
        '
        Me.txProfilemail.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilemail.Location = New System.Drawing.Point(130, 92)
        Me.txProfilemail.Name = "txProfilemail"
        Me.txProfilemail.ReadOnly = True
        Me.txProfilemail.Size = New System.Drawing.Size(262, 23)
        Me.txProfilemail.TabIndex = 101
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 20)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Nama Gerai"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 20)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Email"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 20)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Nama Owner"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 20)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "Alamat"
        '
        'txProfilnamagerai
        '
        Me.txProfilnamagerai.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilnamagerai.Location = New System.Drawing.Point(130, 7)
        Me.txProfilnamagerai.Name = "txProfilnamagerai"
        Me.txProfilnamagerai.ReadOnly = True
        Me.txProfilnamagerai.Size = New System.Drawing.Size(262, 23)
        Me.txProfilnamagerai.TabIndex = 99
        '
        'txProfilalamat
        '
        Me.txProfilalamat.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilalamat.Location = New System.Drawing.Point(130, 138)
        Me.txProfilalamat.Multiline = True
        Me.txProfilalamat.Name = "txProfilalamat"
        Me.txProfilalamat.ReadOnly = True
        Me.txProfilalamat.Size = New System.Drawing.Size(262, 70)
        Me.txProfilalamat.TabIndex = 102
        '
        'txProfilowner
        '
        Me.txProfilowner.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilowner.Location = New System.Drawing.Point(130, 48)
        Me.txProfilowner.Name = "txProfilowner"
        Me.txProfilowner.ReadOnly = True
        Me.txProfilowner.Size = New System.Drawing.Size(262, 23)
        Me.txProfilowner.TabIndex = 100
        '
        'PanelPin
        '
        Me.PanelPin.Controls.Add(Me.Button12)
        Me.PanelPin.Controls.Add(Me.Button13)
        Me.PanelPin.Controls.Add(Me.Panel3)
        Me.PanelPin.Controls.Add(Me.Label20)
        Me.PanelPin.Controls.Add(Me.Button11)
        Me.PanelPin.Controls.Add(Me.Button10)
        Me.PanelPin.Controls.Add(Me.Button9)
        Me.PanelPin.Controls.Add(Me.txKonfirmpinbaru)
        Me.PanelPin.Controls.Add(Me.Label5)
        Me.PanelPin.Controls.Add(Me.Label6)
        Me.PanelPin.Controls.Add(Me.Label19)
        Me.PanelPin.Controls.Add(Me.txPinlama)
        Me.PanelPin.Controls.Add(Me.txPinbaru)
        Me.PanelPin.Location = New System.Drawing.Point(14, 117)
        Me.PanelPin.Name = "PanelPin"
        Me.PanelPin.Size = New System.Drawing.Size(405, 272)
        Me.PanelPin.TabIndex = 109
        Me.PanelPin.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.btnOffpin)
        Me.Panel3.Controls.Add(Me.btnOnpin)
        Me.Panel3.Location = New System.Drawing.Point(228, 153)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(76, 26)
        Me.Panel3.TabIndex = 114
        '
        'btnOffpin
        '
        Me.btnOffpin.BackColor = System.Drawing.Color.DarkRed
        Me.btnOffpin.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnOffpin.FlatAppearance.BorderSize = 0
        Me.btnOffpin.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffpin.ForeColor = System.Drawing.Color.Black
        Me.btnOffpin.Location = New System.Drawing.Point(34, -2)
        Me.btnOffpin.Name = "btnOffpin"
        Me.btnOffpin.Size = New System.Drawing.Size(40, 25)
        Me.btnOffpin.TabIndex = 114
        Me.btnOffpin.Text = "OFF"
        Me.btnOffpin.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnOffpin.UseVisualStyleBackColor = False
        Me.btnOffpin.Visible = False
        '
        'btnOnpin
        '
        Me.btnOnpin.BackColor = System.Drawing.Color.DarkGreen
        Me.btnOnpin.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnOnpin.FlatAppearance.BorderSize = 0
        Me.btnOnpin.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnpin.ForeColor = System.Drawing.Color.Black
        Me.btnOnpin.Location = New System.Drawing.Point(-2, -1)
        Me.btnOnpin.Name = "btnOnpin"
        Me.btnOnpin.Size = New System.Drawing.Size(38, 23)
        Me.btnOnpin.TabIndex = 113
        Me.btnOnpin.Text = "ON"
        Me.btnOnpin.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnOnpin.UseVisualStyleBackColor = False
        Me.btnOnpin.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(54, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 20)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "PIN transaksi auto"
        '
        'txKonfirmpinbaru
        '
        Me.txKonfirmpinbaru.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKonfirmpinbaru.Location = New System.Drawing.Point(205, 112)
        Me.txKonfirmpinbaru.Name = "txKonfirmpinbaru"
        Me.txKonfirmpinbaru.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txKonfirmpinbaru.Size = New System.Drawing.Size(122, 23)
        Me.txKonfirmpinbaru.TabIndex = 101
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(54, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 20)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "PIN lama anda"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 20)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Konfirmasi PIN baru"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(54, 69)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 20)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "PIN baru anda "
        '
        'txPinlama
        '
        Me.txPinlama.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPinlama.Location = New System.Drawing.Point(205, 29)
        Me.txPinlama.Name = "txPinlama"
        Me.txPinlama.Size = New System.Drawing.Size(122, 23)
        Me.txPinlama.TabIndex = 99
        '
        'txPinbaru
        '
        Me.txPinbaru.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPinbaru.Location = New System.Drawing.Point(205, 68)
        Me.txPinbaru.Name = "txPinbaru"
        Me.txPinbaru.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txPinbaru.Size = New System.Drawing.Size(122, 23)
        Me.txPinbaru.TabIndex = 100
        '
        'HalamanTukarpoin
        '
        Me.HalamanTukarpoin.BackColor = System.Drawing.Color.White
        Me.HalamanTukarpoin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanTukarpoin.Controls.Add(Me.pagereward1)
        Me.HalamanTukarpoin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanTukarpoin.Location = New System.Drawing.Point(3, 16)
        Me.HalamanTukarpoin.Name = "HalamanTukarpoin"
        Me.HalamanTukarpoin.Padding = New System.Windows.Forms.Padding(10, 10, 10, 3)
        Me.HalamanTukarpoin.Size = New System.Drawing.Size(429, 397)
        Me.HalamanTukarpoin.TabIndex = 2
        '
        'pagereward1
        '
        Me.pagereward1.AutoScroll = True
        Me.pagereward1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pagereward1.Location = New System.Drawing.Point(10, 10)
        Me.pagereward1.Name = "pagereward1"
        Me.pagereward1.Size = New System.Drawing.Size(409, 384)
        Me.pagereward1.TabIndex = 2
        '
        'HeaderProfil
        '
        Me.HeaderProfil.BackColor = System.Drawing.Color.Transparent
        Me.HeaderProfil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HeaderProfil.Controls.Add(Me.PictureBox13)
        Me.HeaderProfil.Controls.Add(Me.Panel36)
        Me.HeaderProfil.Controls.Add(Me.GroupBox2)
        Me.HeaderProfil.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderProfil.Location = New System.Drawing.Point(0, 0)
        Me.HeaderProfil.Name = "HeaderProfil"
        Me.HeaderProfil.Size = New System.Drawing.Size(435, 141)
        Me.HeaderProfil.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel37)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(435, 141)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.txProfilcashback)
        Me.Panel37.Controls.Add(Me.Txprofilpoin)
        Me.Panel37.Controls.Add(Me.PictureBox6)
        Me.Panel37.Controls.Add(Me.PictureBox5)
        Me.Panel37.Controls.Add(Me.txProfildownline)
        Me.Panel37.Controls.Add(Me.txProfilsaldo)
        Me.Panel37.Controls.Add(Me.PictureBox4)
        Me.Panel37.Controls.Add(Me.PictureBox3)
        Me.Panel37.Controls.Add(Me.Button1)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(3, 16)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(429, 141)
        Me.Panel37.TabIndex = 3
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Silver
        Me.Panel38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel38.Location = New System.Drawing.Point(14, 72)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(400, 3)
        Me.Panel38.TabIndex = 5
        '
        'txProfilcashback
        '
        Me.txProfilcashback.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txProfilcashback.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilcashback.Location = New System.Drawing.Point(14, 79)
        Me.txProfilcashback.Name = "txProfilcashback"
        Me.txProfilcashback.Size = New System.Drawing.Size(105, 20)
        Me.txProfilcashback.TabIndex = 13
        Me.txProfilcashback.Text = "0"
        Me.txProfilcashback.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txprofilpoin
        '
        Me.Txprofilpoin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txprofilpoin.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txprofilpoin.Location = New System.Drawing.Point(300, 82)
        Me.Txprofilpoin.Name = "Txprofilpoin"
        Me.Txprofilpoin.Size = New System.Drawing.Size(103, 20)
        Me.Txprofilpoin.TabIndex = 12
        Me.Txprofilpoin.Text = "0"
        '
        'txProfildownline
        '
        Me.txProfildownline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txProfildownline.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfildownline.Location = New System.Drawing.Point(259, 44)
        Me.txProfildownline.Name = "txProfildownline"
        Me.txProfildownline.Size = New System.Drawing.Size(122, 20)
        Me.txProfildownline.TabIndex = 9
        Me.txProfildownline.Text = "0"
        Me.txProfildownline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txProfilsaldo
        '
        Me.txProfilsaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txProfilsaldo.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilsaldo.Location = New System.Drawing.Point(48, 45)
        Me.txProfilsaldo.Name = "txProfilsaldo"
        Me.txProfilsaldo.Size = New System.Drawing.Size(114, 20)
        Me.txProfilsaldo.TabIndex = 8
        Me.txProfilsaldo.Text = "Rp 0000000"
        '
        'HeaderMenu
        '
        Me.HeaderMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HeaderMenu.Controls.Add(Me.btnPagemenu)
        Me.HeaderMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderMenu.Location = New System.Drawing.Point(5, 5)
        Me.HeaderMenu.Name = "HeaderMenu"
        Me.HeaderMenu.Size = New System.Drawing.Size(435, 34)
        Me.HeaderMenu.TabIndex = 6
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Controls.Add(Me.panelProdukvoucher)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 1310)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(418, 260)
        Me.Panel10.TabIndex = 11
        '
        'panelProdukvoucher
        '
        Me.panelProdukvoucher.BackColor = System.Drawing.Color.Transparent
        Me.panelProdukvoucher.Location = New System.Drawing.Point(4, 7)
        Me.panelProdukvoucher.Name = "panelProdukvoucher"
        Me.panelProdukvoucher.Size = New System.Drawing.Size(425, 235)
        Me.panelProdukvoucher.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.PanelProdukPasca)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 1006)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(418, 276)
        Me.Panel4.TabIndex = 4
        '
        'PanelProdukPasca
        '
        Me.PanelProdukPasca.BackColor = System.Drawing.Color.Transparent
        Me.PanelProdukPasca.Location = New System.Drawing.Point(4, 7)
        Me.PanelProdukPasca.Name = "PanelProdukPasca"
        Me.PanelProdukPasca.Size = New System.Drawing.Size(425, 257)
        Me.PanelProdukPasca.TabIndex = 10
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.PanelProdukaktivasi)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 790)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(418, 188)
        Me.Panel6.TabIndex = 5
        '
        'PanelProdukaktivasi
        '
        Me.PanelProdukaktivasi.BackColor = System.Drawing.Color.Transparent
        Me.PanelProdukaktivasi.Location = New System.Drawing.Point(3, 8)
        Me.PanelProdukaktivasi.Name = "PanelProdukaktivasi"
        Me.PanelProdukaktivasi.Size = New System.Drawing.Size(415, 170)
        Me.PanelProdukaktivasi.TabIndex = 15
        '
        'MenuEwallet
        '
        Me.MenuEwallet.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.MenuEwallet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuEwallet.Controls.Add(Me.panelProdukEwallet)
        Me.MenuEwallet.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuEwallet.Location = New System.Drawing.Point(0, 465)
        Me.MenuEwallet.Name = "MenuEwallet"
        Me.MenuEwallet.Size = New System.Drawing.Size(418, 297)
        Me.MenuEwallet.TabIndex = 4
        '
        'panelProdukEwallet
        '
        Me.panelProdukEwallet.BackColor = System.Drawing.Color.Transparent
        Me.panelProdukEwallet.Location = New System.Drawing.Point(3, 7)
        Me.panelProdukEwallet.Name = "panelProdukEwallet"
        Me.panelProdukEwallet.Size = New System.Drawing.Size(415, 270)
        Me.panelProdukEwallet.TabIndex = 10
        '
        'MenuPrabayar
        '
        Me.MenuPrabayar.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.MenuPrabayar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuPrabayar.Controls.Add(Me.panelProdukPrabayar)
        Me.MenuPrabayar.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuPrabayar.Location = New System.Drawing.Point(0, 249)
        Me.MenuPrabayar.Name = "MenuPrabayar"
        Me.MenuPrabayar.Size = New System.Drawing.Size(418, 188)
        Me.MenuPrabayar.TabIndex = 4
        '
        'panelProdukPrabayar
        '
        Me.panelProdukPrabayar.BackColor = System.Drawing.Color.Transparent
        Me.panelProdukPrabayar.Location = New System.Drawing.Point(3, 7)
        Me.panelProdukPrabayar.Name = "panelProdukPrabayar"
        Me.panelProdukPrabayar.Size = New System.Drawing.Size(415, 170)
        Me.panelProdukPrabayar.TabIndex = 10
        '
        'MenuCuan
        '
        Me.MenuCuan.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.MenuCuan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuCuan.Controls.Add(Me.menuProdukCuan)
        Me.MenuCuan.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuCuan.Location = New System.Drawing.Point(0, 28)
        Me.MenuCuan.Name = "MenuCuan"
        Me.MenuCuan.Size = New System.Drawing.Size(418, 193)
        Me.MenuCuan.TabIndex = 5
        '
        'menuProdukCuan
        '
        Me.menuProdukCuan.BackColor = System.Drawing.Color.Transparent
        Me.menuProdukCuan.Location = New System.Drawing.Point(2, 8)
        Me.menuProdukCuan.Name = "menuProdukCuan"
        Me.menuProdukCuan.Size = New System.Drawing.Size(415, 174)
        Me.menuProdukCuan.TabIndex = 15
        '
        'MenuPilihanTrx
        '
        Me.MenuPilihanTrx.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.MenuPilihanTrx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuPilihanTrx.Controls.Add(Me.menuPilihanTrxAtas)
        Me.MenuPilihanTrx.Controls.Add(Me.Button17)
        Me.MenuPilihanTrx.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuPilihanTrx.Location = New System.Drawing.Point(0, 28)
        Me.MenuPilihanTrx.Name = "MenuPilihanTrx"
        Me.MenuPilihanTrx.Size = New System.Drawing.Size(435, 121)
        Me.MenuPilihanTrx.TabIndex = 3
        '
        'menuPilihanTrxAtas
        '
        Me.menuPilihanTrxAtas.BackColor = System.Drawing.Color.Transparent
        Me.menuPilihanTrxAtas.Location = New System.Drawing.Point(9, 29)
        Me.menuPilihanTrxAtas.Name = "menuPilihanTrxAtas"
        Me.menuPilihanTrxAtas.Size = New System.Drawing.Size(415, 84)
        Me.menuPilihanTrxAtas.TabIndex = 11
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Sitka Subheading", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Image = My.Resources.Resources.icons8_create_64
        Me.Button17.Location = New System.Drawing.Point(398, 3)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(30, 28)
        Me.Button17.TabIndex = 10
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.Location = New System.Drawing.Point(3, 3)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(425, 49)
        Me.Button46.TabIndex = 5
        Me.Button46.Text = "Kunci Aplikasi"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.Location = New System.Drawing.Point(3, 58)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(425, 49)
        Me.Button45.TabIndex = 6
        Me.Button45.Text = "Logout Akun"
        Me.Button45.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(3, 113)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(425, 49)
        Me.Button20.TabIndex = 7
        Me.Button20.Text = "Cetak Struk"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(3, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(205, 48)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Tukar Komisi"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.Location = New System.Drawing.Point(3, 57)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(205, 48)
        Me.Button39.TabIndex = 9
        Me.Button39.Text = "Rekap transaksi"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(3, 111)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(205, 48)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Downline anda"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(3, 165)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(205, 48)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "Webreport"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.Black
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.Location = New System.Drawing.Point(4, 3)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(205, 48)
        Me.Button40.TabIndex = 8
        Me.Button40.Text = "Tukar Poin"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.Location = New System.Drawing.Point(4, 57)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(205, 48)
        Me.Button44.TabIndex = 12
        Me.Button44.Text = "Tarik saldo"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.BackgroundImage = My.Resources.Resources.Rectangle_40__1_
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Black
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.Location = New System.Drawing.Point(4, 111)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(205, 48)
        Me.Button41.TabIndex = 9
        Me.Button41.Text = "Daftarkan Downline"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(4, 165)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(205, 48)
        Me.Button19.TabIndex = 13
        Me.Button19.Text = "Refferal"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'btnSimpanMarkup
        '
        Me.btnSimpanMarkup.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.btnSimpanMarkup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSimpanMarkup.FlatAppearance.BorderSize = 0
        Me.btnSimpanMarkup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpanMarkup.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanMarkup.ForeColor = System.Drawing.Color.White
        Me.btnSimpanMarkup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpanMarkup.Location = New System.Drawing.Point(127, 322)
        Me.btnSimpanMarkup.Name = "btnSimpanMarkup"
        Me.btnSimpanMarkup.Size = New System.Drawing.Size(176, 37)
        Me.btnSimpanMarkup.TabIndex = 109
        Me.btnSimpanMarkup.Text = "Simpan perubahan"
        Me.btnSimpanMarkup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSimpanMarkup.UseVisualStyleBackColor = True
        Me.btnSimpanMarkup.Visible = False
        '
        'btnEditMarkup
        '
        Me.btnEditMarkup.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.btnEditMarkup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEditMarkup.FlatAppearance.BorderSize = 0
        Me.btnEditMarkup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditMarkup.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditMarkup.ForeColor = System.Drawing.Color.White
        Me.btnEditMarkup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditMarkup.Location = New System.Drawing.Point(146, 322)
        Me.btnEditMarkup.Name = "btnEditMarkup"
        Me.btnEditMarkup.Size = New System.Drawing.Size(136, 37)
        Me.btnEditMarkup.TabIndex = 108
        Me.btnEditMarkup.Text = "Markup"
        Me.btnEditMarkup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditMarkup.UseVisualStyleBackColor = True
        '
        'btnEditreff
        '
        Me.btnEditreff.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.btnEditreff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEditreff.FlatAppearance.BorderSize = 0
        Me.btnEditreff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditreff.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditreff.ForeColor = System.Drawing.Color.White
        Me.btnEditreff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditreff.Location = New System.Drawing.Point(277, 150)
        Me.btnEditreff.Name = "btnEditreff"
        Me.btnEditreff.Size = New System.Drawing.Size(102, 37)
        Me.btnEditreff.TabIndex = 106
        Me.btnEditreff.Text = "Edit"
        Me.btnEditreff.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditreff.UseVisualStyleBackColor = True
        '
        'btnSimpanreff
        '
        Me.btnSimpanreff.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.btnSimpanreff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSimpanreff.FlatAppearance.BorderSize = 0
        Me.btnSimpanreff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpanreff.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanreff.ForeColor = System.Drawing.Color.White
        Me.btnSimpanreff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpanreff.Location = New System.Drawing.Point(277, 150)
        Me.btnSimpanreff.Name = "btnSimpanreff"
        Me.btnSimpanreff.Size = New System.Drawing.Size(100, 37)
        Me.btnSimpanreff.TabIndex = 105
        Me.btnSimpanreff.Text = "Simpan"
        Me.btnSimpanreff.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSimpanreff.UseVisualStyleBackColor = True
        Me.btnSimpanreff.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(21, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(189, 187)
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'btnCariproduk
        '
        Me.btnCariproduk.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCariproduk.FlatAppearance.BorderSize = 0
        Me.btnCariproduk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCariproduk.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCariproduk.ForeColor = System.Drawing.Color.White
        Me.btnCariproduk.Image = My.Resources.Resources.icons8_search_100
        Me.btnCariproduk.Location = New System.Drawing.Point(385, 9)
        Me.btnCariproduk.Name = "btnCariproduk"
        Me.btnCariproduk.Size = New System.Drawing.Size(33, 33)
        Me.btnCariproduk.TabIndex = 55
        Me.btnCariproduk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCariproduk.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(31, 334)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(121, 37)
        Me.Button3.TabIndex = 94
        Me.Button3.Text = "Batal"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(212, 334)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(196, 37)
        Me.Button4.TabIndex = 93
        Me.Button4.Text = "Daftarkan"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(146, 215)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(125, 34)
        Me.Button14.TabIndex = 50
        Me.Button14.Text = "Kirim"
        Me.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(147, 348)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(125, 34)
        Me.Button7.TabIndex = 50
        Me.Button7.Text = "Kirim"
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.Location = New System.Drawing.Point(13, 336)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(142, 37)
        Me.Button21.TabIndex = 27
        Me.Button21.Text = "KEMBALI"
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.Location = New System.Drawing.Point(217, 336)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(181, 37)
        Me.Button22.TabIndex = 26
        Me.Button22.Text = "KONFIRMASI"
        Me.Button22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button22.UseVisualStyleBackColor = True
        '
        'txVoucher
        '
        Me.txVoucher.BackgroundImage = CType(resources.GetObject("txVoucher.BackgroundImage"), System.Drawing.Image)
        Me.txVoucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txVoucher.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVoucher.Location = New System.Drawing.Point(169, 264)
        Me.txVoucher.Margin = New System.Windows.Forms.Padding(4)
        Me.txVoucher.Name = "txVoucher"
        Me.txVoucher.Padding = New System.Windows.Forms.Padding(5)
        Me.txVoucher.Size = New System.Drawing.Size(223, 30)
        Me.txVoucher.TabIndex = 13
        Me.txVoucher.textbox = Nothing
        '
        'Button23
        '
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Image = My.Resources.Resources.image_5
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.Location = New System.Drawing.Point(12, 238)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(109, 35)
        Me.Button23.TabIndex = 11
        Me.Button23.Text = "Favorit"
        Me.Button23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button23.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.image_4
        Me.PictureBox2.Location = New System.Drawing.Point(158, 84)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 17)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'btnProfilbatal
        '
        Me.btnProfilbatal.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.btnProfilbatal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnProfilbatal.FlatAppearance.BorderSize = 0
        Me.btnProfilbatal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProfilbatal.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfilbatal.ForeColor = System.Drawing.Color.White
        Me.btnProfilbatal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProfilbatal.Location = New System.Drawing.Point(11, 225)
        Me.btnProfilbatal.Name = "btnProfilbatal"
        Me.btnProfilbatal.Size = New System.Drawing.Size(121, 37)
        Me.btnProfilbatal.TabIndex = 104
        Me.btnProfilbatal.Text = "Batal"
        Me.btnProfilbatal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProfilbatal.UseVisualStyleBackColor = True
        '
        'btnProfilsimpan
        '
        Me.btnProfilsimpan.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.btnProfilsimpan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnProfilsimpan.Enabled = False
        Me.btnProfilsimpan.FlatAppearance.BorderSize = 0
        Me.btnProfilsimpan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProfilsimpan.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfilsimpan.ForeColor = System.Drawing.Color.White
        Me.btnProfilsimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProfilsimpan.Location = New System.Drawing.Point(196, 225)
        Me.btnProfilsimpan.Name = "btnProfilsimpan"
        Me.btnProfilsimpan.Size = New System.Drawing.Size(196, 37)
        Me.btnProfilsimpan.TabIndex = 103
        Me.btnProfilsimpan.Text = "Simpan Perubahan"
        Me.btnProfilsimpan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProfilsimpan.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.Rectangle_40
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(13, 223)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(121, 37)
        Me.Button12.TabIndex = 116
        Me.Button12.Text = "Batal"
        Me.Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackgroundImage = My.Resources.Resources.Rectangle_7
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Enabled = False
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(198, 223)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(196, 37)
        Me.Button13.TabIndex = 115
        Me.Button13.Text = "Simpan Perubahan"
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Image = My.Resources.Resources.icons8_show_password_48
        Me.Button11.Location = New System.Drawing.Point(333, 30)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(27, 21)
        Me.Button11.TabIndex = 110
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = My.Resources.Resources.icons8_show_password_48
        Me.Button10.Location = New System.Drawing.Point(333, 69)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(27, 21)
        Me.Button10.TabIndex = 109
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = My.Resources.Resources.icons8_show_password_48
        Me.Button9.Location = New System.Drawing.Point(333, 114)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(27, 21)
        Me.Button9.TabIndex = 108
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = My.Resources.Resources.icons8_reset_password_65
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(26, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 95)
        Me.Button2.TabIndex = 107
        Me.Button2.Text = "Reset Pin"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnProfilverified
        '
        Me.btnProfilverified.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnProfilverified.FlatAppearance.BorderSize = 0
        Me.btnProfilverified.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfilverified.ForeColor = System.Drawing.Color.Black
        Me.btnProfilverified.Image = My.Resources.Resources.icons8_protection_64
        Me.btnProfilverified.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProfilverified.Location = New System.Drawing.Point(312, 10)
        Me.btnProfilverified.Name = "btnProfilverified"
        Me.btnProfilverified.Size = New System.Drawing.Size(91, 95)
        Me.btnProfilverified.TabIndex = 106
        Me.btnProfilverified.Text = "Verified"
        Me.btnProfilverified.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnProfilverified.UseVisualStyleBackColor = True
        Me.btnProfilverified.Visible = False
        '
        'btnProfilnotverify
        '
        Me.btnProfilnotverify.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnProfilnotverify.FlatAppearance.BorderSize = 0
        Me.btnProfilnotverify.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfilnotverify.ForeColor = System.Drawing.Color.Black
        Me.btnProfilnotverify.Image = My.Resources.Resources.icons8_id_not_verified_48
        Me.btnProfilnotverify.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProfilnotverify.Location = New System.Drawing.Point(305, 9)
        Me.btnProfilnotverify.Name = "btnProfilnotverify"
        Me.btnProfilnotverify.Size = New System.Drawing.Size(105, 98)
        Me.btnProfilnotverify.TabIndex = 105
        Me.btnProfilnotverify.Text = "Verify Now"
        Me.btnProfilnotverify.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnProfilnotverify.UseVisualStyleBackColor = True
        Me.btnProfilnotverify.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.Rectangle_7__1_
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Location = New System.Drawing.Point(0, 10)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(435, 41)
        Me.Panel9.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(299, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 25)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "PR12345"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(11, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(137, 25)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Toko Contoh"
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources._CITYPNG_COM_PNG_Round_Blue_Contact_User_Profile_Icon___1000x1000
        Me.PictureBox13.Location = New System.Drawing.Point(174, 23)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(85, 84)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'Panel36
        '
        Me.Panel36.BackgroundImage = My.Resources.Resources.Rectangle_7__1_
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel36.Controls.Add(Me.txProfilkoderess)
        Me.Panel36.Controls.Add(Me.txProfilnama)
        Me.Panel36.Location = New System.Drawing.Point(0, 10)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(435, 41)
        Me.Panel36.TabIndex = 2
        '
        'txProfilkoderess
        '
        Me.txProfilkoderess.AutoSize = True
        Me.txProfilkoderess.BackColor = System.Drawing.Color.Transparent
        Me.txProfilkoderess.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilkoderess.ForeColor = System.Drawing.Color.Black
        Me.txProfilkoderess.Location = New System.Drawing.Point(299, 9)
        Me.txProfilkoderess.Name = "txProfilkoderess"
        Me.txProfilkoderess.Size = New System.Drawing.Size(96, 25)
        Me.txProfilkoderess.TabIndex = 6
        Me.txProfilkoderess.Text = "PR12345"
        '
        'txProfilnama
        '
        Me.txProfilnama.AutoSize = True
        Me.txProfilnama.BackColor = System.Drawing.Color.Transparent
        Me.txProfilnama.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProfilnama.ForeColor = System.Drawing.Color.Black
        Me.txProfilnama.Location = New System.Drawing.Point(11, 9)
        Me.txProfilnama.Name = "txProfilnama"
        Me.txProfilnama.Size = New System.Drawing.Size(137, 25)
        Me.txProfilnama.TabIndex = 5
        Me.txProfilnama.Text = "Toko Contoh"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.icons8_coin_64__1_
        Me.PictureBox6.Location = New System.Drawing.Point(267, 79)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 11
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.icons8_coin_64
        Me.PictureBox5.Location = New System.Drawing.Point(131, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(27, 29)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.icons8_wallet_48
        Me.PictureBox4.Location = New System.Drawing.Point(16, 41)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.download
        Me.PictureBox3.Location = New System.Drawing.Point(387, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.BackgroundImage = My.Resources.Resources.Rectangle_31
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(170, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Detail Profil"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnPagemenu
        '
        Me.btnPagemenu.BackColor = System.Drawing.Color.Transparent
        Me.btnPagemenu.BackgroundImage = My.Resources.Resources.Rectangle_26__1_
        Me.btnPagemenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPagemenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPagemenu.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnPagemenu.FlatAppearance.BorderSize = 0
        Me.btnPagemenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPagemenu.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPagemenu.ForeColor = System.Drawing.Color.Black
        Me.btnPagemenu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPagemenu.Location = New System.Drawing.Point(0, 0)
        Me.btnPagemenu.Name = "btnPagemenu"
        Me.btnPagemenu.Size = New System.Drawing.Size(435, 34)
        Me.btnPagemenu.TabIndex = 5
        Me.btnPagemenu.Text = "Menuju Halaman Profil"
        Me.btnPagemenu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPagemenu.UseVisualStyleBackColor = False
        '
        'UserControl10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Rightpanel)
        Me.Name = "UserControl10"
        Me.Size = New System.Drawing.Size(449, 605)
        Me.Rightpanel.ResumeLayout(False)
        Me.PanelMenu.ResumeLayout(False)
        Me.DinamicPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.HeaderEwallet.ResumeLayout(False)
        Me.HeaderEwallet.PerformLayout()
        Me.HeaderPrabayar.ResumeLayout(False)
        Me.HeaderPrabayar.PerformLayout()
        Me.HeaderCuan.ResumeLayout(False)
        Me.HeaderCuan.PerformLayout()
        Me.HeaderPilihan.ResumeLayout(False)
        Me.HeaderPilihan.PerformLayout()
        Me.PanelProfil.ResumeLayout(False)
        Me.DinamicProfil.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.HalamanProfilMenu.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.Halamanrefferal.ResumeLayout(False)
        Me.Halamanrefferal.PerformLayout()
        Me.Halamancetakstruk.ResumeLayout(False)
        Me.Halamancetakstruk.PerformLayout()
        Me.Halamanhistorydatanotif.ResumeLayout(False)
        Me.Halamanhistorydatanotif.PerformLayout()
        Me.Halamandownlineanda.ResumeLayout(False)
        Me.paneldownlinekosong.ResumeLayout(False)
        Me.paneldownlinekosong.PerformLayout()
        Me.HalamanDaftarkanDownline.ResumeLayout(False)
        Me.HalamanDaftarkanDownline.PerformLayout()
        Me.Halamantukarkomisi.ResumeLayout(False)
        Me.Halamantukarkomisi.PerformLayout()
        Me.Halamantariksaldo.ResumeLayout(False)
        Me.Tariksaldo.ResumeLayout(False)
        Me.Tariksaldo.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.KONFIRMASITRXNONPPOB.ResumeLayout(False)
        Me.KONFIRMASITRXNONPPOB.PerformLayout()
        Me.HalamanProfilDetail.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PanelEditProfil.ResumeLayout(False)
        Me.PanelEditProfil.PerformLayout()
        Me.PanelPin.ResumeLayout(False)
        Me.PanelPin.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.HalamanTukarpoin.ResumeLayout(False)
        Me.HeaderProfil.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.HeaderMenu.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.MenuEwallet.ResumeLayout(False)
        Me.MenuPrabayar.ResumeLayout(False)
        Me.MenuCuan.ResumeLayout(False)
        Me.MenuPilihanTrx.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
