' Shows a transaction that UserControl161 already holds and turns it into a receipt, either drawn
' on a printer page through PrintDocument1 or written as a small PDF with iTextSharp. Both paths
' read the same UserControl161 fields at the moment they run: date, product name, cmbKet, serial,
' fee and selling price. Panel1 works as a drag handle for moving the form. The drag flag and
' start_point are shared by the three mouse handlers, and MouseDown must set them before MouseMove
' moves anything. CmbStruk picks which of two web views is visible.
Imports System.Drawing.Printing
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Public Class detailtrx
    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on Panel1, so MouseMove ignores plain
    ''' hovering.
    ''' </summary>
    Private drag As Boolean = False
    ''' <summary>
    ''' Cursor position inside Panel1 at the moment the button went down, used as the offset kept
    ''' while dragging.
    ''' </summary>
    Private start_point As New Point(0, 0)

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        start_point = New Point(e.X, e.Y)
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            ' The form's new location is the cursor's converted screen position minus the offset
            ' from MouseDown, so the form moves by as much as the mouse does.
            Dim p As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(p.X - start_point.X, p.Y - start_point.Y)
        End If
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        PageSetupDialog1.ShowDialog()
    End Sub
    Dim folderDialog As New FolderBrowserDialog()
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Switches UserControl161 from the detail page to the settings page, toggling both panels
        ' so only one of them is visible.
        UserControl161.HalamanSetting.Visible = True
        UserControl161.HalamanDetailTrx.Visible = False
    End Sub
    ''' <summary>
    ''' Draws the whole receipt on a single page, since nothing sets HasMorePages. Each line sits 20
    ''' units below the previous one at a fixed x of 0, except the header at 10.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            Try
                Dim row As Integer = 0
                Dim column As Integer = 0
                Dim Y_axis As Integer = 0
                Dim fontBody As New System.Drawing.Font("Arial", 12) ' Set the font and size
                Dim fontSN As New System.Drawing.Font("Courier New", 10) ' Set the font and size
                Dim font2 As New System.Drawing.Font("Courier New", 8) ' Set the font and size
                Dim textBrush As Brush = System.Drawing.Brushes.Black ' Set the font color
                Dim textFormat As New StringFormat()
                ' Tracing the steps: header at 20, print time at 40, blank line at 60, title at
                ' 80, and so on down to the thank-you line at 300.
                Y_axis = 20
                e.Graphics.DrawString("**Toko Makmur**", fontBody, textBrush, 10, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString(Now.ToString("yyyy-MM-dd HH:mm:ss"), fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString(" ", fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("STRUK PEMBELIAN", fontSN, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("-------------------------------------------", fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                ' DateTime.Parse uses the current culture. If it or a later Integer.Parse throws,
                ' drawing stops at that line and the catch swallows the error, so the page comes
                ' out only partly drawn.
                e.Graphics.DrawString("Tgl Transaksi:" & DateTime.Parse(UserControl161.txTanggal.Text).ToString("yyyy-MM-dd HH:mm:ss"), fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("Produk       :" & UserControl161.txNamaproduk.Text, fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                ' The product code is the part of cmbKet before the first dot and the destination
                ' the part after it. Without a dot, the destination is left empty.
                e.Graphics.DrawString("Kode produk  :" & UserControl161.cmbKet.Text.Split(".")(0), fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("Tujuan       :" & UserControl161.cmbKet.Text.Split(".").ElementAtOrDefault(1), fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("-------------------------------------------", fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                e.Graphics.DrawString("SN :" & UserControl161.txSn.Text, font2, textBrush, 0, Y_axis)

                Y_axis = Y_axis + 20
                e.Graphics.DrawString("-------------------------------------------", fontBody, textBrush, 0, Y_axis)
                Y_axis = Y_axis + 20
                Dim totalbayar As Integer
                ' Strips "Rp" and the thousands separators (comma or dot), then adds the fee to the
                ' selling price. Example: "Rp 1,500" + "Rp 10,000" gives 11500, printed as
                ' "Rp 11,500". The group separator follows the current culture.
                totalbayar = Integer.Parse(UserControl161.TxFee.Text.Trim().Replace("Rp", "").Replace(",", "").Replace(".", "")) + Integer.Parse(UserControl161.TxHargajual.Text.Trim().Replace("Rp", "").Replace(",", "").Replace(".", ""))
                ' N0 inserts the current culture's group separator and no decimals, so the total
                ' is printed as a whole amount.
                e.Graphics.DrawString("Harga       : Rp " & String.Format("{0:N0}", Integer.Parse(totalbayar)), fontBody, textBrush, 0, Y_axis)

                Y_axis = Y_axis + 20
                e.Graphics.DrawString("-------------------------------------------", fontBody, textBrush, 0, Y_axis)

                Y_axis = Y_axis + 20
                e.Graphics.DrawString("Terimakasih telah mempercayakan transaksi anda kepada kami", fontBody, textBrush, 0, Y_axis)
                ' The fonts are released only after every line has been drawn.
                fontBody.Dispose()
                fontSN.Dispose()
                font2.Dispose()
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        MyBase.Dispose()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Receipt size for the PDF. At 72 points per inch, 80 mm becomes 80 / 25.4 * 72 ≈ 226.8
        ' points and 115 mm becomes about 326.0 points.
        Dim widthMm As Single = 80 ' Width in millimeters
        Dim heightMm As Single = 115 ' Height in millimeters

        ' Convert millimeters to points
        Dim widthPoints As Single = widthMm / 25.4 * 72
        Dim heightPoints As Single = heightMm / 25.4 * 72
        ' Margins are in points, so the text area is about 210.8 points wide after the 8-point
        ' side margins.
        Dim marginLeft As Single = 8
        Dim marginRight As Single = 8
        Dim marginTop As Single = 20
        Dim marginBottom As Single = 30
        Dim receiptSize As New iTextSharp.text.Rectangle(widthPoints, heightPoints)
        Dim pdfDocument As New Document(receiptSize)
        pdfDocument.SetMargins(marginLeft, marginRight, marginTop, marginBottom)
        ' Output file path
        Dim outputFilePath As String = "output.pdf"
        Try
            ' Create a new PDF document
            Dim writer As PdfWriter = PdfWriter.GetInstance(pdfDocument, New FileStream(outputFilePath, FileMode.Create))
            ' The writer must be attached to the document before Open, and content can only be
            ' added after Open.
            pdfDocument.Open()

            ' Add some content to the PDF
            Dim courierFont As BaseFont = BaseFont.CreateFont(BaseFont.COURIER, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim bodyFont As New iTextSharp.text.Font(courierFont, 8)
            Dim paragraph1 As New Paragraph("**Toko Makmur**", bodyFont)

            paragraph1.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph1)

            Dim paragraph2 As New Paragraph(Now.ToString("yyyy-MM-dd HH:mm:ss"), bodyFont)
            paragraph2.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph2)
            Dim paragraph5 As New Paragraph(" ", bodyFont)
            paragraph5.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph5)

            ' The title uses bold Courier at 10 points and is centred, while the body text stays
            ' at 8 points and is left-aligned.
            Dim baseFont2 As BaseFont = BaseFont.CreateFont(BaseFont.COURIER_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim font2 As New iTextSharp.text.Font(baseFont2, 10)
            Dim paragraphSTRUK As New Paragraph("STRUK PEMBELIAN", font2)
            paragraphSTRUK.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(paragraphSTRUK)

            Dim paragraph3 As New Paragraph("-------------------------------------------", bodyFont)
            ' The dashed separators are justified rather than left-aligned.
            paragraph3.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(paragraph3)

            Dim paragraph6 As New Paragraph("Tgl Transaksi:" & DateTime.Parse(UserControl161.txTanggal.Text).ToString("yyyy-MM-dd HH:mm:ss"), bodyFont)
            paragraph6.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph6)

            Dim paragraph7 As New Paragraph("Produk       :" & UserControl161.txNamaproduk.Text, bodyFont)
            paragraph7.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph7)

            Dim paragraph8 As New Paragraph("Kode produk  :" & UserControl161.cmbKet.Text.Split(".")(0), bodyFont)
            paragraph8.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph8)

            Dim paragraph9 As New Paragraph("Tujuan       :" & UserControl161.cmbKet.Text.Split(".").ElementAtOrDefault(1), bodyFont)
            paragraph9.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph9)

            Dim paragraph4 As New Paragraph("-------------------------------------------", bodyFont)
            paragraph4.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(paragraph4)
            ' The serial line is set in bold 8-point Courier and centred so that it stands out
            ' from the body.
            Dim baseFont3 As BaseFont = BaseFont.CreateFont(BaseFont.COURIER_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            Dim font3 As New iTextSharp.text.Font(baseFont3, 8)
            Dim paragraphSN As New Paragraph("SN :" & UserControl161.txSn.Text, font3)
            paragraphSN.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(paragraphSN)

            Dim paragraph07 As New Paragraph("-------------------------------------------", bodyFont)
            paragraph07.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(paragraph07)
            Dim totalbayar As Integer
            ' Same fee plus selling price total as on the printed page. A value that still
            ' contains other text after stripping makes Integer.Parse throw, and the catch below
            ' handles it.
            totalbayar = Integer.Parse(UserControl161.TxFee.Text.Trim().Replace("Rp", "").Replace(",", "").Replace(".", "")) + Integer.Parse(UserControl161.TxHargajual.Text.Trim().Replace("Rp", "").Replace(",", "").Replace(".", ""))
            Dim paragraph03 As New Paragraph("Harga       : Rp " & String.Format("{0:N0}", Integer.Parse(totalbayar)), bodyFont)
            paragraph03.Alignment = Element.ALIGN_LEFT
            pdfDocument.Add(paragraph03)
            Dim paragraph01 As New Paragraph("-------------------------------------------", bodyFont)
            paragraph01.Alignment = Element.ALIGN_JUSTIFIED
            pdfDocument.Add(paragraph01)

            Dim paragraph0 As New Paragraph("Terimakasih telah mempercayakan transaksi anda kepada kami", bodyFont)
            paragraph0.Alignment = Element.ALIGN_CENTER
            pdfDocument.Add(paragraph0)

            ' Close the document
            pdfDocument.Close()
        Catch ex As Exception
            ' Any failure, from a bad date or amount to the output file being locked, is reported
            ' with the exception message instead of being raised.
            callMsgbox("Struk transaksi tidak dapat dibuat: " & ex.Message, "Informasi", "info", "OKE")
        Finally
            ' Close the document in a finally block
            pdfDocument.Close()
        End Try
    End Sub

    Private Sub CmbStruk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStruk.SelectedIndexChanged
        ' ToUpper makes the comparison ignore the item's case.
        If CmbStruk.SelectedItem.ToString.ToUpper = "PEMBAYARAN" Then
            ' Only this branch reloads a page. The other web view keeps whatever it already shows.
            WebView21.Source = New Uri("https://portal.example/cetakstruk.php")
            WebView21.Refresh()
            WebView21.Visible = True
            WebView22.Visible = False
        Else
            WebView22.Visible = True
            WebView21.Visible = False

        End If
    End Sub

    Private Async Sub UserControl161_Load(sender As Object, e As EventArgs) Handles UserControl161.Load
        Try
            ' Setting SelectedIndex raises SelectedIndexChanged when the index changes, so the
            ' matching web view is chosen as soon as the control loads. Errors such as a combo box
            ' with no items are ignored.
            cmbOrientation.SelectedIndex = 0
            CmbStruk.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub
End Class
