''' <summary>
''' Voucher tile of the Promo page; transaksiFix.Button12_Click fills it.
''' </summary>
Public Class UserControl12
End Class
