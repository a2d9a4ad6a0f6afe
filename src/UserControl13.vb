''' <summary>
''' TRF-DANA product tile of the withdraw page: the product tile of UserControl4, whose click
''' writes "kode|nama|Rp harga|poin" into the profile page's txTampungantrx.
''' </summary>
Public Class UserControl13
    Inherits UserControl4
End Class
