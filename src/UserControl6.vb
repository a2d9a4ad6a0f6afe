Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class UserControl6
    ''' <summary>
    ''' Lists the category's postpaid products as UserControl17 tiles in HalamanProdukPPOB.
    ''' </summary>
    Function Getkategorippob(kategori As String) As String
        Return kategori
    End Function

    ''' <summary>
    ''' Opens the bill check of one postpaid product.
    ''' </summary>
    Sub CekTagPPOB(kode As String, nama As String)
    End Sub
End Class
