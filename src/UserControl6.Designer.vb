<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControl6
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents HalamanProdukPPOB As FlowLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PanelProdukPPOB As Panel
    Friend WithEvents PanelTrxPPOB As Panel
    Friend WithEvents txIsi9 As TextBox
    Friend WithEvents txIsi8 As TextBox
    Friend WithEvents txIsi7 As TextBox
    Friend WithEvents txIsi6 As TextBox
    Friend WithEvents txIsi5 As TextBox
    Friend WithEvents txIsi4 As TextBox
    Friend WithEvents txIsi3 As TextBox
    Friend WithEvents txIsi2 As TextBox
    Friend WithEvents txIsi1 As TextBox
    Friend WithEvents TxAksesorisparam9 As TextBox
    Friend WithEvents TxAksesorisparam8 As TextBox
    Friend WithEvents TxAksesorisparam7 As TextBox
    Friend WithEvents TxAksesorisparam6 As TextBox
    Friend WithEvents TxAksesorisparam5 As TextBox
    Friend WithEvents TxAksesorisparam4 As TextBox
    Friend WithEvents TxAksesorisparam3 As TextBox
    Friend WithEvents TxAksesorisparam2 As TextBox
    Friend WithEvents txPoinPPOB As TextBox
    Friend WithEvents txKodebyr As TextBox
End Class
