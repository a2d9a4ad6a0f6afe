' Shows the details of the transaction picked in cmbKet and builds a narrow receipt PDF for it. A
' selection copies the entry at the same index from a set of parallel combo boxes into the text
' boxes of detailtrx.UserControl161. It then fills detailtrx's receipt-type and orientation lists
' and writes the PDF next to the executable with iTextSharp. The PDF text is read from this
' control's own text boxes and from cmbKet, and the finished file is loaded into
' detailtrx.WebView22. Button27 switches from the settings panel back to the detail panel.
Imports System.Drawing.Printing
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf


Public Class UserControl16
    ''' <summary>
    ''' Folder of the running assembly; every receipt PDF is written here, so the process needs
    ''' write access to it.
    ''' </summary>
    Public fileSetting As String = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    Private Sub UserControl16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.HalamanDetailTrx.Visible = True
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' The two panels are toggled as a pair, so only the detail panel stays visible.
        Me.HalamanDetailTrx.Visible = True
        Me.HalamanSetting.Visible = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        FolderBrowserDialog1.ShowDialog()

    End Sub
    Private Async Sub cmbKet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKet.SelectedIndexChanged

        Dim kodeProduk As String
        ' Every combo box below is read at cmbKet's index, so all of them must hold one entry per
        ' transaction in the same order; a shorter list throws here, before any receipt is built.
        detailtrx.UserControl161.txStatus.Text = Me.cmbstatus.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txSn.Text = Me.cmbsn.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txNamaproduk.Text = Me.cmbnamaproduk.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txPoinproduk.Text = Me.cmbpoinproduk.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txKoderess.Text = Me.cmbkoderes.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txTanggal.Text = Me.cmbtanggal.Items(cmbKet.SelectedIndex).ToString.Replace("T", " ")
        ' The minus sign is removed before parsing, so a sale stored as -15000 shows as Rp 15,000
        ' with the current culture's group separator; decimals or a value outside the Integer
        ' range throw.
        detailtrx.UserControl161.TxHargajual.Text = "Rp " + String.Format("{0:N0}", Integer.Parse(Me.cmbhargajual.Items(cmbKet.SelectedIndex).ToString.Replace("-", "")))
        detailtrx.UserControl161.TxKodetrx.Text = Me.cmbkodetransaksi.Items(cmbKet.SelectedIndex)
        detailtrx.UserControl161.txSaldoakhir.Text = "Rp " + String.Format("{0:N0}", Integer.Parse(Me.cmbsaldoakhir.Items(cmbKet.SelectedIndex)))
        ' The fee is fixed text, and the total further down parses it back to 1000.
        detailtrx.UserControl161.TxFee.Text = "Rp " + "1000"


        ' The product code is the text before the first dot, and the destination is the text after
        ' it. Without a dot, the receipt shows an empty destination.
        kodeProduk = Me.cmbKet.Text.Split(".")(0)

        Try
            detailtrx.cmbOrientation.Items.Clear()
            detailtrx.CmbStruk.Items.Clear()
            ' ToUpper makes the BYR check case-insensitive. Only codes containing it get Landscape
            ' and the Pembayaran receipt type; all others get Potrait and Penjualan alone. Both
            ' lists are cleared first so that a new selection does not append duplicates.
            If Not (kodeProduk.ToUpper.Contains("BYR")) Then
                detailtrx.cmbOrientation.Items.Add("Potrait")
                detailtrx.CmbStruk.Items.Add("Penjualan")
                detailtrx.CmbStruk.SelectedIndex = 0
                detailtrx.cmbOrientation.SelectedIndex = 0
            Else
                detailtrx.cmbOrientation.Items.Add("Potrait")
                detailtrx.cmbOrientation.Items.Add("Landscape")
                detailtrx.CmbStruk.Items.Add("Penjualan")
                detailtrx.CmbStruk.Items.Add("Pembayaran")
                detailtrx.CmbStruk.SelectedIndex = 0
                detailtrx.cmbOrientation.SelectedIndex = 0
            End If

        Catch ex As Exception

        End Try

        'create file pdf
        ' Ukuran kertas (80mm x 115mm)
        Dim paperWidthMM As Single = 80
        Dim paperHeightMM As Single = 115

        ' Konversi milimeter ke poin (1 mm ≈ 2.835 poin)
        Dim paperWidthPoints As Single = paperWidthMM / 25.4 * 72
        ' 80 / 25.4 * 72 gives about 226.8 points of width, and 115 mm gives about 326.0 points of
        ' height.
        Dim paperHeightPoints As Single = paperHeightMM / 25.4 * 72

        ' Ukuran margin (dalam poin)
        Dim marginLeft As Single = 8.0F
        Dim marginTop As Single = 8.0F
        Dim marginRight As Single = 20.0F
        Dim marginBottom As Single = 30.0F

        ' Membuat objek Document
        Dim pageSize As Rectangle = New Rectangle(paperWidthPoints, paperHeightPoints)
        Dim pdfDocument As Document = New Document(pageSize)

        ' Mengatur margin pada dokumen
        pdfDocument.SetMargins(marginLeft, marginTop, marginRight, marginBottom)

        ' Membuka objek PdfWriter dan menentukan nama file PDF
        Dim outputPath As String = Path.Combine(fileSetting, "output1.pdf")
        Dim writer As PdfWriter
        Try
            Try


                ' FileMode.Create overwrites the file on every selection. If it cannot be opened,
                ' the receipt is written to output.pdf instead, and the viewer shows that file.
                writer = PdfWriter.GetInstance(pdfDocument, New FileStream(outputPath, FileMode.Create))
            Catch ex As Exception
                ' The fallback writer is bound to the same document, so the rest of the receipt
                ' goes to output.pdf unchanged.
                outputPath = Path.Combine(fileSetting, "output.pdf")
                writer = PdfWriter.GetInstance(pdfDocument, New FileStream(outputPath, FileMode.Create))


            End Try

            ' Membuka dokumen PDF
            pdfDocument.Open()

            ' Menambahkan nama agen
            Dim bf As BaseFont = BaseFont.CreateFont(BaseFont.COURIER, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim pdfFont As Font = New Font(bf, 8.0F)

            Dim p1 As Paragraph = New Paragraph("**" + PublicVar.namaagen.ToUpper + "**", pdfFont)
            p1.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(p1)


            Dim paragraph1 As Paragraph = New Paragraph(DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), pdfFont)
            paragraph1.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph1)


            ' Menambahkan spasi kosong
            Dim emptyParagraph As Paragraph = New Paragraph(" ", pdfFont)
            emptyParagraph.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(emptyParagraph)

            ' Menambahkan tulisan "STRUK PEMBELIAN" dengan alignment center

            Dim bf2 As BaseFont = BaseFont.CreateFont(BaseFont.COURIER_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim font2 As Font = New Font(bf2, 10.0F) ' Menambahkan bold style


            Dim p21 As Paragraph = New Paragraph("STRUK PEMBELIAN", font2)
            p21.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(p21)


            ' Menambahkan garis pembatas
            Dim dashedLine3 As Paragraph = New Paragraph("-------------------------------------------", pdfFont)
            dashedLine3.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(dashedLine3)

            ' txTanggal already has its T replaced by a space; if Date.Parse rejects it, the rest
            ' of the receipt is skipped and the catch below reports the error.
            Dim p22 As Paragraph = New Paragraph("Tgl Transaksi:" + Date.Parse(txTanggal.Text).ToString("yyyy-MM-dd HH:mm:ss"), pdfFont)
            p22.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(p22)

            Dim p23 As Paragraph = New Paragraph("Produk       :" + txNamaproduk.Text, pdfFont)
            p23.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(p23)

            ' Same split as kodeProduk, taken again from cmbKet's current text.
            Dim p24 As Paragraph = New Paragraph("Kode produk  :" + Me.cmbKet.Text.Split(".")(0), pdfFont)
            p24.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(p24)

            Dim p25 As Paragraph = New Paragraph("Tujuan       :" + Me.cmbKet.Text.Split(".").ElementAtOrDefault(1), pdfFont)
            p25.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(p25)

            ' Menambahkan garis pembatas
            Dim dashedLine4 As Paragraph = New Paragraph("-------------------------------------------", pdfFont)
            dashedLine4.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(dashedLine4)


            Dim bf3 As BaseFont = BaseFont.CreateFont(BaseFont.COURIER_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim font3 As Font = New Font(bf3, 8.0F) ' Menambahkan bold style

            ' Menambahkan tulisan "No. Seri" dengan alignment center
            Dim paragraph2 As Paragraph = New Paragraph("SN :" + txSn.Text, font3)
            paragraph2.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(paragraph2)


            ' Menambahkan garis pembatas
            Dim dashedLine5 As Paragraph = New Paragraph("-------------------------------------------", pdfFont)
            dashedLine5.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(dashedLine5)

            ' Menambahkan total harga (fee + harga jual)
            Dim Total As Integer = Integer.Parse(TxFee.Text.Trim.Replace("Rp", "").Replace(",", "").Replace(".", "")) + Integer.Parse(TxHargajual.Text.Trim.Replace("Rp", "").Replace(",", "").Replace(".", ""))
            Dim paragraph5 As Paragraph = New Paragraph("Harga       : Rp " + String.Format("{0:N0}", Integer.Parse(Total)), pdfFont)
            paragraph5.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph5)


            ' Menambahkan garis pembatas
            Dim dashedLine10 As Paragraph = New Paragraph("-------------------------------------------", pdfFont)
            dashedLine10.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(dashedLine10)

            ' Menambahkan ucapan terima kasih dengan alignment center
            Dim paragraph11 As Paragraph = New Paragraph("Terimakasih telah mempercayakan transaksi anda kepada kami", pdfFont)
            paragraph11.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(paragraph11)
            pdfDocument.Close()


        Catch ex As Exception
            ' Any failure while writing, such as a bad date or amount, ends the receipt early and
            ' is reported to the user instead of reaching the event caller.
            callMsgbox("Struk transaksi tidak dapat dibuat: " & ex.Message, "Informasi", "info", "OKE")
        Finally
            ' Runs even after an error, so the document is closed and the PDF is finished before
            ' the viewer loads it.
            pdfDocument.Close()
        End Try


        Try
            ' The viewer points at whichever path the writer actually used, output1.pdf or the
            ' fallback. Reload forces a fresh read because every selection reuses the same file
            ' name. WebView21 is hidden so that WebView22 is the one shown, and failures here are
            ' ignored, which leaves the previous view in place.
            detailtrx.WebView22.Source = New System.Uri(outputPath)
            detailtrx.WebView22.Reload()
            detailtrx.WebView21.Visible = False
        Catch ex As Exception

        End Try

    End Sub
End Class
