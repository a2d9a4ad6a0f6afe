' Declares, as one part of a partial form class, the controls the form holds as fields, plus two
' fields for pointer-drag state. WithEvents lets any method in the class handle a control's events
' through a Handles clause. Each field is Nothing until it is assigned.
Imports System.Drawing.Printing
Imports System.Security.Policy
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Runtime.InteropServices
Imports System.Data.SQLite
Imports System.Text.Json
Imports System.Security.Cryptography
Imports System.Web
Imports ZXing
Imports ZXing.QrCode
Imports ZXing.Common
Imports Microsoft.Win32
Imports System.Security.AccessControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class transaksiFix
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnHisttransfersal As Button
    Friend WithEvents btnTransaksihist As Button
    ''' <summary>
    ''' The eight slidepage panels are separate fields, declared out of numeric order, and nothing
    ''' groups them, so code must name each one.
    ''' </summary>
    Friend WithEvents slidepage8 As Panel
    Friend WithEvents slidepage7 As Panel
    Friend WithEvents slidepage6 As Panel
    Friend WithEvents slidepage5 As Panel
    Friend WithEvents slidepage10 As Panel
    Friend WithEvents slidepage9 As Panel
    Friend WithEvents slidepage12 As Panel
    Friend WithEvents slidepage11 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents btnCariproduk As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button26 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents halamanchat As Panel
    ''' <summary>
    ''' Its CoreWebView2 property stays null until the control's environment is initialized.
    ''' </summary>
    Friend WithEvents webchat As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents cmbNewscontent As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents cmbPesan As ComboBox
    Friend WithEvents halamannotifkosong As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents MenuVoucher As Panel
    Friend WithEvents daftarvoucher As FlowLayoutPanel
    Friend WithEvents UserControl101 As UserControl10
    Friend WithEvents News3 As news
    Friend WithEvents News2 As news
    Friend WithEvents News1 As news
    Friend WithEvents btnRiwayat As Button
    Friend WithEvents buttonsubpulsa As UserControl3

    ''' <summary>
    ''' A Boolean field reads False until something sets it.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Point is a value type, so this field starts at (0,0) and each assignment copies X and Y.
    ''' </summary>
    Dim start_point As Point

End Class
