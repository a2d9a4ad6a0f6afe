<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loginFix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(loginFix))
        Me.header = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.nameForm = New System.Windows.Forms.Label()
        Me.minimizeIcon = New System.Windows.Forms.Panel()
        Me.CloseIcon = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.footer = New System.Windows.Forms.Panel()
        Me.login = New System.Windows.Forms.Panel()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txPass = New mainForm.Aktextbox()
        Me.txUser = New mainForm.Aktextbox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pilihanotp = New System.Windows.Forms.Panel()
        Me.btnSMS = New System.Windows.Forms.Button()
        Me.btnWhatsapp = New System.Windows.Forms.Button()
        Me.idOtp = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.daftar = New System.Windows.Forms.Panel()
        Me.btnDaftar = New System.Windows.Forms.Button()
        Me.txUlangi = New mainForm.Aktextbox()
        Me.txPin = New mainForm.Aktextbox()
        Me.txHape = New mainForm.Aktextbox()
        Me.txAlamat = New mainForm.Aktextbox()
        Me.txUsaha = New mainForm.Aktextbox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.verifOTP = New System.Windows.Forms.Panel()
        Me.btnKonfirmasiotp = New System.Windows.Forms.Button()
        Me.txOtp = New mainForm.Aktextbox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.header.SuspendLayout()
        Me.login.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pilihanotp.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.daftar.SuspendLayout()
        Me.verifOTP.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'header
        '
        Me.header.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.header.Controls.Add(Me.Panel2)
        Me.header.Controls.Add(Me.nameForm)
        Me.header.Controls.Add(Me.minimizeIcon)
        Me.header.Controls.Add(Me.CloseIcon)
        Me.header.Dock = System.Windows.Forms.DockStyle.Top
        Me.header.Location = New System.Drawing.Point(0, 0)
        Me.header.Name = "header"
        Me.header.Size = New System.Drawing.Size(381, 28)
        Me.header.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Rectangle3
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(23, 28)
        Me.Panel2.TabIndex = 5
        '
        'nameForm
        '
        Me.nameForm.AutoSize = True
        Me.nameForm.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameForm.ForeColor = System.Drawing.Color.DimGray
        Me.nameForm.Location = New System.Drawing.Point(27, 5)
        Me.nameForm.Name = "nameForm"
        Me.nameForm.Size = New System.Drawing.Size(47, 17)
        Me.nameForm.TabIndex = 4
        Me.nameForm.Text = "Login "
        '
        'minimizeIcon
        '
        Me.minimizeIcon.BackgroundImage = My.Resources.Resources.icons8_minimize_window_48
        Me.minimizeIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.minimizeIcon.Dock = System.Windows.Forms.DockStyle.Right
        Me.minimizeIcon.Location = New System.Drawing.Point(333, 0)
        Me.minimizeIcon.Name = "minimizeIcon"
        Me.minimizeIcon.Size = New System.Drawing.Size(23, 28)
        Me.minimizeIcon.TabIndex = 2
        '
        'CloseIcon
        '
        Me.CloseIcon.BackgroundImage = My.Resources.Resources.icons8_close_pane_96
        Me.CloseIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseIcon.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseIcon.Location = New System.Drawing.Point(356, 0)
        Me.CloseIcon.Name = "CloseIcon"
        Me.CloseIcon.Size = New System.Drawing.Size(25, 28)
        Me.CloseIcon.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(120, 406)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(139, 17)
        Me.LinkLabel1.TabIndex = 65
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Belum punya akun ?"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(151, 433)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(64, 17)
        Me.LinkLabel2.TabIndex = 66
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Lupa pin"
        '
        'footer
        '
        Me.footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.footer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.footer.Location = New System.Drawing.Point(0, 523)
        Me.footer.Name = "footer"
        Me.footer.Size = New System.Drawing.Size(381, 5)
        Me.footer.TabIndex = 10
        '
        'login
        '
        Me.login.Controls.Add(Me.btnLogin)
        Me.login.Controls.Add(Me.Panel5)
        Me.login.Controls.Add(Me.Panel4)
        Me.login.Controls.Add(Me.txPass)
        Me.login.Controls.Add(Me.txUser)
        Me.login.Controls.Add(Me.PictureBox3)
        Me.login.Controls.Add(Me.LinkLabel2)
        Me.login.Controls.Add(Me.LinkLabel1)
        Me.login.Dock = System.Windows.Forms.DockStyle.Fill
        Me.login.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.login.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.login.Location = New System.Drawing.Point(0, 28)
        Me.login.Name = "login"
        Me.login.Size = New System.Drawing.Size(381, 495)
        Me.login.TabIndex = 67
        '
        'btnLogin
        '
        Me.btnLogin.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.btnLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLogin.FlatAppearance.BorderSize = 0
        Me.btnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogin.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin.ForeColor = System.Drawing.Color.Black
        Me.btnLogin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLogin.Location = New System.Drawing.Point(117, 345)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(142, 37)
        Me.btnLogin.TabIndex = 74
        Me.btnLogin.Text = "Masuk"
        Me.btnLogin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.icons8_key_100
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Location = New System.Drawing.Point(331, 285)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(26, 24)
        Me.Panel5.TabIndex = 71
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.icons8_user_100
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(331, 217)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(26, 26)
        Me.Panel4.TabIndex = 70
        '
        'txPass
        '
        Me.txPass.BackgroundImage = CType(resources.GetObject("txPass.BackgroundImage"), System.Drawing.Image)
        Me.txPass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txPass.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPass.Location = New System.Drawing.Point(39, 282)
        Me.txPass.Margin = New System.Windows.Forms.Padding(4)
        Me.txPass.Name = "txPass"
        Me.txPass.Padding = New System.Windows.Forms.Padding(5)
        Me.txPass.Size = New System.Drawing.Size(287, 30)
        Me.txPass.TabIndex = 68
        Me.txPass.textbox = Nothing
        '
        'txUser
        '
        Me.txUser.BackgroundImage = CType(resources.GetObject("txUser.BackgroundImage"), System.Drawing.Image)
        Me.txUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txUser.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txUser.Location = New System.Drawing.Point(39, 215)
        Me.txUser.Margin = New System.Windows.Forms.Padding(4)
        Me.txUser.Name = "txUser"
        Me.txUser.Padding = New System.Windows.Forms.Padding(5)
        Me.txUser.Size = New System.Drawing.Size(287, 30)
        Me.txUser.TabIndex = 67
        Me.txUser.textbox = Nothing
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Rectangle
        Me.PictureBox3.Location = New System.Drawing.Point(77, 76)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(222, 106)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 64
        Me.PictureBox3.TabStop = False
        '
        'pilihanotp
        '
        Me.pilihanotp.Controls.Add(Me.btnSMS)
        Me.pilihanotp.Controls.Add(Me.btnWhatsapp)
        Me.pilihanotp.Controls.Add(Me.idOtp)
        Me.pilihanotp.Controls.Add(Me.PictureBox1)
        Me.pilihanotp.Controls.Add(Me.Label2)
        Me.pilihanotp.Controls.Add(Me.Label1)
        Me.pilihanotp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pilihanotp.Location = New System.Drawing.Point(0, 28)
        Me.pilihanotp.Name = "pilihanotp"
        Me.pilihanotp.Size = New System.Drawing.Size(381, 495)
        Me.pilihanotp.TabIndex = 68
        Me.pilihanotp.Visible = False
        '
        'btnSMS
        '
        Me.btnSMS.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.btnSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSMS.FlatAppearance.BorderSize = 0
        Me.btnSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMS.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMS.ForeColor = System.Drawing.Color.Black
        Me.btnSMS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMS.Location = New System.Drawing.Point(117, 378)
        Me.btnSMS.Name = "btnSMS"
        Me.btnSMS.Size = New System.Drawing.Size(142, 45)
        Me.btnSMS.TabIndex = 76
        Me.btnSMS.Text = "SMS"
        Me.btnSMS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSMS.UseVisualStyleBackColor = True
        '
        'btnWhatsapp
        '
        Me.btnWhatsapp.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.btnWhatsapp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWhatsapp.FlatAppearance.BorderSize = 0
        Me.btnWhatsapp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWhatsapp.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWhatsapp.ForeColor = System.Drawing.Color.Black
        Me.btnWhatsapp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWhatsapp.Location = New System.Drawing.Point(117, 273)
        Me.btnWhatsapp.Name = "btnWhatsapp"
        Me.btnWhatsapp.Size = New System.Drawing.Size(142, 45)
        Me.btnWhatsapp.TabIndex = 75
        Me.btnWhatsapp.Text = "WHATSAPP"
        Me.btnWhatsapp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnWhatsapp.UseVisualStyleBackColor = True
        '
        'idOtp
        '
        Me.idOtp.Location = New System.Drawing.Point(124, 27)
        Me.idOtp.Name = "idOtp"
        Me.idOtp.Size = New System.Drawing.Size(100, 20)
        Me.idOtp.TabIndex = 72
        Me.idOtp.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Rectangle
        Me.PictureBox1.Location = New System.Drawing.Point(80, 68)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(222, 106)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(167, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "atau"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(47, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Silahkan pilih metode pengiriman OTP anda"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(45, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Nama usaha"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Silver
        Me.TextBox1.Location = New System.Drawing.Point(49, 43)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(283, 19)
        Me.TextBox1.TabIndex = 63
        Me.TextBox1.Text = "Masukan nama usaha anda"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(45, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Alamat"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Silver
        Me.TextBox2.Location = New System.Drawing.Point(49, 114)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(283, 19)
        Me.TextBox2.TabIndex = 67
        Me.TextBox2.Text = "Masukan alamat anda"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Silver
        Me.TextBox3.Location = New System.Drawing.Point(49, 184)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(283, 19)
        Me.TextBox3.TabIndex = 71
        Me.TextBox3.Text = "Masukan nomor HP anda"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(44, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "PIN"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(44, 303)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 15)
        Me.Label6.TabIndex = 78
        Me.Label6.Text = "Ulangi PIN anda"
        '
        'daftar
        '
        Me.daftar.Controls.Add(Me.btnDaftar)
        Me.daftar.Controls.Add(Me.txUlangi)
        Me.daftar.Controls.Add(Me.txPin)
        Me.daftar.Controls.Add(Me.txHape)
        Me.daftar.Controls.Add(Me.txAlamat)
        Me.daftar.Controls.Add(Me.txUsaha)
        Me.daftar.Controls.Add(Me.Label8)
        Me.daftar.Controls.Add(Me.Label10)
        Me.daftar.Controls.Add(Me.Label11)
        Me.daftar.Controls.Add(Me.LinkLabel3)
        Me.daftar.Controls.Add(Me.LinkLabel4)
        Me.daftar.Controls.Add(Me.Label6)
        Me.daftar.Controls.Add(Me.Label7)
        Me.daftar.Controls.Add(Me.TextBox3)
        Me.daftar.Controls.Add(Me.TextBox2)
        Me.daftar.Controls.Add(Me.Label3)
        Me.daftar.Controls.Add(Me.TextBox1)
        Me.daftar.Controls.Add(Me.Label4)
        Me.daftar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.daftar.Location = New System.Drawing.Point(0, 28)
        Me.daftar.Name = "daftar"
        Me.daftar.Size = New System.Drawing.Size(381, 495)
        Me.daftar.TabIndex = 69
        Me.daftar.Visible = False
        '
        'btnDaftar
        '
        Me.btnDaftar.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.btnDaftar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDaftar.FlatAppearance.BorderSize = 0
        Me.btnDaftar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDaftar.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDaftar.ForeColor = System.Drawing.Color.Black
        Me.btnDaftar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDaftar.Location = New System.Drawing.Point(117, 358)
        Me.btnDaftar.Name = "btnDaftar"
        Me.btnDaftar.Size = New System.Drawing.Size(142, 45)
        Me.btnDaftar.TabIndex = 91
        Me.btnDaftar.Text = "Daftar"
        Me.btnDaftar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDaftar.UseVisualStyleBackColor = True
        '
        'txUlangi
        '
        Me.txUlangi.BackgroundImage = CType(resources.GetObject("txUlangi.BackgroundImage"), System.Drawing.Image)
        Me.txUlangi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txUlangi.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txUlangi.Location = New System.Drawing.Point(47, 300)
        Me.txUlangi.Margin = New System.Windows.Forms.Padding(4)
        Me.txUlangi.Name = "txUlangi"
        Me.txUlangi.Padding = New System.Windows.Forms.Padding(5)
        Me.txUlangi.Size = New System.Drawing.Size(285, 30)
        Me.txUlangi.TabIndex = 89
        Me.txUlangi.textbox = Nothing
        '
        'txPin
        '
        Me.txPin.BackgroundImage = CType(resources.GetObject("txPin.BackgroundImage"), System.Drawing.Image)
        Me.txPin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txPin.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPin.Location = New System.Drawing.Point(47, 234)
        Me.txPin.Margin = New System.Windows.Forms.Padding(4)
        Me.txPin.Name = "txPin"
        Me.txPin.Padding = New System.Windows.Forms.Padding(5)
        Me.txPin.Size = New System.Drawing.Size(285, 30)
        Me.txPin.TabIndex = 88
        Me.txPin.textbox = Nothing
        '
        'txHape
        '
        Me.txHape.BackgroundImage = CType(resources.GetObject("txHape.BackgroundImage"), System.Drawing.Image)
        Me.txHape.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txHape.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHape.Location = New System.Drawing.Point(48, 173)
        Me.txHape.Margin = New System.Windows.Forms.Padding(4)
        Me.txHape.Name = "txHape"
        Me.txHape.Padding = New System.Windows.Forms.Padding(5)
        Me.txHape.Size = New System.Drawing.Size(285, 30)
        Me.txHape.TabIndex = 87
        Me.txHape.textbox = Nothing
        '
        'txAlamat
        '
        Me.txAlamat.BackgroundImage = CType(resources.GetObject("txAlamat.BackgroundImage"), System.Drawing.Image)
        Me.txAlamat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txAlamat.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAlamat.Location = New System.Drawing.Point(48, 110)
        Me.txAlamat.Margin = New System.Windows.Forms.Padding(4)
        Me.txAlamat.Name = "txAlamat"
        Me.txAlamat.Padding = New System.Windows.Forms.Padding(5)
        Me.txAlamat.Size = New System.Drawing.Size(285, 30)
        Me.txAlamat.TabIndex = 86
        Me.txAlamat.textbox = Nothing
        '
        'txUsaha
        '
        Me.txUsaha.BackgroundImage = CType(resources.GetObject("txUsaha.BackgroundImage"), System.Drawing.Image)
        Me.txUsaha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txUsaha.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txUsaha.Location = New System.Drawing.Point(48, 43)
        Me.txUsaha.Margin = New System.Windows.Forms.Padding(4)
        Me.txUsaha.Name = "txUsaha"
        Me.txUsaha.Padding = New System.Windows.Forms.Padding(5)
        Me.txUsaha.Size = New System.Drawing.Size(285, 30)
        Me.txUsaha.TabIndex = 85
        Me.txUsaha.textbox = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(44, 274)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 15)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Ulangi PIN anda"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(44, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 15)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "PIN"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(45, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 15)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Nomor handphone"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(151, 445)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(43, 17)
        Me.LinkLabel3.TabIndex = 84
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Login"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(120, 419)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel4.TabIndex = 83
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Butuh bantuan ?"
        '
        'verifOTP
        '
        Me.verifOTP.Controls.Add(Me.btnKonfirmasiotp)
        Me.verifOTP.Controls.Add(Me.txOtp)
        Me.verifOTP.Controls.Add(Me.PictureBox2)
        Me.verifOTP.Controls.Add(Me.Label9)
        Me.verifOTP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.verifOTP.Location = New System.Drawing.Point(0, 28)
        Me.verifOTP.Name = "verifOTP"
        Me.verifOTP.Size = New System.Drawing.Size(381, 495)
        Me.verifOTP.TabIndex = 70
        Me.verifOTP.Visible = False
        '
        'btnKonfirmasiotp
        '
        Me.btnKonfirmasiotp.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.btnKonfirmasiotp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnKonfirmasiotp.FlatAppearance.BorderSize = 0
        Me.btnKonfirmasiotp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKonfirmasiotp.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKonfirmasiotp.ForeColor = System.Drawing.Color.Black
        Me.btnKonfirmasiotp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKonfirmasiotp.Location = New System.Drawing.Point(124, 358)
        Me.btnKonfirmasiotp.Name = "btnKonfirmasiotp"
        Me.btnKonfirmasiotp.Size = New System.Drawing.Size(119, 37)
        Me.btnKonfirmasiotp.TabIndex = 92
        Me.btnKonfirmasiotp.Text = "Konfirmasi"
        Me.btnKonfirmasiotp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnKonfirmasiotp.UseVisualStyleBackColor = True
        '
        'txOtp
        '
        Me.txOtp.BackgroundImage = CType(resources.GetObject("txOtp.BackgroundImage"), System.Drawing.Image)
        Me.txOtp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txOtp.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txOtp.Location = New System.Drawing.Point(80, 262)
        Me.txOtp.Margin = New System.Windows.Forms.Padding(10)
        Me.txOtp.Name = "txOtp"
        Me.txOtp.Padding = New System.Windows.Forms.Padding(13, 12, 13, 12)
        Me.txOtp.Size = New System.Drawing.Size(212, 62)
        Me.txOtp.TabIndex = 78
        Me.txOtp.textbox = Nothing
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Rectangle
        Me.PictureBox2.Location = New System.Drawing.Point(77, 76)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(222, 106)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 77
        Me.PictureBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(40, 221)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(291, 15)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Masukan kode OTP yang telah kami kirimkan"
        '
        'loginFix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(381, 528)
        Me.Controls.Add(Me.login)
        Me.Controls.Add(Me.pilihanotp)
        Me.Controls.Add(Me.verifOTP)
        Me.Controls.Add(Me.daftar)
        Me.Controls.Add(Me.header)
        Me.Controls.Add(Me.footer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(381, 528)
        Me.MinimumSize = New System.Drawing.Size(381, 528)
        Me.Name = "loginFix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "loginFix"
        Me.header.ResumeLayout(False)
        Me.header.PerformLayout()
        Me.login.ResumeLayout(False)
        Me.login.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pilihanotp.ResumeLayout(False)
        Me.pilihanotp.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.daftar.ResumeLayout(False)
        Me.daftar.PerformLayout()
        Me.verifOTP.ResumeLayout(False)
        Me.verifOTP.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents header As Panel
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents CloseIcon As Panel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents footer As Panel
    Friend WithEvents nameForm As Label
    Friend WithEvents login As Panel
    Friend WithEvents minimizeIcon As Panel
    Friend WithEvents pilihanotp As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents daftar As Panel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents verifOTP As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents txPass As Aktextbox
    Friend WithEvents txUser As Aktextbox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txOtp As Aktextbox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents txUlangi As Aktextbox
    Friend WithEvents txPin As Aktextbox
    Friend WithEvents txHape As Aktextbox
    Friend WithEvents txAlamat As Aktextbox
    Friend WithEvents txUsaha As Aktextbox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents idOtp As TextBox
    Private WithEvents btnLogin As Button
    Private WithEvents btnSMS As Button
    Private WithEvents btnWhatsapp As Button
    Private WithEvents btnDaftar As Button
    Private WithEvents btnKonfirmasiotp As Button
End Class
