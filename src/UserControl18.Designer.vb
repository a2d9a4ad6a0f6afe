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
        Me.PageCuan = New System.Windows.Forms.Panel()
        Me.PageDigipost = New System.Windows.Forms.Panel()
        Me.PageSuperSale = New System.Windows.Forms.Panel()
        Me.kategoriFlashsale = New System.Windows.Forms.FlowLayoutPanel()
        Me.halamanTransaksiflashsale = New System.Windows.Forms.Panel()
        Me.Daftarproduk1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PageOmniChannel = New System.Windows.Forms.Panel()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.PageTransfer = New System.Windows.Forms.Panel()
        Me.KONFIRMASITRX = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'PageCuan
        '
        Me.PageCuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageCuan.Name = "PageCuan"
        Me.PageCuan.Visible = False
        '
        'PageDigipost
        '
        Me.PageDigipost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDigipost.Name = "PageDigipost"
        Me.PageDigipost.Visible = False
        '
        'PageSuperSale
        '
        Me.PageSuperSale.Controls.Add(Me.halamanTransaksiflashsale)
        Me.PageSuperSale.Controls.Add(Me.kategoriFlashsale)
        Me.PageSuperSale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageSuperSale.Name = "PageSuperSale"
        Me.PageSuperSale.Visible = False
        '
        'kategoriFlashsale
        '
        Me.kategoriFlashsale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kategoriFlashsale.Name = "kategoriFlashsale"
        '
        'halamanTransaksiflashsale
        '
        Me.halamanTransaksiflashsale.Controls.Add(Me.Daftarproduk1)
        Me.halamanTransaksiflashsale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.halamanTransaksiflashsale.Name = "halamanTransaksiflashsale"
        Me.halamanTransaksiflashsale.Visible = False
        '
        'Daftarproduk1
        '
        Me.Daftarproduk1.AutoScroll = True
        Me.Daftarproduk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Daftarproduk1.Name = "Daftarproduk1"
        '
        'PageOmniChannel
        '
        Me.PageOmniChannel.Controls.Add(Me.WebView21)
        Me.PageOmniChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageOmniChannel.Name = "PageOmniChannel"
        Me.PageOmniChannel.Visible = False
        '
        'WebView21
        '
        Me.WebView21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView21.Name = "WebView21"
        '
        'PageTransfer
        '
        Me.PageTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageTransfer.Name = "PageTransfer"
        Me.PageTransfer.Visible = False
        '
        'KONFIRMASITRX
        '
        Me.KONFIRMASITRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KONFIRMASITRX.Name = "KONFIRMASITRX"
        Me.KONFIRMASITRX.Visible = False
        '
        'UserControl18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.KONFIRMASITRX)
        Me.Controls.Add(Me.PageTransfer)
        Me.Controls.Add(Me.PageOmniChannel)
        Me.Controls.Add(Me.PageSuperSale)
        Me.Controls.Add(Me.PageDigipost)
        Me.Controls.Add(Me.PageCuan)
        Me.Name = "UserControl18"
        Me.Size = New System.Drawing.Size(600, 560)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents PageCuan As Panel
    Public WithEvents PageDigipost As Panel
    Public WithEvents PageSuperSale As Panel
    Public WithEvents kategoriFlashsale As FlowLayoutPanel
    Public WithEvents halamanTransaksiflashsale As Panel
    Public WithEvents Daftarproduk1 As FlowLayoutPanel
    Public WithEvents PageOmniChannel As Panel
    Public WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Public WithEvents PageTransfer As Panel
    Public WithEvents KONFIRMASITRX As Panel
End Class
