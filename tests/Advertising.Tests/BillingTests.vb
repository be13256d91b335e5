' Billing schedule (FormPembayaran2), approval (FormApprove), reminder (FormTagihan).
Public Class BillingTests
    ''' <summary>
    ''' Approves an entry as a user does: it opens FormApprove's search, picks the first listed row
    ''' with that KODE, sets the paid date and saves. No instalment is given to Pick, so when one
    ''' order has two pending entries it takes whichever is listed first.
    ''' </summary>
    Private Shared Sub Approve(ByVal kode As String, ByVal paid As Date)
        Dim f = App.FormApprove
        f.Show()
        f.BtnCari2.PerformClick()
        Ui.Pick(kode)
        f.DTP.Value = paid
        f.BtnSimpan2.PerformClick()
    End Sub

    <Fact>
    Public Sub ScheduleAndApproveUntilPaidInFull()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   Ui.Schedule("P-0001", 1, "400000")
                   ' Single fails unless scheduling wrote exactly one TAGIHAN row.
                   Dim entry = SQLTable("select * from TAGIHAN").Rows.Cast(Of DataRow).Single()
                   Assert.Equal(400000L, entry("JUMLAH"))
                   Assert.Equal("", entry("APPROVE"))
                   Assert.Equal(Format(Now, "yyyy/MM/dd"), entry("TGL"))
                   Assert.True(App.FormLaporanInvoice.Visible)

                   Approve("P-0001", New Date(2027, 1, 10))
                   Dim r = Ui.Order("P-0001")
                   Assert.Equal(400000L, r("TAGIHAN_1"))
                   Assert.Equal("2027/01/10", r("TGL_BAYAR_1"))
                   ' AR is TOTAL less the approved instalments: 1,000,000 − 400,000 = 600,000, and
                   ' KET stays empty while something is still owed.
                   Assert.Equal(600000L, r("AR"))
                   Assert.Equal("", r("KET"))
                   Assert.Equal("Approved", SQLTable("select APPROVE from TAGIHAN").Rows(0)(0))

                   ' The reminder for an order approved before any reminder date was saved.
                   App.FormUtama.BtnIngat2.PerformClick()
                   App.FormTagihan.BtnCari.PerformClick()
                   Ui.Pick("P-0001")
                   ' With instalment 1 approved, the reminder moves on to instalment 2.
                   Assert.Equal("2", App.FormTagihan.CmbTagihan.Text)

                   Ui.Schedule("P-0001", 2, "600000")
                   ' The bill that pays in full picked first, then another one approved.
                   Ui.AddOrder("P-0002", 1000000)
                   Ui.Schedule("P-0002", 1, "100000")
                   App.FormApprove.BtnCari2.PerformClick()
                   Ui.Pick("P-0001")
                   Approve("P-0002", New Date(2027, 2, 1))
                   ' The first pick of P-0001 would pay its order in full, but P-0002 still owes
                   ' 900,000, so LUNAS here would mean state from that pick was carried over.
                   Assert.Equal("", Ui.Order("P-0002")("KET"))
                   Approve("P-0001", New Date(2027, 2, 10))
                   r = Ui.Order("P-0001")
                   Assert.Equal(600000L, r("TAGIHAN_2"))
                   ' 400,000 + 600,000 covers the 1,000,000 total, so AR reaches 0 and KET becomes
                   ' LUNAS.
                   Assert.Equal(0L, r("AR"))
                   Assert.Equal("LUNAS", r("KET"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SecondOrderInTheSameWindowKeepsItsInstalment()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   Ui.AddOrder("P-0002", 1000000)
                   Ui.Schedule("P-0001", 1, "300000")
                   Ui.Schedule("P-0002", 1, "200000")
                   ' P-0002 is scheduled in the FormPembayaran2 window still open from P-0001, and
                   ' its entry must be instalment 1, not a value left over from the first order.
                   Assert.Equal("1", SQLTable("select TAGIHAN from TAGIHAN where KODE = 'P-0002'").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub AmountAboveWhatIsOwedAndRepeatedOrMissingInstalmentAreRefused()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   Ui.Schedule("P-0001", 1, "400000")
                   ' Closing the window lets the next access create a new default instance, and
                   ' clearing Messages leaves only this check's boxes to count.
                   App.FormPembayaran2.BtnKeluar2.PerformClick()
                   Ui.Messages.Clear()
                   Dim f = App.FormPembayaran2
                   f.Show()
                   f.BtnCari2.PerformClick()
                   Ui.Pick("P-0001")
                   ' The full 1,000,000 is owed, shown with dots as thousand separators.
                   Assert.Equal("1.000.000", f.LblJmlTagihan.Text)
                   f.CmbTagihan.SelectedIndex = 0
                   ' Instalment 1 already has an entry, so choosing it raises a box at once.
                   Assert.StartsWith("Maaf, data jadwal tagihan 1 telah diinput", Ui.Messages.Single())
                   f.CmbTagihan.SelectedIndex = 1
                   f.TxtJml.Text = "1000001"
                   Assert.Equal("Maaf, jumlah pembayaran melebihi tagihan..", Ui.Messages.Last())
                   ' 1,000,001 is above the 1,000,000 owed, so the amount is refused and the box
                   ' emptied, which leaves the Simpan after it with nothing to save.
                   Assert.Equal("", f.TxtJml.Text)
                   f.BtnSimpan2.PerformClick()
                   ' With no instalment chosen, Simpan must refuse the 500,000 as well, so only
                   ' the first entry remains.
                   f.CmbTagihan.SelectedIndex = -1
                   f.TxtJml.Text = "500000"
                   f.BtnSimpan2.PerformClick()
                   Assert.Equal(1, SQLTable("select * from TAGIHAN").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReminderPicksTheNextUnpaidInstalmentAndSavesItsDate()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   App.FormUtama.BtnIngat2.PerformClick()
                   Dim f = App.FormTagihan
                   f.BtnCari.PerformClick()
                   Ui.Pick("P-0001")
                   Assert.Equal("1", f.CmbTagihan.Text)
                   Assert.False(f.CmbTagihan.Enabled)
                   Assert.Equal("1.000.000", f.LblSisa.Text)
                   f.DTP.Value = New Date(2027, 1, 15)
                   f.BtnSimpan.PerformClick()
                   Dim r = Ui.Order("P-0001")
                   Assert.Equal("2027/01/15", r("TGL_BAYAR_1"))
                   Assert.Equal("1", r("TGL_BAYAR_INPUT"))
                   Assert.Equal(1000000L, r("AR"))
                   Assert.Equal("P-0001", DirectCast(f.DGV.DataSource, DataTable).Rows(0)("KODE"))
               End Sub)
    End Sub
End Class
