Imports System.Data.SQLite
''' <summary>
''' Favourites editor: a Pilihan_ tile for each active menu item, the chosen five in PilihanAtas
''' and the rest in PilihanBawah (Pilihan_ moves them). Simpan stores the choice in param
''' 'menupilihan' as "x|a|b|c|d|e", where UserControl10_Load reads it, and rebuilds the menu.
''' </summary>
Public Class MenuPilihan
    Private Sub MenuPilihan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both rows are emptied first, so loading the form again does not add a second set of
        ' tiles.
        PilihanAtas.Controls.Clear()
        PilihanBawah.Controls.Clear()
        Dim dipilih As String() = {}
        Dim db As New ClassDB
        db.KoneksiSQLite(koneksiLite)
        db.commandLite.CommandText = "select nilai from param where param='menupilihan'"
        Dim nilai = db.commandLite.ExecuteScalar()
        db.connLite.Close()
        ' The saved value is lowered so the matching below ignores case; index 0 holds the "x"
        ' marker.
        If nilai IsNot Nothing Then dipilih = nilai.ToString.ToLower.Split("|")
        For i = 0 To PublicVar.MenuAll.Count - 1
            ' The text is converted to Boolean for this test, the same way UserControl10_Load does
            ' it.
            If PublicVar.MenuAll(i).GetValue("value").ToString = True Then
                Dim tile As New Pilihan_
                tile.Name = PublicVar.MenuAll(i).GetValue("id").ToString
                tile.Button30.Text = tile.Name.ToUpper
                ' The search starts at index 1, skipping the marker, so only the five favourite
                ' slots count.
                Dim terpilih As Boolean = Array.IndexOf(dipilih, tile.Name.ToLower, 1) > 0
                tile.btnMinus.Visible = terpilih
                tile.btnPlus.Visible = Not terpilih
                If terpilih Then PilihanAtas.Controls.Add(tile) Else PilihanBawah.Controls.Add(tile)
            End If
        Next
    End Sub

    Private Sub btnSimpan_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        Dim nilai As String = "x"
        ' Five slots are always written, in PilihanAtas order. With two tiles, pulsa and pln, the
        ' value becomes "x|pulsa|pln|||", and any tile past the fifth is dropped.
        For i = 0 To 4
            nilai &= "|" & If(i < PilihanAtas.Controls.Count, PilihanAtas.Controls(i).Name, "")
        Next
        Dim db As New ClassDB
        db.KoneksiSQLite(koneksiLite)
        db.commandLite.CommandText = "update param set nilai=? where param='menupilihan'"
        db.commandLite.Parameters.Add(New SQLiteParameter With {.Value = nilai})
        db.commandLite.ExecuteNonQuery()
        db.connLite.Close()
        ' The panels are emptied before UserControl10_Load rebuilds them from the new value,
        ' because that load only adds tiles and would otherwise duplicate them.
        With transaksiFix.UserControl101
            For Each panel As Control In { .menuPilihanTrxAtas, .PanelProdukPasca, .PanelProdukaktivasi, .menuProdukCuan, .panelProdukEwallet, .panelProdukPrabayar, .panelProdukvoucher}
                panel.Controls.Clear()
            Next
            .UserControl10_Load(Nothing, Nothing)
        End With
        Me.Close()
    End Sub
End Class
