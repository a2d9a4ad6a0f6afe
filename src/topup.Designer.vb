<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class topup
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(topup))
        Me.Halamantiket = New System.Windows.Forms.Panel()
        Me.Halamantampungtiket = New System.Windows.Forms.Panel()
        Me.HalamanresponQRIS = New System.Windows.Forms.Panel()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.HalamanResponseIndomaret = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txreffindo = New System.Windows.Forms.TextBox()
        Me.btnJam2 = New System.Windows.Forms.Button()
        Me.txPotadminindomaret = New System.Windows.Forms.Label()
        Me.txAdminindomaret = New System.Windows.Forms.Label()
        Me.txNomreqindomaret = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txKodebayarindo = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txTotbayarindomaret = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txMessageindo = New System.Windows.Forms.TextBox()
        Me.HalamanAlfamartLinkkita = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txReff = New System.Windows.Forms.TextBox()
        Me.BTNjAM1 = New System.Windows.Forms.Button()
        Me.txPotonganadmin = New System.Windows.Forms.Label()
        Me.txAdmin = New System.Windows.Forms.Label()
        Me.txNomreq = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txKodebayar = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txTotalbayar = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txMessage = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.HalamanResponBank = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnJam = New System.Windows.Forms.Button()
        Me.txAnbni = New System.Windows.Forms.TextBox()
        Me.txAnBri = New System.Windows.Forms.TextBox()
        Me.logobni = New System.Windows.Forms.Panel()
        Me.txBni = New System.Windows.Forms.TextBox()
        Me.txAnMandiri = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txBri = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txMandiri = New System.Windows.Forms.TextBox()
        Me.txANBca = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txNomtrf = New System.Windows.Forms.TextBox()
        Me.txBca = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txPesan = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Halamanlisttiket = New System.Windows.Forms.FlowLayoutPanel()
        Me.HalamanAlfamartFastpay = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.HalamanRequest = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txNominal = New System.Windows.Forms.TextBox()
        Me.btnStatusTiket = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTNPILIHAN4 = New System.Windows.Forms.Button()
        Me.BTNPILIHAN5 = New System.Windows.Forms.Button()
        Me.BTNPILIHAN3 = New System.Windows.Forms.Button()
        Me.BTNPILIHAN2 = New System.Windows.Forms.Button()
        Me.BTNPILIHAN1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnProdukup = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.header = New System.Windows.Forms.Panel()
        Me.nameForm = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CloseIcon = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tmCountdown = New System.Windows.Forms.Timer(Me.components)
        Me.Halamantiket.SuspendLayout()
        Me.Halamantampungtiket.SuspendLayout()
        Me.HalamanresponQRIS.SuspendLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HalamanResponseIndomaret.SuspendLayout()
        Me.HalamanAlfamartLinkkita.SuspendLayout()
        Me.HalamanResponBank.SuspendLayout()
        Me.HalamanAlfamartFastpay.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.WebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HalamanRequest.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.header.SuspendLayout()
        Me.SuspendLayout()
        '
        'Halamantiket
        '
        Me.Halamantiket.Controls.Add(Me.Halamantampungtiket)
        Me.Halamantiket.Controls.Add(Me.Panel18)
        Me.Halamantiket.Controls.Add(Me.Label9)
        Me.Halamantiket.Controls.Add(Me.Label4)
        Me.Halamantiket.Controls.Add(Me.Button8)
        Me.Halamantiket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamantiket.Location = New System.Drawing.Point(0, 34)
        Me.Halamantiket.Name = "Halamantiket"
        Me.Halamantiket.Padding = New System.Windows.Forms.Padding(10)
        Me.Halamantiket.Size = New System.Drawing.Size(482, 567)
        Me.Halamantiket.TabIndex = 51
        '
        'Halamantampungtiket
        '
        Me.Halamantampungtiket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Halamantampungtiket.Controls.Add(Me.HalamanresponQRIS)
        Me.Halamantampungtiket.Controls.Add(Me.HalamanResponseIndomaret)
        Me.Halamantampungtiket.Controls.Add(Me.HalamanAlfamartLinkkita)
        Me.Halamantampungtiket.Controls.Add(Me.HalamanResponBank)
        Me.Halamantampungtiket.Controls.Add(Me.Halamanlisttiket)
        Me.Halamantampungtiket.Controls.Add(Me.HalamanAlfamartFastpay)
        Me.Halamantampungtiket.Location = New System.Drawing.Point(9, 47)
        Me.Halamantampungtiket.Name = "Halamantampungtiket"
        Me.Halamantampungtiket.Size = New System.Drawing.Size(464, 514)
        Me.Halamantampungtiket.TabIndex = 28
        '
        'HalamanresponQRIS
        '
        Me.HalamanresponQRIS.Controls.Add(Me.WebView21)
        Me.HalamanresponQRIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanresponQRIS.Location = New System.Drawing.Point(0, 0)
        Me.HalamanresponQRIS.Name = "HalamanresponQRIS"
        Me.HalamanresponQRIS.Size = New System.Drawing.Size(462, 512)
        Me.HalamanresponQRIS.TabIndex = 49
        '
        'WebView21
        '
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView21.Location = New System.Drawing.Point(0, 0)
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(462, 512)
        Me.WebView21.TabIndex = 0
        Me.WebView21.ZoomFactor = 1.0R
        '
        'HalamanResponseIndomaret
        '
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label18)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txreffindo)
        Me.HalamanResponseIndomaret.Controls.Add(Me.btnJam2)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txPotadminindomaret)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txAdminindomaret)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txNomreqindomaret)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label22)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Panel13)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label23)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label24)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label25)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txKodebayarindo)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label26)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txTotbayarindomaret)
        Me.HalamanResponseIndomaret.Controls.Add(Me.Label27)
        Me.HalamanResponseIndomaret.Controls.Add(Me.txMessageindo)
        Me.HalamanResponseIndomaret.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanResponseIndomaret.Location = New System.Drawing.Point(0, 0)
        Me.HalamanResponseIndomaret.Name = "HalamanResponseIndomaret"
        Me.HalamanResponseIndomaret.Size = New System.Drawing.Size(462, 512)
        Me.HalamanResponseIndomaret.TabIndex = 50
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(203, 452)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 21)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Reff"
        '
        'txreffindo
        '
        Me.txreffindo.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txreffindo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txreffindo.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txreffindo.ForeColor = System.Drawing.Color.Black
        Me.txreffindo.Location = New System.Drawing.Point(3, 473)
        Me.txreffindo.Name = "txreffindo"
        Me.txreffindo.Size = New System.Drawing.Size(457, 30)
        Me.txreffindo.TabIndex = 91
        Me.txreffindo.Text = "8781245656561571"
        Me.txreffindo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnJam2
        '
        Me.btnJam2.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJam2.Location = New System.Drawing.Point(91, 373)
        Me.btnJam2.Name = "btnJam2"
        Me.btnJam2.Size = New System.Drawing.Size(282, 44)
        Me.btnJam2.TabIndex = 90
        Me.btnJam2.Text = "01"
        Me.btnJam2.UseVisualStyleBackColor = True
        '
        'txPotadminindomaret
        '
        Me.txPotadminindomaret.AutoSize = True
        Me.txPotadminindomaret.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPotadminindomaret.Location = New System.Drawing.Point(288, 259)
        Me.txPotadminindomaret.Name = "txPotadminindomaret"
        Me.txPotadminindomaret.Size = New System.Drawing.Size(93, 21)
        Me.txPotadminindomaret.TabIndex = 89
        Me.txPotadminindomaret.Text = "Rp 120,000"
        '
        'txAdminindomaret
        '
        Me.txAdminindomaret.AutoSize = True
        Me.txAdminindomaret.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAdminindomaret.Location = New System.Drawing.Point(288, 212)
        Me.txAdminindomaret.Name = "txAdminindomaret"
        Me.txAdminindomaret.Size = New System.Drawing.Size(93, 21)
        Me.txAdminindomaret.TabIndex = 88
        Me.txAdminindomaret.Text = "Rp 120,000"
        '
        'txNomreqindomaret
        '
        Me.txNomreqindomaret.AutoSize = True
        Me.txNomreqindomaret.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNomreqindomaret.Location = New System.Drawing.Point(288, 163)
        Me.txNomreqindomaret.Name = "txNomreqindomaret"
        Me.txNomreqindomaret.Size = New System.Drawing.Size(93, 21)
        Me.txNomreqindomaret.TabIndex = 87
        Me.txNomreqindomaret.Text = "Rp 120,000"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(69, 334)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 21)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Total bayar"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Location = New System.Drawing.Point(34, 306)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(400, 4)
        Me.Panel13.TabIndex = 85
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(69, 259)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 21)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "Subsidi admin "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(69, 211)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 21)
        Me.Label24.TabIndex = 83
        Me.Label24.Text = "Admin "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(69, 163)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 21)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Nominal "
        '
        'txKodebayarindo
        '
        Me.txKodebayarindo.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txKodebayarindo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodebayarindo.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodebayarindo.ForeColor = System.Drawing.Color.Black
        Me.txKodebayarindo.Location = New System.Drawing.Point(2, 49)
        Me.txKodebayarindo.Name = "txKodebayarindo"
        Me.txKodebayarindo.Size = New System.Drawing.Size(457, 46)
        Me.txKodebayarindo.TabIndex = 81
        Me.txKodebayarindo.Text = "8781245656561571"
        Me.txKodebayarindo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(203, 314)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 19)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "Rp"
        '
        'txTotbayarindomaret
        '
        Me.txTotbayarindomaret.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txTotbayarindomaret.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTotbayarindomaret.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTotbayarindomaret.ForeColor = System.Drawing.Color.Black
        Me.txTotbayarindomaret.Location = New System.Drawing.Point(207, 321)
        Me.txTotbayarindomaret.Name = "txTotbayarindomaret"
        Me.txTotbayarindomaret.Size = New System.Drawing.Size(203, 46)
        Me.txTotbayarindomaret.TabIndex = 79
        Me.txTotbayarindomaret.Text = "878,1571"
        Me.txTotbayarindomaret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(46, 98)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(376, 21)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "*Berikan kode bayar ini kepada kasir Indomaret"
        '
        'txMessageindo
        '
        Me.txMessageindo.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txMessageindo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txMessageindo.Dock = System.Windows.Forms.DockStyle.Top
        Me.txMessageindo.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMessageindo.ForeColor = System.Drawing.Color.White
        Me.txMessageindo.Location = New System.Drawing.Point(0, 0)
        Me.txMessageindo.Name = "txMessageindo"
        Me.txMessageindo.Size = New System.Drawing.Size(462, 24)
        Me.txMessageindo.TabIndex = 77
        Me.txMessageindo.Text = "Virtual Account Retail Successfully"
        Me.txMessageindo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HalamanAlfamartLinkkita
        '
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label17)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txReff)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.BTNjAM1)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txPotonganadmin)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txAdmin)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txNomreq)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label16)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Panel9)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label15)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label13)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label14)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txKodebayar)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label10)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txTotalbayar)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Label12)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.txMessage)
        Me.HalamanAlfamartLinkkita.Controls.Add(Me.Panel12)
        Me.HalamanAlfamartLinkkita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanAlfamartLinkkita.Location = New System.Drawing.Point(0, 0)
        Me.HalamanAlfamartLinkkita.Name = "HalamanAlfamartLinkkita"
        Me.HalamanAlfamartLinkkita.Size = New System.Drawing.Size(462, 512)
        Me.HalamanAlfamartLinkkita.TabIndex = 48
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(203, 442)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 21)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "Reff"
        '
        'txReff
        '
        Me.txReff.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txReff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txReff.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txReff.ForeColor = System.Drawing.Color.Black
        Me.txReff.Location = New System.Drawing.Point(3, 463)
        Me.txReff.Name = "txReff"
        Me.txReff.Size = New System.Drawing.Size(457, 30)
        Me.txReff.TabIndex = 75
        Me.txReff.Text = "8781245656561571"
        Me.txReff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTNjAM1
        '
        Me.BTNjAM1.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNjAM1.Location = New System.Drawing.Point(91, 363)
        Me.BTNjAM1.Name = "BTNjAM1"
        Me.BTNjAM1.Size = New System.Drawing.Size(282, 44)
        Me.BTNjAM1.TabIndex = 74
        Me.BTNjAM1.Text = "01"
        Me.BTNjAM1.UseVisualStyleBackColor = True
        '
        'txPotonganadmin
        '
        Me.txPotonganadmin.AutoSize = True
        Me.txPotonganadmin.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPotonganadmin.Location = New System.Drawing.Point(288, 249)
        Me.txPotonganadmin.Name = "txPotonganadmin"
        Me.txPotonganadmin.Size = New System.Drawing.Size(93, 21)
        Me.txPotonganadmin.TabIndex = 73
        Me.txPotonganadmin.Text = "Rp 120,000"
        '
        'txAdmin
        '
        Me.txAdmin.AutoSize = True
        Me.txAdmin.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAdmin.Location = New System.Drawing.Point(288, 202)
        Me.txAdmin.Name = "txAdmin"
        Me.txAdmin.Size = New System.Drawing.Size(93, 21)
        Me.txAdmin.TabIndex = 72
        Me.txAdmin.Text = "Rp 120,000"
        '
        'txNomreq
        '
        Me.txNomreq.AutoSize = True
        Me.txNomreq.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNomreq.Location = New System.Drawing.Point(288, 153)
        Me.txNomreq.Name = "txNomreq"
        Me.txNomreq.Size = New System.Drawing.Size(93, 21)
        Me.txNomreq.TabIndex = 71
        Me.txNomreq.Text = "Rp 120,000"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(69, 324)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 21)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Total bayar"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Location = New System.Drawing.Point(34, 296)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(400, 4)
        Me.Panel9.TabIndex = 69
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(69, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 21)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Subsidi admin "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 21)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Admin "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(69, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 21)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Nominal "
        '
        'txKodebayar
        '
        Me.txKodebayar.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txKodebayar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodebayar.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodebayar.ForeColor = System.Drawing.Color.Black
        Me.txKodebayar.Location = New System.Drawing.Point(2, 39)
        Me.txKodebayar.Name = "txKodebayar"
        Me.txKodebayar.Size = New System.Drawing.Size(457, 46)
        Me.txKodebayar.TabIndex = 64
        Me.txKodebayar.Text = "8781245656561571"
        Me.txKodebayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(203, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 19)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "Rp"
        '
        'txTotalbayar
        '
        Me.txTotalbayar.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txTotalbayar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txTotalbayar.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTotalbayar.ForeColor = System.Drawing.Color.Black
        Me.txTotalbayar.Location = New System.Drawing.Point(207, 311)
        Me.txTotalbayar.Name = "txTotalbayar"
        Me.txTotalbayar.Size = New System.Drawing.Size(203, 46)
        Me.txTotalbayar.TabIndex = 62
        Me.txTotalbayar.Text = "878,1571"
        Me.txTotalbayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(46, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(362, 21)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "*Berikan kode bayar ini kepada kasir Alfamart"
        '
        'txMessage
        '
        Me.txMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.txMessage.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMessage.ForeColor = System.Drawing.Color.White
        Me.txMessage.Location = New System.Drawing.Point(0, 0)
        Me.txMessage.Name = "txMessage"
        Me.txMessage.Size = New System.Drawing.Size(462, 24)
        Me.txMessage.TabIndex = 60
        Me.txMessage.Text = "Virtual Account Retail Successfully"
        Me.txMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel12.Location = New System.Drawing.Point(0, 508)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(462, 4)
        Me.Panel12.TabIndex = 43
        '
        'HalamanResponBank
        '
        Me.HalamanResponBank.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.HalamanResponBank.Controls.Add(Me.Panel5)
        Me.HalamanResponBank.Controls.Add(Me.Button6)
        Me.HalamanResponBank.Controls.Add(Me.Label8)
        Me.HalamanResponBank.Controls.Add(Me.Label7)
        Me.HalamanResponBank.Controls.Add(Me.BtnJam)
        Me.HalamanResponBank.Controls.Add(Me.txAnbni)
        Me.HalamanResponBank.Controls.Add(Me.txAnBri)
        Me.HalamanResponBank.Controls.Add(Me.logobni)
        Me.HalamanResponBank.Controls.Add(Me.txBni)
        Me.HalamanResponBank.Controls.Add(Me.txAnMandiri)
        Me.HalamanResponBank.Controls.Add(Me.Panel17)
        Me.HalamanResponBank.Controls.Add(Me.txBri)
        Me.HalamanResponBank.Controls.Add(Me.Panel1)
        Me.HalamanResponBank.Controls.Add(Me.txMandiri)
        Me.HalamanResponBank.Controls.Add(Me.txANBca)
        Me.HalamanResponBank.Controls.Add(Me.Label11)
        Me.HalamanResponBank.Controls.Add(Me.txNomtrf)
        Me.HalamanResponBank.Controls.Add(Me.txBca)
        Me.HalamanResponBank.Controls.Add(Me.Label6)
        Me.HalamanResponBank.Controls.Add(Me.txPesan)
        Me.HalamanResponBank.Controls.Add(Me.Label5)
        Me.HalamanResponBank.Controls.Add(Me.Panel8)
        Me.HalamanResponBank.Controls.Add(Me.Panel7)
        Me.HalamanResponBank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanResponBank.Location = New System.Drawing.Point(0, 0)
        Me.HalamanResponBank.Name = "HalamanResponBank"
        Me.HalamanResponBank.Size = New System.Drawing.Size(462, 512)
        Me.HalamanResponBank.TabIndex = 46
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 24)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(462, 4)
        Me.Panel5.TabIndex = 80
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = My.Resources.Resources.icons8_left_481
        Me.Button6.Location = New System.Drawing.Point(48, 543)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(43, 31)
        Me.Button6.TabIndex = 77
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(267, 548)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 19)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = ":"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 548)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 19)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = ":"
        '
        'BtnJam
        '
        Me.BtnJam.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJam.Location = New System.Drawing.Point(87, 456)
        Me.BtnJam.Name = "BtnJam"
        Me.BtnJam.Size = New System.Drawing.Size(282, 44)
        Me.BtnJam.TabIndex = 72
        Me.BtnJam.Text = "01"
        Me.BtnJam.UseVisualStyleBackColor = True
        '
        'txAnbni
        '
        Me.txAnbni.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txAnbni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txAnbni.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAnbni.ForeColor = System.Drawing.Color.Black
        Me.txAnbni.Location = New System.Drawing.Point(4, 428)
        Me.txAnbni.Name = "txAnbni"
        Me.txAnbni.Size = New System.Drawing.Size(456, 19)
        Me.txAnbni.TabIndex = 71
        Me.txAnbni.Text = "A.N CONTOH REKENING"
        Me.txAnbni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txAnBri
        '
        Me.txAnBri.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txAnBri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txAnBri.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAnBri.ForeColor = System.Drawing.Color.Black
        Me.txAnBri.Location = New System.Drawing.Point(4, 350)
        Me.txAnBri.Name = "txAnBri"
        Me.txAnBri.Size = New System.Drawing.Size(456, 19)
        Me.txAnBri.TabIndex = 68
        Me.txAnBri.Text = "A.N CONTOH REKENING"
        Me.txAnBri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'logobni
        '
        Me.logobni.BackgroundImage = My.Resources.Resources.logo_bcapng_32738__1_
        Me.logobni.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.logobni.Location = New System.Drawing.Point(202, 375)
        Me.logobni.Name = "logobni"
        Me.logobni.Size = New System.Drawing.Size(55, 26)
        Me.logobni.TabIndex = 70
        '
        'txBni
        '
        Me.txBni.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txBni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txBni.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txBni.ForeColor = System.Drawing.Color.Black
        Me.txBni.Location = New System.Drawing.Point(4, 402)
        Me.txBni.Name = "txBni"
        Me.txBni.Size = New System.Drawing.Size(455, 30)
        Me.txBni.TabIndex = 69
        Me.txBni.Text = "123456789"
        Me.txBni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txAnMandiri
        '
        Me.txAnMandiri.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txAnMandiri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txAnMandiri.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txAnMandiri.ForeColor = System.Drawing.Color.Black
        Me.txAnMandiri.Location = New System.Drawing.Point(4, 272)
        Me.txAnMandiri.Name = "txAnMandiri"
        Me.txAnMandiri.Size = New System.Drawing.Size(456, 19)
        Me.txAnMandiri.TabIndex = 65
        Me.txAnMandiri.Text = "A.N CONTOH REKENING"
        Me.txAnMandiri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = My.Resources.Resources.Logo_Bank_BRI
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Location = New System.Drawing.Point(202, 297)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(55, 26)
        Me.Panel17.TabIndex = 67
        '
        'txBri
        '
        Me.txBri.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txBri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txBri.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txBri.ForeColor = System.Drawing.Color.Black
        Me.txBri.Location = New System.Drawing.Point(4, 324)
        Me.txBri.Name = "txBri"
        Me.txBri.Size = New System.Drawing.Size(455, 30)
        Me.txBri.TabIndex = 66
        Me.txBri.Text = "123456789"
        Me.txBri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Mandiri_logo
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(202, 219)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(55, 26)
        Me.Panel1.TabIndex = 64
        '
        'txMandiri
        '
        Me.txMandiri.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txMandiri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txMandiri.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMandiri.ForeColor = System.Drawing.Color.Black
        Me.txMandiri.Location = New System.Drawing.Point(4, 246)
        Me.txMandiri.Name = "txMandiri"
        Me.txMandiri.Size = New System.Drawing.Size(455, 30)
        Me.txMandiri.TabIndex = 63
        Me.txMandiri.Text = "123456789"
        Me.txMandiri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txANBca
        '
        Me.txANBca.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txANBca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txANBca.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txANBca.ForeColor = System.Drawing.Color.Black
        Me.txANBca.Location = New System.Drawing.Point(4, 191)
        Me.txANBca.Name = "txANBca"
        Me.txANBca.Size = New System.Drawing.Size(456, 19)
        Me.txANBca.TabIndex = 62
        Me.txANBca.Text = "A.N CONTOH REKENING"
        Me.txANBca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(128, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 19)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Rp"
        '
        'txNomtrf
        '
        Me.txNomtrf.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txNomtrf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txNomtrf.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNomtrf.ForeColor = System.Drawing.Color.Black
        Me.txNomtrf.Location = New System.Drawing.Point(140, 42)
        Me.txNomtrf.Name = "txNomtrf"
        Me.txNomtrf.Size = New System.Drawing.Size(203, 46)
        Me.txNomtrf.TabIndex = 58
        Me.txNomtrf.Text = "878,1571"
        Me.txNomtrf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txBca
        '
        Me.txBca.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txBca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txBca.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txBca.ForeColor = System.Drawing.Color.Black
        Me.txBca.Location = New System.Drawing.Point(4, 165)
        Me.txBca.Name = "txBca"
        Me.txBca.Size = New System.Drawing.Size(455, 30)
        Me.txBca.TabIndex = 54
        Me.txBca.Text = "123456789"
        Me.txBca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(91, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(259, 21)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "*Silahkan transfer sesuai nominal"
        '
        'txPesan
        '
        Me.txPesan.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txPesan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txPesan.Dock = System.Windows.Forms.DockStyle.Top
        Me.txPesan.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPesan.ForeColor = System.Drawing.Color.White
        Me.txPesan.Location = New System.Drawing.Point(0, 0)
        Me.txPesan.Name = "txPesan"
        Me.txPesan.Size = New System.Drawing.Size(462, 24)
        Me.txPesan.TabIndex = 48
        Me.txPesan.Text = "BRI GANTI REKENING PERHATIKAN REPLY TIKET"
        Me.txPesan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(308, 19)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "REQUEST TIKET TRANSFER BANK BERHASIL"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 508)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(462, 4)
        Me.Panel8.TabIndex = 43
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.bca
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Location = New System.Drawing.Point(199, 118)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(58, 65)
        Me.Panel7.TabIndex = 79
        '
        'Halamanlisttiket
        '
        Me.Halamanlisttiket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Halamanlisttiket.Location = New System.Drawing.Point(0, 0)
        Me.Halamanlisttiket.Name = "Halamanlisttiket"
        Me.Halamanlisttiket.Size = New System.Drawing.Size(462, 512)
        Me.Halamanlisttiket.TabIndex = 0
        '
        'HalamanAlfamartFastpay
        '
        Me.HalamanAlfamartFastpay.Controls.Add(Me.Panel10)
        Me.HalamanAlfamartFastpay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanAlfamartFastpay.Location = New System.Drawing.Point(0, 0)
        Me.HalamanAlfamartFastpay.Name = "HalamanAlfamartFastpay"
        Me.HalamanAlfamartFastpay.Padding = New System.Windows.Forms.Padding(5)
        Me.HalamanAlfamartFastpay.Size = New System.Drawing.Size(462, 512)
        Me.HalamanAlfamartFastpay.TabIndex = 47
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Controls.Add(Me.WebBrowser1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(5, 5)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(452, 502)
        Me.Panel10.TabIndex = 43
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowExternalDrop = True
        Me.WebBrowser1.CreationProperties = Nothing
        Me.WebBrowser1.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(452, 502)
        Me.WebBrowser1.TabIndex = 45
        Me.WebBrowser1.ZoomFactor = 1.0R
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BackgroundImage = My.Resources.Resources.icons8_wallet_100
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Location = New System.Drawing.Point(65, 13)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(26, 28)
        Me.Panel18.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(310, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Rp 63,000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(97, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(213, 24)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Saldo anda saat ini :"
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = My.Resources.Resources.icons8_back_481
        Me.Button8.Location = New System.Drawing.Point(10, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 44)
        Me.Button8.TabIndex = 24
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = True
        '
        'HalamanRequest
        '
        Me.HalamanRequest.Controls.Add(Me.TextBox1)
        Me.HalamanRequest.Controls.Add(Me.txNominal)
        Me.HalamanRequest.Controls.Add(Me.btnStatusTiket)
        Me.HalamanRequest.Controls.Add(Me.GroupBox1)
        Me.HalamanRequest.Controls.Add(Me.BTNPILIHAN4)
        Me.HalamanRequest.Controls.Add(Me.BTNPILIHAN5)
        Me.HalamanRequest.Controls.Add(Me.BTNPILIHAN3)
        Me.HalamanRequest.Controls.Add(Me.BTNPILIHAN2)
        Me.HalamanRequest.Controls.Add(Me.BTNPILIHAN1)
        Me.HalamanRequest.Controls.Add(Me.Label3)
        Me.HalamanRequest.Controls.Add(Me.Button2)
        Me.HalamanRequest.Controls.Add(Me.btnProdukup)
        Me.HalamanRequest.Controls.Add(Me.Button1)
        Me.HalamanRequest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanRequest.Location = New System.Drawing.Point(0, 34)
        Me.HalamanRequest.Name = "HalamanRequest"
        Me.HalamanRequest.Size = New System.Drawing.Size(482, 567)
        Me.HalamanRequest.TabIndex = 45
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(32, 298)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(419, 167)
        Me.TextBox1.TabIndex = 0
        '
        'txNominal
        '
        Me.txNominal.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNominal.ForeColor = System.Drawing.Color.Silver
        Me.txNominal.Location = New System.Drawing.Point(115, 255)
        Me.txNominal.Name = "txNominal"
        Me.txNominal.Size = New System.Drawing.Size(234, 27)
        Me.txNominal.TabIndex = 2
        Me.txNominal.Text = "Masukan nominal deposit"
        Me.txNominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnStatusTiket
        '
        Me.btnStatusTiket.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStatusTiket.FlatAppearance.BorderSize = 0
        Me.btnStatusTiket.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStatusTiket.ForeColor = System.Drawing.Color.Black
        Me.btnStatusTiket.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStatusTiket.Location = New System.Drawing.Point(320, 11)
        Me.btnStatusTiket.Name = "btnStatusTiket"
        Me.btnStatusTiket.Size = New System.Drawing.Size(130, 88)
        Me.btnStatusTiket.TabIndex = 45
        Me.btnStatusTiket.Text = "TIKET"
        Me.btnStatusTiket.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStatusTiket.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 99)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.icons8_wallet_941
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Location = New System.Drawing.Point(13, 14)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(91, 76)
        Me.Panel3.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(108, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 32)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Rp 0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Saldo Anda"
        '
        'BTNPILIHAN4
        '
        Me.BTNPILIHAN4.FlatAppearance.BorderSize = 0
        Me.BTNPILIHAN4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPILIHAN4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPILIHAN4.ForeColor = System.Drawing.Color.White
        Me.BTNPILIHAN4.Image = My.Resources.Resources.Group_281
        Me.BTNPILIHAN4.Location = New System.Drawing.Point(134, 143)
        Me.BTNPILIHAN4.Name = "BTNPILIHAN4"
        Me.BTNPILIHAN4.Size = New System.Drawing.Size(201, 116)
        Me.BTNPILIHAN4.TabIndex = 33
        Me.BTNPILIHAN4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BTNPILIHAN4.UseVisualStyleBackColor = True
        '
        'BTNPILIHAN5
        '
        Me.BTNPILIHAN5.FlatAppearance.BorderSize = 0
        Me.BTNPILIHAN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPILIHAN5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPILIHAN5.ForeColor = System.Drawing.Color.White
        Me.BTNPILIHAN5.Image = My.Resources.Resources.Group_32
        Me.BTNPILIHAN5.Location = New System.Drawing.Point(133, 143)
        Me.BTNPILIHAN5.Name = "BTNPILIHAN5"
        Me.BTNPILIHAN5.Size = New System.Drawing.Size(201, 116)
        Me.BTNPILIHAN5.TabIndex = 39
        Me.BTNPILIHAN5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BTNPILIHAN5.UseVisualStyleBackColor = True
        '
        'BTNPILIHAN3
        '
        Me.BTNPILIHAN3.FlatAppearance.BorderSize = 0
        Me.BTNPILIHAN3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPILIHAN3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPILIHAN3.ForeColor = System.Drawing.Color.White
        Me.BTNPILIHAN3.Image = My.Resources.Resources.Group_302
        Me.BTNPILIHAN3.Location = New System.Drawing.Point(133, 143)
        Me.BTNPILIHAN3.Name = "BTNPILIHAN3"
        Me.BTNPILIHAN3.Size = New System.Drawing.Size(201, 116)
        Me.BTNPILIHAN3.TabIndex = 38
        Me.BTNPILIHAN3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BTNPILIHAN3.UseVisualStyleBackColor = True
        '
        'BTNPILIHAN2
        '
        Me.BTNPILIHAN2.FlatAppearance.BorderSize = 0
        Me.BTNPILIHAN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPILIHAN2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPILIHAN2.ForeColor = System.Drawing.Color.White
        Me.BTNPILIHAN2.Image = My.Resources.Resources.Group_301
        Me.BTNPILIHAN2.Location = New System.Drawing.Point(132, 143)
        Me.BTNPILIHAN2.Name = "BTNPILIHAN2"
        Me.BTNPILIHAN2.Size = New System.Drawing.Size(201, 116)
        Me.BTNPILIHAN2.TabIndex = 40
        Me.BTNPILIHAN2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BTNPILIHAN2.UseVisualStyleBackColor = True
        '
        'BTNPILIHAN1
        '
        Me.BTNPILIHAN1.FlatAppearance.BorderSize = 0
        Me.BTNPILIHAN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPILIHAN1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPILIHAN1.ForeColor = System.Drawing.Color.White
        Me.BTNPILIHAN1.Image = My.Resources.Resources.Group_41
        Me.BTNPILIHAN1.Location = New System.Drawing.Point(134, 143)
        Me.BTNPILIHAN1.Name = "BTNPILIHAN1"
        Me.BTNPILIHAN1.Size = New System.Drawing.Size(201, 116)
        Me.BTNPILIHAN1.TabIndex = 37
        Me.BTNPILIHAN1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BTNPILIHAN1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(390, 22)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Silahkan pilih metode deposit di bawah ini"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = My.Resources.Resources.icons8_left_481
        Me.Button2.Location = New System.Drawing.Point(63, 183)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 37)
        Me.Button2.TabIndex = 34
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnProdukup
        '
        Me.btnProdukup.BackColor = System.Drawing.Color.Transparent
        Me.btnProdukup.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnProdukup.FlatAppearance.BorderSize = 0
        Me.btnProdukup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdukup.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProdukup.ForeColor = System.Drawing.Color.White
        Me.btnProdukup.Image = My.Resources.Resources.icons8_left_4811
        Me.btnProdukup.Location = New System.Drawing.Point(359, 183)
        Me.btnProdukup.Name = "btnProdukup"
        Me.btnProdukup.Size = New System.Drawing.Size(43, 37)
        Me.btnProdukup.TabIndex = 31
        Me.btnProdukup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdukup.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Rectangle_24
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(134, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(203, 39)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Kirim"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 30)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(482, 4)
        Me.Panel6.TabIndex = 44
        '
        'header
        '
        Me.header.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.header.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.header.Controls.Add(Me.nameForm)
        Me.header.Controls.Add(Me.Panel2)
        Me.header.Controls.Add(Me.CloseIcon)
        Me.header.Dock = System.Windows.Forms.DockStyle.Top
        Me.header.Location = New System.Drawing.Point(0, 0)
        Me.header.Name = "header"
        Me.header.Size = New System.Drawing.Size(482, 30)
        Me.header.TabIndex = 1
        '
        'nameForm
        '
        Me.nameForm.AutoSize = True
        Me.nameForm.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameForm.ForeColor = System.Drawing.Color.DimGray
        Me.nameForm.Location = New System.Drawing.Point(45, 6)
        Me.nameForm.Name = "nameForm"
        Me.nameForm.Size = New System.Drawing.Size(27, 17)
        Me.nameForm.TabIndex = 6
        Me.nameForm.Text = "Att"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Rectangle3
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(32, 30)
        Me.Panel2.TabIndex = 5
        '
        'CloseIcon
        '
        Me.CloseIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.CloseIcon.BackgroundImage = My.Resources.Resources.icons8_close_pane_96
        Me.CloseIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseIcon.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseIcon.Location = New System.Drawing.Point(449, 0)
        Me.CloseIcon.Name = "CloseIcon"
        Me.CloseIcon.Size = New System.Drawing.Size(33, 30)
        Me.CloseIcon.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 601)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(482, 11)
        Me.Panel4.TabIndex = 46
        '
        'tmCountdown
        '
        Me.tmCountdown.Interval = 1000
        '
        'topup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(482, 612)
        Me.Controls.Add(Me.HalamanRequest)
        Me.Controls.Add(Me.Halamantiket)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.header)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "topup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "topup"
        Me.Halamantiket.ResumeLayout(False)
        Me.Halamantiket.PerformLayout()
        Me.Halamantampungtiket.ResumeLayout(False)
        Me.HalamanresponQRIS.ResumeLayout(False)
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HalamanResponseIndomaret.ResumeLayout(False)
        Me.HalamanResponseIndomaret.PerformLayout()
        Me.HalamanAlfamartLinkkita.ResumeLayout(False)
        Me.HalamanAlfamartLinkkita.PerformLayout()
        Me.HalamanResponBank.ResumeLayout(False)
        Me.HalamanResponBank.PerformLayout()
        Me.HalamanAlfamartFastpay.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.WebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HalamanRequest.ResumeLayout(False)
        Me.HalamanRequest.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.header.ResumeLayout(False)
        Me.header.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Button1 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents header As Panel
    Friend WithEvents nameForm As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CloseIcon As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Public WithEvents btnProdukup As Button
    Private WithEvents BTNPILIHAN4 As Button
    Friend WithEvents Label3 As Label
    Public WithEvents Button2 As Button
    Private WithEvents BTNPILIHAN1 As Button
    Private WithEvents BTNPILIHAN2 As Button
    Private WithEvents BTNPILIHAN5 As Button
    Private WithEvents BTNPILIHAN3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txNominal As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents HalamanRequest As Panel
    Friend WithEvents HalamanResponseIndomaret As Panel
    Friend WithEvents HalamanresponQRIS As Panel
    Friend WithEvents HalamanAlfamartLinkkita As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents HalamanAlfamartFastpay As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents HalamanResponBank As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label5 As Label
    Public WithEvents btnStatusTiket As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents txNomtrf As TextBox
    Friend WithEvents txBca As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txPesan As TextBox
    Friend WithEvents txAnbni As TextBox
    Friend WithEvents txAnBri As TextBox
    Friend WithEvents logobni As Panel
    Friend WithEvents txBni As TextBox
    Friend WithEvents txAnMandiri As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents txBri As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txMandiri As TextBox
    Friend WithEvents txANBca As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents BtnJam As Button
    Private WithEvents Button6 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents tmCountdown As Timer
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Halamantiket As Panel
    Public WithEvents Halamanlisttiket As FlowLayoutPanel
    Private WithEvents Button8 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Halamantampungtiket As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents txKodebayar As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txTotalbayar As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txMessage As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents BTNjAM1 As Button
    Friend WithEvents txPotonganadmin As Label
    Friend WithEvents txAdmin As Label
    Friend WithEvents txNomreq As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents txReff As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txreffindo As TextBox
    Friend WithEvents btnJam2 As Button
    Friend WithEvents txPotadminindomaret As Label
    Friend WithEvents txAdminindomaret As Label
    Friend WithEvents txNomreqindomaret As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents txKodebayarindo As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents txTotbayarindomaret As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txMessageindo As TextBox
    Friend WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents WebBrowser1 As Microsoft.Web.WebView2.WinForms.WebView2
End Class
