' The work report and the invoice, as the report viewer receives them.
Public Class ReportTests
    ''' <summary>
    ''' Shown casts the viewer's first child control to a DataGridView and returns its DataSource as
    ''' a DataTable, so the tests can count and read the rows the report received; if Controls(0) is
    ''' anything else, the cast throws.
    ''' </summary>
    Private Shared Function Shown(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) As DataTable
        Return DirectCast(DirectCast(viewer.Controls(0), DataGridView).DataSource, DataTable)
    End Function

    <Fact>
    Public Sub WorkReportShowsAllOrdersOrOneMonth()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000)
                   Ui.AddOrder("P-0002", 2000)
                   Ui.AddOrder("P-0003", 3000)
                   ' Only P-0002 and P-0003 get explicit year/month values, which the filter steps
                   ' below rely on to tell the three orders apart.
                   ExecSQL("update ORDER1 set TGL_TERIMA = '2026/03' where KODE = 'P-0002'")
                   ExecSQL("update ORDER1 set TGL_TERIMA = '2025/12' where KODE = 'P-0003'")
                   App.FormUtama.BtnLaporan.PerformClick()
                   App.FormUtama.BtnPekerjaan.PerformClick()
                   Dim f = App.FormLaporan
                   ' Opening the work report from the menu shows every order before any month is
                   ' picked.
                   Assert.Equal(3, Shown(f.CrystalReportViewer1).Rows.Count)
                   ' Only the month of the picked date seems to count: 20 December 2026 expects
                   ' P-0001 alone, and 1 March 2026 expects P-0002, set to '2026/03' above.
                   f.DTP.Value = New Date(2026, 12, 20)
                   f.BtnTampilkan.PerformClick()
                   Assert.Equal("P-0001", Shown(f.CrystalReportViewer1).Rows.Cast(Of DataRow).Single()("KODE"))
                   f.DTP.Value = New Date(2026, 3, 1)
                   f.BtnTampilkan.PerformClick()
                   Assert.Equal("P-0002", Shown(f.CrystalReportViewer1).Rows.Cast(Of DataRow).Single()("KODE"))
                   ' BtnSemua drops the month filter and restores all three rows.
                   f.BtnSemua.PerformClick()
                   Assert.Equal(3, Shown(f.CrystalReportViewer1).Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceShowsTheBillingEntryFromScheduleAndFromTheMenu()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   ' Bill 1 for 400000 is stored directly; Schedule then adds bill 2 for 250000
                   ' and opens the invoice showing only that newest entry.
                   ExecSQL("insert into TAGIHAN (KODE,TAGIHAN,JUMLAH,TGL,APPROVE) values ('P-0001','1',400000,'2026/12/01','Approved')")
                   Ui.Schedule("P-0001", 2, "250000")
                   Dim inv = Shown(App.FormLaporanInvoice.CrystalReportViewer1).Rows.Cast(Of DataRow).Single()
                   Assert.Equal("2", inv("TAGIHAN"))
                   Assert.Equal(250000L, inv("JUMLAH"))
                   Assert.Equal("ACME", inv("KLIEN"))
                   App.FormLaporanInvoice.Close()

                   ' The menu path then lets bill 1 be chosen through the search dialog that
                   ' BtnCari opens.
                   App.FormUtama.BtnLaporan.PerformClick()
                   App.FormUtama.BtnInvoice.PerformClick()
                   App.FormLaporanInvoice.BtnCari.PerformClick()
                   Ui.Pick("P-0001", "1")
                   inv = Shown(App.FormLaporanInvoice.CrystalReportViewer1).Rows.Cast(Of DataRow).Single()
                   Assert.Equal("1", inv("TAGIHAN"))
                   Assert.Equal(400000L, inv("JUMLAH"))
                   Assert.Equal("Baliho P-0001", inv("PEKERJAAN"))
               End Sub)
    End Sub
End Class
