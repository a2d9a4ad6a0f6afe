Partial Class transaksiFix
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.paneldasarside = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.btnHome = New System.Windows.Forms.Button()
        Me.btnRiwayat = New System.Windows.Forms.Button()
        Me.btnPromo = New System.Windows.Forms.Button()
        Me.btnBantuan = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.HEADER = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txSaldoress = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txKoderess = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Rightpanel = New System.Windows.Forms.Panel()
        Me.HEADERTRX = New System.Windows.Forms.Panel()
        Me.txHeadertrx = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.slidepage1 = New System.Windows.Forms.Panel()
        Me.slidepage2 = New System.Windows.Forms.Panel()
        Me.slidepage3 = New System.Windows.Forms.Panel()
        Me.slidepage4 = New System.Windows.Forms.Panel()
        Me.slidepage5 = New System.Windows.Forms.Panel()
        Me.slidepage6 = New System.Windows.Forms.Panel()
        Me.slidepage7 = New System.Windows.Forms.Panel()
        Me.slidepage8 = New System.Windows.Forms.Panel()
        Me.slidepage9 = New System.Windows.Forms.Panel()
        Me.slidepage10 = New System.Windows.Forms.Panel()
        Me.slidepage11 = New System.Windows.Forms.Panel()
        Me.slidepage12 = New System.Windows.Forms.Panel()
        Me.RunningText = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.News1 = New mainForm.news()
        Me.News2 = New mainForm.news()
        Me.News3 = New mainForm.news()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.cmbNewscontent = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmbPesan = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HeaderHistory = New System.Windows.Forms.Panel()
        Me.tglawalmutasi = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tglakhirmutasi = New System.Windows.Forms.DateTimePicker()
        Me.btnCariproduk = New System.Windows.Forms.Button()
        Me.btnTransaksihist = New System.Windows.Forms.Button()
        Me.btnHisttransfersal = New System.Windows.Forms.Button()
        Me.btnMutsaldo = New System.Windows.Forms.Button()
        Me.txHalamandatanotif = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TmSlider = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.UserControl101 = New mainForm.UserControl10()
        Me.utama = New System.Windows.Forms.Panel()
        Me.Home = New System.Windows.Forms.Panel()
        Me.Notify = New System.Windows.Forms.Panel()
        Me.datanotif = New System.Windows.Forms.FlowLayoutPanel()
        Me.halamannotifkosong = New System.Windows.Forms.Panel()
        Me.History = New System.Windows.Forms.Panel()
        Me.MenuHistori = New System.Windows.Forms.Panel()
        Me.HistoriTransaksi = New System.Windows.Forms.Panel()
        Me.HalamanHistoryTransaksi = New System.Windows.Forms.FlowLayoutPanel()
        Me.Halamanhistorydatanotif = New System.Windows.Forms.Panel()
        Me.Promo = New System.Windows.Forms.Panel()
        Me.MenuPromo = New System.Windows.Forms.Panel()
        Me.MenuVoucher = New System.Windows.Forms.Panel()
        Me.daftarvoucher = New System.Windows.Forms.FlowLayoutPanel()
        Me.Bantuan = New System.Windows.Forms.Panel()
        Me.Menubantuan = New System.Windows.Forms.Panel()
        Me.halamanchat = New System.Windows.Forms.Panel()
        Me.webchat = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.Transaksi = New System.Windows.Forms.Panel()
        Me.Transaksiprepaid = New mainForm.UserControl3()
        Me.TransaksiPostpaid = New mainForm.UserControl6()
        Me.Transaksipromo = New mainForm.UserControl18()
        Me.paneldasarside.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        Me.HEADER.SuspendLayout()
        Me.Rightpanel.SuspendLayout()
        Me.HEADERTRX.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.slidepage1.SuspendLayout()
        Me.slidepage2.SuspendLayout()
        Me.slidepage3.SuspendLayout()
        Me.slidepage4.SuspendLayout()
        Me.slidepage5.SuspendLayout()
        Me.slidepage6.SuspendLayout()
        Me.slidepage7.SuspendLayout()
        Me.slidepage8.SuspendLayout()
        Me.slidepage9.SuspendLayout()
        Me.slidepage10.SuspendLayout()
        Me.slidepage11.SuspendLayout()
        Me.slidepage12.SuspendLayout()
        Me.RunningText.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.HeaderHistory.SuspendLayout()
        Me.utama.SuspendLayout()
        Me.Home.SuspendLayout()
        Me.Notify.SuspendLayout()
        Me.datanotif.SuspendLayout()
        Me.halamannotifkosong.SuspendLayout()
        Me.History.SuspendLayout()
        Me.MenuHistori.SuspendLayout()
        Me.HistoriTransaksi.SuspendLayout()
        Me.HalamanHistoryTransaksi.SuspendLayout()
        Me.Halamanhistorydatanotif.SuspendLayout()
        Me.Promo.SuspendLayout()
        Me.MenuPromo.SuspendLayout()
        Me.MenuVoucher.SuspendLayout()
        Me.daftarvoucher.SuspendLayout()
        Me.Bantuan.SuspendLayout()
        Me.Menubantuan.SuspendLayout()
        Me.halamanchat.SuspendLayout()
        Me.Transaksi.SuspendLayout()
        Me.SuspendLayout()
        '
        'paneldasarside
        '
        Me.paneldasarside.Controls.Add(Me.Button29)
        Me.paneldasarside.Controls.Add(Me.btnBantuan)
        Me.paneldasarside.Controls.Add(Me.btnPromo)
        Me.paneldasarside.Controls.Add(Me.btnRiwayat)
        Me.paneldasarside.Controls.Add(Me.btnHome)
        Me.paneldasarside.Controls.Add(Me.SidePanel)
        Me.paneldasarside.Controls.Add(Me.Label1)
        Me.paneldasarside.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.paneldasarside.Dock = System.Windows.Forms.DockStyle.Left
        Me.paneldasarside.Size = New System.Drawing.Size(170, 700)
        Me.paneldasarside.Name = "paneldasarside"
        Me.paneldasarside.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Size = New System.Drawing.Size(155, 30)
        Me.Label1.Text = "SELLEZO"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.White
        Me.SidePanel.Location = New System.Drawing.Point(0, 80)
        Me.SidePanel.Size = New System.Drawing.Size(6, 40)
        Me.SidePanel.Name = "SidePanel"
        Me.SidePanel.TabIndex = 2
        '
        'btnHome
        '
        Me.btnHome.Location = New System.Drawing.Point(10, 80)
        Me.btnHome.Size = New System.Drawing.Size(155, 40)
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHome.ForeColor = System.Drawing.Color.White
        Me.btnHome.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHome.Text = "Home"
        Me.btnHome.Name = "btnHome"
        Me.btnHome.TabIndex = 3
        '
        'btnRiwayat
        '
        Me.btnRiwayat.Location = New System.Drawing.Point(10, 130)
        Me.btnRiwayat.Size = New System.Drawing.Size(155, 40)
        Me.btnRiwayat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRiwayat.ForeColor = System.Drawing.Color.White
        Me.btnRiwayat.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRiwayat.Text = "Riwayat"
        Me.btnRiwayat.Name = "btnRiwayat"
        Me.btnRiwayat.TabIndex = 4
        '
        'btnPromo
        '
        Me.btnPromo.Location = New System.Drawing.Point(10, 180)
        Me.btnPromo.Size = New System.Drawing.Size(155, 40)
        Me.btnPromo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPromo.ForeColor = System.Drawing.Color.White
        Me.btnPromo.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPromo.Text = "Promo"
        Me.btnPromo.Name = "btnPromo"
        Me.btnPromo.TabIndex = 5
        '
        'btnBantuan
        '
        Me.btnBantuan.Location = New System.Drawing.Point(10, 230)
        Me.btnBantuan.Size = New System.Drawing.Size(155, 40)
        Me.btnBantuan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBantuan.ForeColor = System.Drawing.Color.White
        Me.btnBantuan.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBantuan.Text = "Bantuan"
        Me.btnBantuan.Name = "btnBantuan"
        Me.btnBantuan.TabIndex = 6
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(10, 280)
        Me.Button29.Size = New System.Drawing.Size(155, 40)
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Text = "Notifikasi"
        Me.Button29.Name = "Button29"
        Me.Button29.TabIndex = 7
        '
        'HEADER
        '
        Me.HEADER.Controls.Add(Me.Button27)
        Me.HEADER.Controls.Add(Me.Button28)
        Me.HEADER.Controls.Add(Me.Button30)
        Me.HEADER.Controls.Add(Me.Button20)
        Me.HEADER.Controls.Add(Me.Label9)
        Me.HEADER.Controls.Add(Me.txKoderess)
        Me.HEADER.Controls.Add(Me.Label17)
        Me.HEADER.Controls.Add(Me.txSaldoress)
        Me.HEADER.Controls.Add(Me.Label8)
        Me.HEADER.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.HEADER.Dock = System.Windows.Forms.DockStyle.Top
        Me.HEADER.Size = New System.Drawing.Size(1240, 60)
        Me.HEADER.Name = "HEADER"
        Me.HEADER.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 8)
        Me.Label8.Size = New System.Drawing.Size(180, 16)
        Me.Label8.Text = "Saldo"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 9
        '
        'txSaldoress
        '
        Me.txSaldoress.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txSaldoress.Location = New System.Drawing.Point(10, 28)
        Me.txSaldoress.ReadOnly = True
        Me.txSaldoress.Size = New System.Drawing.Size(180, 26)
        Me.txSaldoress.Name = "txSaldoress"
        Me.txSaldoress.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(200, 8)
        Me.Label17.Size = New System.Drawing.Size(180, 16)
        Me.Label17.Text = "Kode Reseller"
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 11
        '
        'txKoderess
        '
        Me.txKoderess.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKoderess.Location = New System.Drawing.Point(200, 28)
        Me.txKoderess.ReadOnly = True
        Me.txKoderess.Size = New System.Drawing.Size(180, 26)
        Me.txKoderess.Name = "txKoderess"
        Me.txKoderess.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(400, 28)
        Me.Label9.Size = New System.Drawing.Size(200, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(720, 14)
        Me.Button20.Size = New System.Drawing.Size(100, 32)
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Text = "Top Up"
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 14
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(825, 14)
        Me.Button30.Size = New System.Drawing.Size(100, 32)
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Text = "Profil"
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button30.Name = "Button30"
        Me.Button30.TabIndex = 15
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(975, 5)
        Me.Button28.Size = New System.Drawing.Size(40, 30)
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Text = "_"
        Me.Button28.Name = "Button28"
        Me.Button28.TabIndex = 16
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(1020, 5)
        Me.Button27.Size = New System.Drawing.Size(40, 30)
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Text = "X"
        Me.Button27.Name = "Button27"
        Me.Button27.TabIndex = 17
        '
        'Rightpanel
        '
        Me.Rightpanel.Controls.Add(Me.UserControl101)
        Me.Rightpanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Rightpanel.Size = New System.Drawing.Size(449, 640)
        Me.Rightpanel.Name = "Rightpanel"
        Me.Rightpanel.TabIndex = 18
        '
        'HEADERTRX
        '
        Me.HEADERTRX.Controls.Add(Me.Button4)
        Me.HEADERTRX.Controls.Add(Me.txHeadertrx)
        Me.HEADERTRX.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.HEADERTRX.Dock = System.Windows.Forms.DockStyle.Top
        Me.HEADERTRX.Size = New System.Drawing.Size(621, 45)
        Me.HEADERTRX.Name = "HEADERTRX"
        Me.HEADERTRX.TabIndex = 19
        '
        'txHeadertrx
        '
        Me.txHeadertrx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHeadertrx.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txHeadertrx.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHeadertrx.Location = New System.Drawing.Point(10, 10)
        Me.txHeadertrx.ReadOnly = True
        Me.txHeadertrx.Size = New System.Drawing.Size(400, 24)
        Me.txHeadertrx.Text = "HOME"
        Me.txHeadertrx.Name = "txHeadertrx"
        Me.txHeadertrx.TabIndex = 20
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(520, 7)
        Me.Button4.Size = New System.Drawing.Size(90, 30)
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Text = "Home"
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 21
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.slidepage12)
        Me.Panel23.Controls.Add(Me.slidepage11)
        Me.Panel23.Controls.Add(Me.slidepage10)
        Me.Panel23.Controls.Add(Me.slidepage9)
        Me.Panel23.Controls.Add(Me.slidepage8)
        Me.Panel23.Controls.Add(Me.slidepage7)
        Me.Panel23.Controls.Add(Me.slidepage6)
        Me.Panel23.Controls.Add(Me.slidepage5)
        Me.Panel23.Controls.Add(Me.slidepage4)
        Me.Panel23.Controls.Add(Me.slidepage3)
        Me.Panel23.Controls.Add(Me.slidepage2)
        Me.Panel23.Controls.Add(Me.slidepage1)
        Me.Panel23.Controls.Add(Me.PictureBox1)
        Me.Panel23.Location = New System.Drawing.Point(10, 10)
        Me.Panel23.Size = New System.Drawing.Size(600, 230)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.TabIndex = 22
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Size = New System.Drawing.Size(600, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabIndex = 23
        '
        'slidepage1
        '
        Me.slidepage1.BackColor = System.Drawing.Color.Silver
        Me.slidepage1.Location = New System.Drawing.Point(170, 210)
        Me.slidepage1.Size = New System.Drawing.Size(14, 14)
        Me.slidepage1.Visible = False
        Me.slidepage1.Name = "slidepage1"
        Me.slidepage1.TabIndex = 24
        '
        'slidepage2
        '
        Me.slidepage2.BackColor = System.Drawing.Color.Silver
        Me.slidepage2.Location = New System.Drawing.Point(192, 210)
        Me.slidepage2.Size = New System.Drawing.Size(14, 14)
        Me.slidepage2.Visible = False
        Me.slidepage2.Name = "slidepage2"
        Me.slidepage2.TabIndex = 25
        '
        'slidepage3
        '
        Me.slidepage3.BackColor = System.Drawing.Color.Silver
        Me.slidepage3.Location = New System.Drawing.Point(214, 210)
        Me.slidepage3.Size = New System.Drawing.Size(14, 14)
        Me.slidepage3.Visible = False
        Me.slidepage3.Name = "slidepage3"
        Me.slidepage3.TabIndex = 26
        '
        'slidepage4
        '
        Me.slidepage4.BackColor = System.Drawing.Color.Silver
        Me.slidepage4.Location = New System.Drawing.Point(236, 210)
        Me.slidepage4.Size = New System.Drawing.Size(14, 14)
        Me.slidepage4.Visible = False
        Me.slidepage4.Name = "slidepage4"
        Me.slidepage4.TabIndex = 27
        '
        'slidepage5
        '
        Me.slidepage5.BackColor = System.Drawing.Color.Silver
        Me.slidepage5.Location = New System.Drawing.Point(258, 210)
        Me.slidepage5.Size = New System.Drawing.Size(14, 14)
        Me.slidepage5.Visible = False
        Me.slidepage5.Name = "slidepage5"
        Me.slidepage5.TabIndex = 28
        '
        'slidepage6
        '
        Me.slidepage6.BackColor = System.Drawing.Color.Silver
        Me.slidepage6.Location = New System.Drawing.Point(280, 210)
        Me.slidepage6.Size = New System.Drawing.Size(14, 14)
        Me.slidepage6.Visible = False
        Me.slidepage6.Name = "slidepage6"
        Me.slidepage6.TabIndex = 29
        '
        'slidepage7
        '
        Me.slidepage7.BackColor = System.Drawing.Color.Silver
        Me.slidepage7.Location = New System.Drawing.Point(302, 210)
        Me.slidepage7.Size = New System.Drawing.Size(14, 14)
        Me.slidepage7.Visible = False
        Me.slidepage7.Name = "slidepage7"
        Me.slidepage7.TabIndex = 30
        '
        'slidepage8
        '
        Me.slidepage8.BackColor = System.Drawing.Color.Silver
        Me.slidepage8.Location = New System.Drawing.Point(324, 210)
        Me.slidepage8.Size = New System.Drawing.Size(14, 14)
        Me.slidepage8.Visible = False
        Me.slidepage8.Name = "slidepage8"
        Me.slidepage8.TabIndex = 31
        '
        'slidepage9
        '
        Me.slidepage9.BackColor = System.Drawing.Color.Silver
        Me.slidepage9.Location = New System.Drawing.Point(346, 210)
        Me.slidepage9.Size = New System.Drawing.Size(14, 14)
        Me.slidepage9.Visible = False
        Me.slidepage9.Name = "slidepage9"
        Me.slidepage9.TabIndex = 32
        '
        'slidepage10
        '
        Me.slidepage10.BackColor = System.Drawing.Color.Silver
        Me.slidepage10.Location = New System.Drawing.Point(368, 210)
        Me.slidepage10.Size = New System.Drawing.Size(14, 14)
        Me.slidepage10.Visible = False
        Me.slidepage10.Name = "slidepage10"
        Me.slidepage10.TabIndex = 33
        '
        'slidepage11
        '
        Me.slidepage11.BackColor = System.Drawing.Color.Silver
        Me.slidepage11.Location = New System.Drawing.Point(390, 210)
        Me.slidepage11.Size = New System.Drawing.Size(14, 14)
        Me.slidepage11.Visible = False
        Me.slidepage11.Name = "slidepage11"
        Me.slidepage11.TabIndex = 34
        '
        'slidepage12
        '
        Me.slidepage12.BackColor = System.Drawing.Color.Silver
        Me.slidepage12.Location = New System.Drawing.Point(412, 210)
        Me.slidepage12.Size = New System.Drawing.Size(14, 14)
        Me.slidepage12.Visible = False
        Me.slidepage12.Name = "slidepage12"
        Me.slidepage12.TabIndex = 35
        '
        'RunningText
        '
        Me.RunningText.Controls.Add(Me.Label5)
        Me.RunningText.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.RunningText.Location = New System.Drawing.Point(10, 245)
        Me.RunningText.Size = New System.Drawing.Size(600, 28)
        Me.RunningText.Name = "RunningText"
        Me.RunningText.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(600, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 37
        '
        'News1
        '
        Me.News1.Location = New System.Drawing.Point(10, 285)
        Me.News1.Name = "News1"
        Me.News1.TabIndex = 38
        '
        'News2
        '
        Me.News2.Location = New System.Drawing.Point(220, 285)
        Me.News2.Name = "News2"
        Me.News2.TabIndex = 39
        '
        'News3
        '
        Me.News3.Location = New System.Drawing.Point(430, 285)
        Me.News3.Name = "News3"
        Me.News3.TabIndex = 40
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(10, 432)
        Me.Button32.Size = New System.Drawing.Size(60, 30)
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Text = "<"
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button32.Name = "Button32"
        Me.Button32.TabIndex = 41
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(550, 432)
        Me.Button31.Size = New System.Drawing.Size(60, 30)
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Text = ">"
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button31.Name = "Button31"
        Me.Button31.TabIndex = 42
        '
        'cmbNewscontent
        '
        Me.cmbNewscontent.Location = New System.Drawing.Point(100, 432)
        Me.cmbNewscontent.Visible = False
        Me.cmbNewscontent.Name = "cmbNewscontent"
        Me.cmbNewscontent.TabIndex = 43
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.cmbPesan)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Size = New System.Drawing.Size(621, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 44
        '
        'cmbPesan
        '
        Me.cmbPesan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPesan.Location = New System.Drawing.Point(10, 12)
        Me.cmbPesan.Size = New System.Drawing.Size(200, 21)
        Me.cmbPesan.Items.AddRange(New Object() {"Inbox Transaksi", "Outbox Transaksi", "Inbox Notifikasi"})
        Me.cmbPesan.Name = "cmbPesan"
        Me.cmbPesan.TabIndex = 45
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(220, 8)
        Me.Button3.Size = New System.Drawing.Size(120, 30)
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Text = "Pilih Semua"
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 46
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(345, 8)
        Me.Button6.Size = New System.Drawing.Size(120, 30)
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Text = "Batal Pilih"
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 47
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(470, 8)
        Me.Button5.Size = New System.Drawing.Size(120, 30)
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Text = "Hapus"
        Me.Button5.BackColor = System.Drawing.Color.DarkRed
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 48
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 100)
        Me.Label2.Size = New System.Drawing.Size(600, 30)
        Me.Label2.Text = "Belum ada pesan"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 49
        '
        'HeaderHistory
        '
        Me.HeaderHistory.Controls.Add(Me.btnCariproduk)
        Me.HeaderHistory.Controls.Add(Me.tglakhirmutasi)
        Me.HeaderHistory.Controls.Add(Me.Label6)
        Me.HeaderHistory.Controls.Add(Me.tglawalmutasi)
        Me.HeaderHistory.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderHistory.Size = New System.Drawing.Size(621, 45)
        Me.HeaderHistory.Name = "HeaderHistory"
        Me.HeaderHistory.TabIndex = 50
        '
        'tglawalmutasi
        '
        Me.tglawalmutasi.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.tglawalmutasi.Location = New System.Drawing.Point(10, 12)
        Me.tglawalmutasi.Size = New System.Drawing.Size(130, 20)
        Me.tglawalmutasi.Name = "tglawalmutasi"
        Me.tglawalmutasi.TabIndex = 51
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(145, 15)
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.Text = "s/d"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 52
        '
        'tglakhirmutasi
        '
        Me.tglakhirmutasi.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.tglakhirmutasi.Location = New System.Drawing.Point(180, 12)
        Me.tglakhirmutasi.Size = New System.Drawing.Size(130, 20)
        Me.tglakhirmutasi.Name = "tglakhirmutasi"
        Me.tglakhirmutasi.TabIndex = 53
        '
        'btnCariproduk
        '
        Me.btnCariproduk.Location = New System.Drawing.Point(320, 8)
        Me.btnCariproduk.Size = New System.Drawing.Size(90, 30)
        Me.btnCariproduk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCariproduk.ForeColor = System.Drawing.Color.White
        Me.btnCariproduk.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCariproduk.Text = "Cari"
        Me.btnCariproduk.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnCariproduk.Name = "btnCariproduk"
        Me.btnCariproduk.TabIndex = 54
        '
        'btnTransaksihist
        '
        Me.btnTransaksihist.Location = New System.Drawing.Point(20, 20)
        Me.btnTransaksihist.Size = New System.Drawing.Size(300, 45)
        Me.btnTransaksihist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransaksihist.ForeColor = System.Drawing.Color.White
        Me.btnTransaksihist.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransaksihist.Text = "Riwayat Transaksi"
        Me.btnTransaksihist.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnTransaksihist.Name = "btnTransaksihist"
        Me.btnTransaksihist.TabIndex = 55
        '
        'btnHisttransfersal
        '
        Me.btnHisttransfersal.Location = New System.Drawing.Point(20, 75)
        Me.btnHisttransfersal.Size = New System.Drawing.Size(300, 45)
        Me.btnHisttransfersal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHisttransfersal.ForeColor = System.Drawing.Color.White
        Me.btnHisttransfersal.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHisttransfersal.Text = "Mutasi Transfer Saldo"
        Me.btnHisttransfersal.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnHisttransfersal.Name = "btnHisttransfersal"
        Me.btnHisttransfersal.TabIndex = 56
        '
        'btnMutsaldo
        '
        Me.btnMutsaldo.Location = New System.Drawing.Point(20, 130)
        Me.btnMutsaldo.Size = New System.Drawing.Size(300, 45)
        Me.btnMutsaldo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMutsaldo.ForeColor = System.Drawing.Color.White
        Me.btnMutsaldo.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMutsaldo.Text = "Mutasi Saldo"
        Me.btnMutsaldo.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnMutsaldo.Name = "btnMutsaldo"
        Me.btnMutsaldo.TabIndex = 57
        '
        'txHalamandatanotif
        '
        Me.txHalamandatanotif.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHalamandatanotif.Location = New System.Drawing.Point(10, 100)
        Me.txHalamandatanotif.ReadOnly = True
        Me.txHalamandatanotif.Size = New System.Drawing.Size(600, 20)
        Me.txHalamandatanotif.Text = "Tidak ada data pada tanggal tersebut"
        Me.txHalamandatanotif.Name = "txHalamandatanotif"
        Me.txHalamandatanotif.TabIndex = 58
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(20, 20)
        Me.Button12.Size = New System.Drawing.Size(300, 45)
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Text = "Voucher"
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 59
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(20, 75)
        Me.Button14.Size = New System.Drawing.Size(300, 45)
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Text = "Flash Sale"
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 60
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(20, 20)
        Me.Button22.Size = New System.Drawing.Size(250, 40)
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Text = "Chat CS 1"
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button22.Name = "Button22"
        Me.Button22.TabIndex = 61
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(20, 70)
        Me.Button23.Size = New System.Drawing.Size(250, 40)
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Text = "Chat CS 2"
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button23.Name = "Button23"
        Me.Button23.TabIndex = 62
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(20, 120)
        Me.Button24.Size = New System.Drawing.Size(250, 40)
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Text = "Chat CS 3"
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button24.Name = "Button24"
        Me.Button24.TabIndex = 63
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(20, 170)
        Me.Button25.Size = New System.Drawing.Size(250, 40)
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Text = "Chat CS 4"
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button25.Name = "Button25"
        Me.Button25.TabIndex = 64
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(20, 220)
        Me.Button26.Size = New System.Drawing.Size(250, 40)
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Text = "Chat CS 5"
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button26.Name = "Button26"
        Me.Button26.TabIndex = 65
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(300, 20)
        Me.Button21.Size = New System.Drawing.Size(250, 40)
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Text = "Facebook"
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button21.Name = "Button21"
        Me.Button21.TabIndex = 66
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(300, 70)
        Me.Button19.Size = New System.Drawing.Size(250, 40)
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Text = "Instagram"
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 67
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(300, 120)
        Me.Button16.Size = New System.Drawing.Size(250, 40)
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Text = "Linktree"
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 68
        '
        'TmSlider
        '
        Me.TmSlider.Interval = 3000
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'UserControl101
        '
        Me.UserControl101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl101.Name = "UserControl101"
        Me.UserControl101.TabIndex = 69
        '
        'utama
        '
        Me.utama.Controls.Add(Me.Transaksi)
        Me.utama.Controls.Add(Me.Bantuan)
        Me.utama.Controls.Add(Me.Promo)
        Me.utama.Controls.Add(Me.History)
        Me.utama.Controls.Add(Me.Notify)
        Me.utama.Controls.Add(Me.Home)
        Me.utama.Controls.Add(Me.HEADERTRX)
        Me.utama.BackColor = System.Drawing.Color.White
        Me.utama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utama.Name = "utama"
        Me.utama.TabIndex = 70
        '
        'Home
        '
        Me.Home.Controls.Add(Me.cmbNewscontent)
        Me.Home.Controls.Add(Me.Button31)
        Me.Home.Controls.Add(Me.Button32)
        Me.Home.Controls.Add(Me.News3)
        Me.Home.Controls.Add(Me.News2)
        Me.Home.Controls.Add(Me.News1)
        Me.Home.Controls.Add(Me.RunningText)
        Me.Home.Controls.Add(Me.Panel23)
        Me.Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Home.Name = "Home"
        Me.Home.TabIndex = 71
        '
        'Notify
        '
        Me.Notify.Controls.Add(Me.halamannotifkosong)
        Me.Notify.Controls.Add(Me.datanotif)
        Me.Notify.Controls.Add(Me.Panel3)
        Me.Notify.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Notify.Visible = False
        Me.Notify.Name = "Notify"
        Me.Notify.TabIndex = 72
        '
        'datanotif
        '
        Me.datanotif.AutoScroll = True
        Me.datanotif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datanotif.Name = "datanotif"
        Me.datanotif.TabIndex = 73
        '
        'halamannotifkosong
        '
        Me.halamannotifkosong.Controls.Add(Me.Label2)
        Me.halamannotifkosong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.halamannotifkosong.Visible = False
        Me.halamannotifkosong.Name = "halamannotifkosong"
        Me.halamannotifkosong.TabIndex = 74
        '
        'History
        '
        Me.History.Controls.Add(Me.HistoriTransaksi)
        Me.History.Controls.Add(Me.MenuHistori)
        Me.History.Controls.Add(Me.HeaderHistory)
        Me.History.Dock = System.Windows.Forms.DockStyle.Fill
        Me.History.Visible = False
        Me.History.Name = "History"
        Me.History.TabIndex = 75
        '
        'MenuHistori
        '
        Me.MenuHistori.Controls.Add(Me.btnMutsaldo)
        Me.MenuHistori.Controls.Add(Me.btnHisttransfersal)
        Me.MenuHistori.Controls.Add(Me.btnTransaksihist)
        Me.MenuHistori.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuHistori.Name = "MenuHistori"
        Me.MenuHistori.TabIndex = 76
        '
        'HistoriTransaksi
        '
        Me.HistoriTransaksi.Controls.Add(Me.Halamanhistorydatanotif)
        Me.HistoriTransaksi.Controls.Add(Me.HalamanHistoryTransaksi)
        Me.HistoriTransaksi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HistoriTransaksi.Visible = False
        Me.HistoriTransaksi.Name = "HistoriTransaksi"
        Me.HistoriTransaksi.TabIndex = 77
        '
        'HalamanHistoryTransaksi
        '
        Me.HalamanHistoryTransaksi.AutoScroll = True
        Me.HalamanHistoryTransaksi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanHistoryTransaksi.Name = "HalamanHistoryTransaksi"
        Me.HalamanHistoryTransaksi.TabIndex = 78
        '
        'Halamanhistorydatanotif
        '
        Me.Halamanhistorydatanotif.Controls.Add(Me.txHalamandatanotif)
        Me.Halamanhistorydatanotif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamanhistorydatanotif.Visible = False
        Me.Halamanhistorydatanotif.Name = "Halamanhistorydatanotif"
        Me.Halamanhistorydatanotif.TabIndex = 79
        '
        'Promo
        '
        Me.Promo.Controls.Add(Me.MenuVoucher)
        Me.Promo.Controls.Add(Me.MenuPromo)
        Me.Promo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Promo.Visible = False
        Me.Promo.Name = "Promo"
        Me.Promo.TabIndex = 80
        '
        'MenuPromo
        '
        Me.MenuPromo.Controls.Add(Me.Button14)
        Me.MenuPromo.Controls.Add(Me.Button12)
        Me.MenuPromo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuPromo.Name = "MenuPromo"
        Me.MenuPromo.TabIndex = 81
        '
        'MenuVoucher
        '
        Me.MenuVoucher.Controls.Add(Me.daftarvoucher)
        Me.MenuVoucher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuVoucher.Visible = False
        Me.MenuVoucher.Name = "MenuVoucher"
        Me.MenuVoucher.TabIndex = 82
        '
        'daftarvoucher
        '
        Me.daftarvoucher.AutoScroll = True
        Me.daftarvoucher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daftarvoucher.Name = "daftarvoucher"
        Me.daftarvoucher.TabIndex = 83
        '
        'Bantuan
        '
        Me.Bantuan.Controls.Add(Me.halamanchat)
        Me.Bantuan.Controls.Add(Me.Menubantuan)
        Me.Bantuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bantuan.Visible = False
        Me.Bantuan.Name = "Bantuan"
        Me.Bantuan.TabIndex = 84
        '
        'Menubantuan
        '
        Me.Menubantuan.Controls.Add(Me.Button16)
        Me.Menubantuan.Controls.Add(Me.Button19)
        Me.Menubantuan.Controls.Add(Me.Button21)
        Me.Menubantuan.Controls.Add(Me.Button26)
        Me.Menubantuan.Controls.Add(Me.Button25)
        Me.Menubantuan.Controls.Add(Me.Button24)
        Me.Menubantuan.Controls.Add(Me.Button23)
        Me.Menubantuan.Controls.Add(Me.Button22)
        Me.Menubantuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Menubantuan.Name = "Menubantuan"
        Me.Menubantuan.TabIndex = 85
        '
        'halamanchat
        '
        Me.halamanchat.Controls.Add(Me.webchat)
        Me.halamanchat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.halamanchat.Visible = False
        Me.halamanchat.Name = "halamanchat"
        Me.halamanchat.TabIndex = 86
        '
        'webchat
        '
        Me.webchat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webchat.Name = "webchat"
        Me.webchat.TabIndex = 87
        '
        'Transaksi
        '
        Me.Transaksi.Controls.Add(Me.Transaksipromo)
        Me.Transaksi.Controls.Add(Me.TransaksiPostpaid)
        Me.Transaksi.Controls.Add(Me.Transaksiprepaid)
        Me.Transaksi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transaksi.Visible = False
        Me.Transaksi.Name = "Transaksi"
        Me.Transaksi.TabIndex = 88
        '
        'Transaksiprepaid
        '
        Me.Transaksiprepaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transaksiprepaid.Name = "Transaksiprepaid"
        Me.Transaksiprepaid.TabIndex = 89
        '
        'TransaksiPostpaid
        '
        Me.TransaksiPostpaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransaksiPostpaid.Visible = False
        Me.TransaksiPostpaid.Name = "TransaksiPostpaid"
        Me.TransaksiPostpaid.TabIndex = 90
        '
        'Transaksipromo
        '
        Me.Transaksipromo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transaksipromo.Visible = False
        Me.Transaksipromo.Name = "Transaksipromo"
        Me.Transaksipromo.TabIndex = 91
        '
        'transaksiFix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1240, 700)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sellezo"
        Me.Controls.Add(Me.utama)
        Me.Controls.Add(Me.Rightpanel)
        Me.Controls.Add(Me.HEADER)
        Me.Controls.Add(Me.paneldasarside)
        Me.Name = "transaksiFix"
        Me.Transaksi.ResumeLayout(False)
        Me.halamanchat.ResumeLayout(False)
        Me.Menubantuan.ResumeLayout(False)
        Me.Bantuan.ResumeLayout(False)
        Me.daftarvoucher.ResumeLayout(False)
        Me.MenuVoucher.ResumeLayout(False)
        Me.MenuPromo.ResumeLayout(False)
        Me.Promo.ResumeLayout(False)
        Me.Halamanhistorydatanotif.ResumeLayout(False)
        Me.HalamanHistoryTransaksi.ResumeLayout(False)
        Me.HistoriTransaksi.ResumeLayout(False)
        Me.MenuHistori.ResumeLayout(False)
        Me.History.ResumeLayout(False)
        Me.halamannotifkosong.ResumeLayout(False)
        Me.datanotif.ResumeLayout(False)
        Me.Notify.ResumeLayout(False)
        Me.Home.ResumeLayout(False)
        Me.utama.ResumeLayout(False)
        Me.HeaderHistory.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.RunningText.ResumeLayout(False)
        Me.slidepage12.ResumeLayout(False)
        Me.slidepage11.ResumeLayout(False)
        Me.slidepage10.ResumeLayout(False)
        Me.slidepage9.ResumeLayout(False)
        Me.slidepage8.ResumeLayout(False)
        Me.slidepage7.ResumeLayout(False)
        Me.slidepage6.ResumeLayout(False)
        Me.slidepage5.ResumeLayout(False)
        Me.slidepage4.ResumeLayout(False)
        Me.slidepage3.ResumeLayout(False)
        Me.slidepage2.ResumeLayout(False)
        Me.slidepage1.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.HEADERTRX.ResumeLayout(False)
        Me.Rightpanel.ResumeLayout(False)
        Me.HEADER.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        Me.paneldasarside.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


    Private WithEvents paneldasarside As Panel
    Private WithEvents SidePanel As Panel
    Private WithEvents btnBantuan As Button
    Private WithEvents btnPromo As Button
    Friend WithEvents HEADER As Panel
    Friend WithEvents Rightpanel As Panel
    Friend WithEvents Panel14 As Panel
    Private WithEvents Button20 As Button
    Friend WithEvents utama As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel12 As Panel
    Private WithEvents Button29 As Button
    Private WithEvents Button30 As Button
    Private WithEvents Button28 As Button
    Friend WithEvents Panel19 As Panel
    Private WithEvents Button27 As Button
    Friend WithEvents slidepage1 As Panel
    Friend WithEvents slidepage4 As Panel
    Friend WithEvents slidepage3 As Panel
    Friend WithEvents slidepage2 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents TmSlider As System.Windows.Forms.Timer
    Public WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents RunningText As Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents Button32 As Button
    Private WithEvents Button31 As Button
    Friend WithEvents Home As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Notify As Panel
    Friend WithEvents datanotif As FlowLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TRANSAKSI1 As Panel
    Friend WithEvents DINAMIKPANELMAIN As Panel
    Friend WithEvents HEADERTRX As Panel
    Friend WithEvents txHeadertrx As TextBox
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel9 As Panel
    Private WithEvents Button4 As Button
    Friend WithEvents TRX As Panel
    Friend WithEvents Transaksi As Panel
    Friend WithEvents txSaldoress As TextBox
    Friend WithEvents txKoderess As TextBox
    Friend WithEvents History As Panel
    Friend WithEvents MenuHistori As Panel
    Friend WithEvents HistoriTransaksi As Panel
    Friend WithEvents HalamanHistoryTransaksi As FlowLayoutPanel
    Friend WithEvents HeaderHistory As Panel
    Friend WithEvents ISI As Panel
    Friend WithEvents Bantuan As Panel
    Friend WithEvents Menubantuan As Panel
    Private WithEvents Button22 As Button
    Private WithEvents Button23 As Button
    Private WithEvents Button24 As Button
    Private WithEvents Button25 As Button
    Friend WithEvents Promo As Panel
    Friend WithEvents MenuPromo As Panel
    Private WithEvents Button12 As Button
    Private WithEvents Button14 As Button
    Friend WithEvents Halamanhistorydatanotif As Panel
    Friend WithEvents txHalamandatanotif As TextBox
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents tglakhirmutasi As DateTimePicker
    Friend WithEvents tglawalmutasi As DateTimePicker
    Public WithEvents btnMuttukarkoin As Button
    Public WithEvents btnMutsaldo As Button
End Class
