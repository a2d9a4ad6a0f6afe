Imports mainForm.My.MyProject

''' <summary>
''' Tests the main window's history pages and the transaction detail window, using the records
''' served to the logged-in user. The constructor runs on the form thread through AppFixture.Ui and
''' reuses the window that MainWindow leaves logged in with its menu open. ShowHistory opens the
''' history page, sets both date pickers and then presses one of the MenuHistori buttons. The dates
''' must be set before that press, because each list is built from the dates shown at the moment of
''' the click. Changing only the pickers and pressing btnCariproduk searches again in the kind of
''' list already chosen.
''' </summary>
<Collection("app")>
Public Class HistoryTests
    Private Main As mainForm.transaksiFix

    Public Sub New()
        AppFixture.Ui(Sub() Main = AppFixture.MainWindow())
    End Sub

    ''' <summary>
    ''' Card names are transaction or transfer codes, read in the panel's control order, so the
    ''' assertions check both which entries are listed and their order.
    ''' </summary>
    Private Function Shown() As List(Of String)
        Return Main.HalamanHistoryTransaksi.Controls.Cast(Of Control).Select(Function(c) c.Name).ToList()
    End Function

    ''' <summary>
    ''' Pickers are set before the kind button is pressed, because that press builds the list from
    ''' them.
    ''' </summary>
    Private Sub ShowHistory(button As String, dari As Date, sampai As Date)
        AppFixture.Click(Main, "btnRiwayat")
        Main.tglawalmutasi.Value = dari
        Main.tglakhirmutasi.Value = sampai
        AppFixture.Click(Main.MenuHistori, button)
    End Sub

    <Fact>
    Public Sub HistoryListsEachKindByDateRange()
        AppFixture.Ui(Sub()
                          ' A one-day range gives a single card whose destination field is empty.
                          ' Pressing btnCariproduk again with the same dates must give that same
                          ' single entry.
                          ShowHistory("btnTransaksihist", #11/30/2026#, #11/30/2026#)
                          Assert.Equal({"TRX900000"}, Shown())
                          Assert.Equal("", CType(Main.HalamanHistoryTransaksi.Controls(0), mainForm.UserControl7).txtujuan.Text)
                          AppFixture.Click(Main, "btnCariproduk")
                          Assert.Equal({"TRX900000"}, Shown())
                          ' Keeping a reference to the old card shows that a new search disposes
                          ' it, rather than only taking it out of the panel.
                          Dim card = Main.HalamanHistoryTransaksi.Controls(0)
                          ShowHistory("btnTransaksihist", #12/2/2026#, #12/3/2026#)
                          Assert.True(card.IsDisposed)
                          Assert.Equal("Riwayat Transaksi", Main.txHeadertrx.Text)
                          Assert.Equal({"TRX900002", "TRX900001"}, Shown())
                          ' Transfer history lists transfer codes instead of transaction codes.
                          ShowHistory("btnHisttransfersal", #12/1/2026#, #12/3/2026#)
                          Assert.Equal({"TRF0001"}, Shown())
                          ' Balance mutation puts transactions and transfers in one list.
                          ShowHistory("btnMutsaldo", #12/1/2026#, #12/2/2026#)
                          Assert.Equal({"TRX900001", "TRF0001"}, Shown())
                          ' btnCariproduk keeps the mutation kind, so new dates narrow this same
                          ' list.
                          Main.tglawalmutasi.Value = #12/3/2026#
                          Main.tglakhirmutasi.Value = #12/3/2026#
                          AppFixture.Click(Main, "btnCariproduk")
                          Assert.Equal({"TRX900002"}, Shown())
                          Assert.False(Main.Halamanhistorydatanotif.Visible)
                          ' A range with no records leaves the panel empty and shows the no-data
                          ' notice, which stays hidden while cards are listed.
                          Main.tglawalmutasi.Value = #1/1/2020#
                          Main.tglakhirmutasi.Value = #1/31/2020#
                          AppFixture.Click(Main, "btnCariproduk")
                          Assert.Empty(Shown())
                          Assert.True(Main.Halamanhistorydatanotif.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub DetailWindowFollowsTheChosenEntryAndWritesReceipts()
        AppFixture.Ui(Sub()
                          ShowHistory("btnTransaksihist", #12/2/2026#, #12/3/2026#)
                          ' The card is looked up by its name, which is the transaction code.
                          Dim card = CType(Main.HalamanHistoryTransaksi.Controls("TRX900001"), mainForm.UserControl7)
                          card.DetailToolStripMenuItem.PerformClick()
                          Dim detail = Forms.detailtrx
                          Assert.True(detail.Visible)
                          Dim uc = detail.UserControl161
                          Assert.Equal("TRX900001", uc.TxKodetrx.Text)
                          ' The file is deleted first, so the Exists check proves that changing
                          ' the selection wrote it.
                          IO.File.Delete("output1.pdf")
                          ' Choosing entry 0 moves the detail to the other transaction and writes
                          ' output1.pdf.
                          uc.cmbKet.SelectedIndex = 0
                          Assert.Equal("TRX900002", uc.TxKodetrx.Text)
                          Assert.True(IO.File.Exists("output1.pdf"), "output1.pdf")
                          ' the receipt's own stream is left to the collector; then the file is held as a viewer would
                          GC.Collect()
                          GC.WaitForPendingFinalizers()
                          ' FileShare.None locks output1.pdf. Choosing entry 1 must still work and
                          ' point the viewer at output.pdf.
                          Using held As New IO.FileStream("output1.pdf", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                              uc.cmbKet.SelectedIndex = 1
                          End Using
                          Assert.EndsWith("output.pdf", detail.WebView22.Source.ToString())
                          ' The file is deleted so that the Button3 check proves a new write.
                          IO.File.Delete("output.pdf")
                          ' The detail window has buttons with the same names as buttons inside
                          ' UserControl161. This picks the first match that lies outside that
                          ' control.
                          Dim own = Function(name As String) CType(detail.Controls.Find(name, True).First(Function(b) Not uc.Contains(b)), Button)
                          ' the designer keeps the pdf and printer buttons hidden: their clicks are raised directly
                          AppFixture.ClickTile(own("Button3"))
                          Assert.True(IO.File.Exists("output.pdf"), "output.pdf")
                          ' Mono has no printer here: the preview also opens its own message; both are closed
                          Dim previewed = False
                          ' The preview opens modally inside the click, so this timer ticks in
                          ' that modal loop. It runs once: it records whether the preview is
                          ' visible, then closes the message and printing dialogs and the preview,
                          ' so the click can return.
                          Dim closer As New Timer With {.Interval = 300}
                          AddHandler closer.Tick, Sub()
                                                      previewed = detail.PrintPreviewDialog1.Visible
                                                      closer.Stop()
                                                      For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm" OrElse x.GetType().Name = "PrintingDialog").ToList()
                                                          f.Close()
                                                      Next
                                                      detail.PrintPreviewDialog1.Close()
                                                  End Sub
                          closer.Start()
                          AppFixture.ClickTile(own("Button1"))
                          Assert.True(previewed, "preview")
                          ' Hiding the window keeps it from being left open for later tests.
                          detail.Hide()
                      End Sub)
    End Sub
End Class
