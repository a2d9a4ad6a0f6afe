<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl10
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txKomisitukar As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents daftardownline As FlowLayoutPanel
    Friend WithEvents paneldownlinekosong As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents daftarprodukbank As FlowLayoutPanel
    Friend WithEvents Label25 As Label
    Friend WithEvents txNominal As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txTujuan As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txTampungantrx As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents tglakhirmutasi As DateTimePicker
    Friend WithEvents tglawalmutasi As DateTimePicker
    Friend WithEvents HalamanHistoryTransaksi As FlowLayoutPanel
    Friend WithEvents Halamanhistorydatanotif As Panel
    Friend WithEvents txHalamandatanotif As TextBox
    Friend WithEvents txMarkupreff As TextBox
    Friend WithEvents Label33 As Label
End Class
