Imports Newtonsoft.Json

''' <summary>
''' Promo page of transaksiFix (Transaksipromo): cuan, digipost, flash sale, omni channel and
''' transfer.
''' </summary>
Public Class UserControl18
    Function GetkategoriPromo(kategori As String) As String
        Return kategori
    End Function

    Function Getkategori(kategori As String) As String
        Return kategori
    End Function

    Function Getkategoriflash(kategori As String) As String
        Return kategori
    End Function

    Function Getkategoritransfer(kategori As String) As String
        Return kategori
    End Function
End Class
