<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl16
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
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.HalamanDetailTrx = New System.Windows.Forms.Panel()
        Me.cmbsaldoakhir = New System.Windows.Forms.ComboBox()
        Me.cmbkodetransaksi = New System.Windows.Forms.ComboBox()
        Me.cmbhargajual = New System.Windows.Forms.ComboBox()
        Me.cmbtanggal = New System.Windows.Forms.ComboBox()
        Me.cmbkoderes = New System.Windows.Forms.ComboBox()
        Me.cmbpoinproduk = New System.Windows.Forms.ComboBox()
        Me.cmbnamaproduk = New System.Windows.Forms.ComboBox()
        Me.cmbsn = New System.Windows.Forms.ComboBox()
        Me.cmbstatus = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TxFee = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txSaldoakhir = New System.Windows.Forms.TextBox()
        Me.TxKodetrx = New System.Windows.Forms.TextBox()
        Me.TxHargajual = New System.Windows.Forms.TextBox()
        Me.txTanggal = New System.Windows.Forms.TextBox()
        Me.txKoderess = New System.Windows.Forms.TextBox()
        Me.txPoinproduk = New System.Windows.Forms.TextBox()
        Me.txNamaproduk = New System.Windows.Forms.TextBox()
        Me.txSn = New System.Windows.Forms.TextBox()
        Me.txStatus = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbKet = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HalamanSetting = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.HalamanDetailTrx.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.HalamanSetting.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'HalamanDetailTrx
        '
        Me.HalamanDetailTrx.BackgroundImage = My.Resources.Resources.Rectangle_241
        Me.HalamanDetailTrx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanDetailTrx.Controls.Add(Me.cmbsaldoakhir)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbkodetransaksi)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbhargajual)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbtanggal)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbkoderes)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbpoinproduk)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbnamaproduk)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbsn)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbstatus)
        Me.HalamanDetailTrx.Controls.Add(Me.Panel5)
        Me.HalamanDetailTrx.Controls.Add(Me.Panel3)
        Me.HalamanDetailTrx.Controls.Add(Me.Panel2)
        Me.HalamanDetailTrx.Controls.Add(Me.Label2)
        Me.HalamanDetailTrx.Controls.Add(Me.cmbKet)
        Me.HalamanDetailTrx.Controls.Add(Me.Label1)
        Me.HalamanDetailTrx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanDetailTrx.Location = New System.Drawing.Point(0, 0)
        Me.HalamanDetailTrx.Name = "HalamanDetailTrx"
        Me.HalamanDetailTrx.Size = New System.Drawing.Size(402, 612)
        Me.HalamanDetailTrx.TabIndex = 0
        Me.HalamanDetailTrx.Visible = False
        '
        'cmbsaldoakhir
        '
        Me.cmbsaldoakhir.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsaldoakhir.FormattingEnabled = True
        Me.cmbsaldoakhir.Location = New System.Drawing.Point(341, 491)
        Me.cmbsaldoakhir.Name = "cmbsaldoakhir"
        Me.cmbsaldoakhir.Size = New System.Drawing.Size(27, 25)
        Me.cmbsaldoakhir.TabIndex = 38
        Me.cmbsaldoakhir.Visible = False
        '
        'cmbkodetransaksi
        '
        Me.cmbkodetransaksi.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbkodetransaksi.FormattingEnabled = True
        Me.cmbkodetransaksi.Location = New System.Drawing.Point(308, 522)
        Me.cmbkodetransaksi.Name = "cmbkodetransaksi"
        Me.cmbkodetransaksi.Size = New System.Drawing.Size(27, 25)
        Me.cmbkodetransaksi.TabIndex = 37
        Me.cmbkodetransaksi.Visible = False
        '
        'cmbhargajual
        '
        Me.cmbhargajual.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbhargajual.FormattingEnabled = True
        Me.cmbhargajual.Location = New System.Drawing.Point(308, 491)
        Me.cmbhargajual.Name = "cmbhargajual"
        Me.cmbhargajual.Size = New System.Drawing.Size(27, 25)
        Me.cmbhargajual.TabIndex = 36
        Me.cmbhargajual.Visible = False
        '
        'cmbtanggal
        '
        Me.cmbtanggal.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtanggal.FormattingEnabled = True
        Me.cmbtanggal.Location = New System.Drawing.Point(275, 522)
        Me.cmbtanggal.Name = "cmbtanggal"
        Me.cmbtanggal.Size = New System.Drawing.Size(27, 25)
        Me.cmbtanggal.TabIndex = 35
        Me.cmbtanggal.Visible = False
        '
        'cmbkoderes
        '
        Me.cmbkoderes.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbkoderes.FormattingEnabled = True
        Me.cmbkoderes.Location = New System.Drawing.Point(275, 491)
        Me.cmbkoderes.Name = "cmbkoderes"
        Me.cmbkoderes.Size = New System.Drawing.Size(27, 25)
        Me.cmbkoderes.TabIndex = 34
        Me.cmbkoderes.Visible = False
        '
        'cmbpoinproduk
        '
        Me.cmbpoinproduk.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpoinproduk.FormattingEnabled = True
        Me.cmbpoinproduk.Location = New System.Drawing.Point(242, 522)
        Me.cmbpoinproduk.Name = "cmbpoinproduk"
        Me.cmbpoinproduk.Size = New System.Drawing.Size(27, 25)
        Me.cmbpoinproduk.TabIndex = 33
        Me.cmbpoinproduk.Visible = False
        '
        'cmbnamaproduk
        '
        Me.cmbnamaproduk.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbnamaproduk.FormattingEnabled = True
        Me.cmbnamaproduk.Location = New System.Drawing.Point(242, 491)
        Me.cmbnamaproduk.Name = "cmbnamaproduk"
        Me.cmbnamaproduk.Size = New System.Drawing.Size(27, 25)
        Me.cmbnamaproduk.TabIndex = 32
        Me.cmbnamaproduk.Visible = False
        '
        'cmbsn
        '
        Me.cmbsn.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsn.FormattingEnabled = True
        Me.cmbsn.Location = New System.Drawing.Point(209, 522)
        Me.cmbsn.Name = "cmbsn"
        Me.cmbsn.Size = New System.Drawing.Size(27, 25)
        Me.cmbsn.TabIndex = 31
        Me.cmbsn.Visible = False
        '
        'cmbstatus
        '
        Me.cmbstatus.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstatus.FormattingEnabled = True
        Me.cmbstatus.Location = New System.Drawing.Point(209, 491)
        Me.cmbstatus.Name = "cmbstatus"
        Me.cmbstatus.Size = New System.Drawing.Size(27, 25)
        Me.cmbstatus.TabIndex = 30
        Me.cmbstatus.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Location = New System.Drawing.Point(32, 33)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(336, 3)
        Me.Panel5.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(16, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(372, 506)
        Me.Panel3.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.TxFee)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txSaldoakhir)
        Me.Panel4.Controls.Add(Me.TxKodetrx)
        Me.Panel4.Controls.Add(Me.TxHargajual)
        Me.Panel4.Controls.Add(Me.txTanggal)
        Me.Panel4.Controls.Add(Me.txKoderess)
        Me.Panel4.Controls.Add(Me.txPoinproduk)
        Me.Panel4.Controls.Add(Me.txNamaproduk)
        Me.Panel4.Controls.Add(Me.txSn)
        Me.Panel4.Controls.Add(Me.txStatus)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(18, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(334, 498)
        Me.Panel4.TabIndex = 5
        '
        'TxFee
        '
        Me.TxFee.BackColor = System.Drawing.Color.White
        Me.TxFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxFee.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TxFee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TxFee.Location = New System.Drawing.Point(135, 358)
        Me.TxFee.Name = "TxFee"
        Me.TxFee.Size = New System.Drawing.Size(199, 26)
        Me.TxFee.TabIndex = 24
        Me.TxFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(-3, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 18)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Fee penjualan"
        '
        'txSaldoakhir
        '
        Me.txSaldoakhir.BackColor = System.Drawing.Color.White
        Me.txSaldoakhir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txSaldoakhir.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txSaldoakhir.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txSaldoakhir.Location = New System.Drawing.Point(135, 451)
        Me.txSaldoakhir.Name = "txSaldoakhir"
        Me.txSaldoakhir.ReadOnly = True
        Me.txSaldoakhir.Size = New System.Drawing.Size(199, 26)
        Me.txSaldoakhir.TabIndex = 22
        Me.txSaldoakhir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxKodetrx
        '
        Me.TxKodetrx.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TxKodetrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxKodetrx.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TxKodetrx.ForeColor = System.Drawing.Color.White
        Me.TxKodetrx.Location = New System.Drawing.Point(135, 402)
        Me.TxKodetrx.Name = "TxKodetrx"
        Me.TxKodetrx.ReadOnly = True
        Me.TxKodetrx.Size = New System.Drawing.Size(199, 26)
        Me.TxKodetrx.TabIndex = 21
        Me.TxKodetrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxHargajual
        '
        Me.TxHargajual.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TxHargajual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxHargajual.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TxHargajual.ForeColor = System.Drawing.Color.White
        Me.TxHargajual.Location = New System.Drawing.Point(135, 312)
        Me.TxHargajual.Name = "TxHargajual"
        Me.TxHargajual.ReadOnly = True
        Me.TxHargajual.Size = New System.Drawing.Size(199, 26)
        Me.TxHargajual.TabIndex = 20
        Me.TxHargajual.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txTanggal
        '
        Me.txTanggal.BackColor = System.Drawing.Color.White
        Me.txTanggal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txTanggal.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txTanggal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txTanggal.Location = New System.Drawing.Point(135, 261)
        Me.txTanggal.Name = "txTanggal"
        Me.txTanggal.ReadOnly = True
        Me.txTanggal.Size = New System.Drawing.Size(199, 26)
        Me.txTanggal.TabIndex = 19
        Me.txTanggal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txKoderess
        '
        Me.txKoderess.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txKoderess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txKoderess.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txKoderess.ForeColor = System.Drawing.Color.White
        Me.txKoderess.Location = New System.Drawing.Point(135, 211)
        Me.txKoderess.Name = "txKoderess"
        Me.txKoderess.ReadOnly = True
        Me.txKoderess.Size = New System.Drawing.Size(199, 26)
        Me.txKoderess.TabIndex = 18
        Me.txKoderess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txPoinproduk
        '
        Me.txPoinproduk.BackColor = System.Drawing.Color.White
        Me.txPoinproduk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txPoinproduk.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txPoinproduk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txPoinproduk.Location = New System.Drawing.Point(135, 159)
        Me.txPoinproduk.Name = "txPoinproduk"
        Me.txPoinproduk.ReadOnly = True
        Me.txPoinproduk.Size = New System.Drawing.Size(199, 26)
        Me.txPoinproduk.TabIndex = 16
        Me.txPoinproduk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txNamaproduk
        '
        Me.txNamaproduk.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txNamaproduk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txNamaproduk.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txNamaproduk.ForeColor = System.Drawing.Color.White
        Me.txNamaproduk.Location = New System.Drawing.Point(135, 110)
        Me.txNamaproduk.Name = "txNamaproduk"
        Me.txNamaproduk.ReadOnly = True
        Me.txNamaproduk.Size = New System.Drawing.Size(199, 26)
        Me.txNamaproduk.TabIndex = 15
        Me.txNamaproduk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txSn
        '
        Me.txSn.BackColor = System.Drawing.Color.White
        Me.txSn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txSn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txSn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txSn.Location = New System.Drawing.Point(135, 59)
        Me.txSn.Name = "txSn"
        Me.txSn.ReadOnly = True
        Me.txSn.Size = New System.Drawing.Size(199, 26)
        Me.txSn.TabIndex = 14
        Me.txSn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txStatus
        '
        Me.txStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.txStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txStatus.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txStatus.ForeColor = System.Drawing.Color.White
        Me.txStatus.Location = New System.Drawing.Point(135, 7)
        Me.txStatus.Name = "txStatus"
        Me.txStatus.Size = New System.Drawing.Size(199, 26)
        Me.txStatus.TabIndex = 13
        Me.txStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(-5, 453)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 18)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Saldo akhir"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(-3, 404)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 18)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Kode transaksi"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(-3, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 18)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Harga jual"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(-3, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 18)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Tanggal"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(-3, 213)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Kode reseller"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(-3, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 18)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Poin produk"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(-3, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Nama produk"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(-3, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "SN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(-3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Status"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Location = New System.Drawing.Point(32, 75)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(336, 3)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(29, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Transaksi"
        '
        'cmbKet
        '
        Me.cmbKet.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKet.FormattingEnabled = True
        Me.cmbKet.Location = New System.Drawing.Point(116, 42)
        Me.cmbKet.Name = "cmbKet"
        Me.cmbKet.Size = New System.Drawing.Size(252, 25)
        Me.cmbKet.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(143, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Detail Transaksi"
        '
        'HalamanSetting
        '
        Me.HalamanSetting.BackgroundImage = My.Resources.Resources.Rectangle_241
        Me.HalamanSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HalamanSetting.Controls.Add(Me.Panel6)
        Me.HalamanSetting.Controls.Add(Me.Panel7)
        Me.HalamanSetting.Controls.Add(Me.Label22)
        Me.HalamanSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HalamanSetting.Location = New System.Drawing.Point(0, 0)
        Me.HalamanSetting.Name = "HalamanSetting"
        Me.HalamanSetting.Size = New System.Drawing.Size(402, 612)
        Me.HalamanSetting.TabIndex = 1
        Me.HalamanSetting.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Location = New System.Drawing.Point(32, 33)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(336, 3)
        Me.Panel6.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button27)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.TextBox7)
        Me.Panel7.Controls.Add(Me.TextBox8)
        Me.Panel7.Controls.Add(Me.TextBox9)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Location = New System.Drawing.Point(16, 45)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(372, 491)
        Me.Panel7.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(255, 390)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 31)
        Me.Button3.TabIndex = 40
        Me.Button3.Text = "Simpan"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Image = My.Resources.Resources.icons8_back_481
        Me.Button27.Location = New System.Drawing.Point(164, 439)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(45, 49)
        Me.Button27.TabIndex = 39
        Me.Button27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(48, 390)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 31)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Batal"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(48, 83)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(298, 26)
        Me.TextBox7.TabIndex = 36
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(48, 275)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(298, 96)
        Me.TextBox8.TabIndex = 35
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(48, 160)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(298, 26)
        Me.TextBox9.TabIndex = 34
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Rectangle_4
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(141, 196)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 31)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Browse"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(136, 51)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 18)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Nama outlet"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(105, 248)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(174, 18)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Keterangan tambahan"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(139, 127)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 18)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Logo Outlet"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(143, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 19)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Setting Printer"
        '
        'UserControl16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.HalamanDetailTrx)
        Me.Controls.Add(Me.HalamanSetting)
        Me.DoubleBuffered = True
        Me.Name = "UserControl16"
        Me.Size = New System.Drawing.Size(402, 612)
        Me.HalamanDetailTrx.ResumeLayout(False)
        Me.HalamanDetailTrx.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.HalamanSetting.ResumeLayout(False)
        Me.HalamanSetting.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HalamanDetailTrx As Panel
    Friend WithEvents cmbKet As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txSaldoakhir As TextBox
    Friend WithEvents TxKodetrx As TextBox
    Friend WithEvents TxHargajual As TextBox
    Friend WithEvents txTanggal As TextBox
    Friend WithEvents txKoderess As TextBox
    Friend WithEvents txPoinproduk As TextBox
    Friend WithEvents txNamaproduk As TextBox
    Friend WithEvents txSn As TextBox
    Friend WithEvents txStatus As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents cmbsaldoakhir As ComboBox
    Friend WithEvents cmbkodetransaksi As ComboBox
    Friend WithEvents cmbhargajual As ComboBox
    Friend WithEvents cmbtanggal As ComboBox
    Friend WithEvents cmbkoderes As ComboBox
    Friend WithEvents cmbpoinproduk As ComboBox
    Friend WithEvents cmbnamaproduk As ComboBox
    Friend WithEvents cmbsn As ComboBox
    Friend WithEvents cmbstatus As ComboBox
    Friend WithEvents HalamanSetting As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label22 As Label
    Public WithEvents Button2 As Button
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Public WithEvents Button1 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Private WithEvents Button27 As Button
    Public WithEvents Button3 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents TxFee As TextBox
    Friend WithEvents Label8 As Label
End Class
