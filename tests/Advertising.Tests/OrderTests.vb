' The order list and search, add, update, delete, and emptying the database.
Public Class OrderTests
    ''' <summary>
    ''' Calls the protected OnKeyPress by reflection, so the control's KeyPress handlers run on the
    ''' given args and the caller can read Handled afterwards.
    ''' </summary>
    Private Shared Sub Press(ByVal c As Control, ByVal key As Char, ByVal e As KeyPressEventArgs)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' Adds an order through FormTambah as a user fills it in.
    Private Shared Sub AddOrder(ByVal pek As String, ByVal klien As String, ByVal biro As String, ByVal harga As String, ByVal pt As Boolean, ByVal pot As String, ByVal received As Date)
        Dim f = App.FormTambah
        f.Show()
        f.DTP.Value = received
        f.TxtPek.Text = pek
        f.TxtKlien.Text = klien
        f.TxtBiro.Text = biro
        f.TxtHarga.Text = harga
        ' Only the PT option is ever set; when pt is False the form keeps its default choice.
        If pt Then f.RBPT2.Checked = True
        f.TxtPot.Text = pot
        f.BtnSimpan.PerformClick()
    End Sub

    <Fact>
    Public Sub AddSavesTaxDiscountTotalAndReceivedDate()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   App.FormTambah.Show()
                   Assert.Equal("P-0001", App.FormTambah.LblKode.Text)
                   AddOrder("Baliho", "ACME", "BIRO A", "1000000", True, "50000", New Date(2026, 3, 9))
                   Dim r = Ui.Order("P-0001")
                   ' The values fit PT on a price of 1,000,000: PPN 10% = 100,000 and PPH 2% =
                   ' 20,000, so TOTAL = 1,000,000 + 100,000 − 20,000 − 50,000 = 1,030,000. A new
                   ' order's AR starts equal to that total.
                   Assert.Equal(100000L, r("PPN_PT"))
                   Assert.Equal(20000L, r("PPH_PT"))
                   Assert.Equal(0L, r("PPN_CV"))
                   Assert.Equal(1030000L, r("TOTAL"))
                   Assert.Equal(1030000L, r("AR"))
                   Assert.Equal(50000L, r("POTONGAN"))
                   ' Only the year and month of the received date are stored, and GRUP joins the
                   ' year with the unpadded month, so 2026 and 3 give 20263.
                   Assert.Equal("2026/03", r("TGL_TERIMA"))
                   Assert.Equal("20263", r("GRUP"))
                   ' After a save the form is ready again with the next code.
                   Assert.Equal("P-0002", App.FormTambah.LblKode.Text)

                   ' The price edited after the tax and discount: the total keeps them.
                   Dim f = App.FormTambah
                   f.TxtHarga.Text = "1000000"
                   f.RBPT2.Checked = True
                   f.TxtPot.Text = "50000"
                   f.TxtHarga.Text = "2000000"
                   f.BtnSimpan.PerformClick()
                   ' 2,000,000 + 100,000 − 20,000 − 50,000 = 2,030,000, so the tax still comes
                   ' from the 1,000,000 price; recomputed on 2,000,000 it would give 2,130,000.
                   Assert.Equal(2030000L, Ui.Order("P-0002")("TOTAL"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CodeFollowsTheHighestCodeAndDiscountTakesDigitsOnly()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   ExecSQL("insert into ORDER1 (KODE) values ('P-0041')")
                   App.FormTambah.Show()
                   ' A bare row coded P-0041 makes the next code P-0042, so the number follows the
                   ' highest code, not the row count.
                   Assert.Equal("P-0042", App.FormTambah.LblKode.Text)
                   Dim letter As New KeyPressEventArgs("a"c)
                   Press(App.FormTambah.TxtPot, "a"c, letter)
                   ' Handled set to True keeps the letter out of the discount box.
                   Assert.True(letter.Handled)
                   Assert.Equal("Harus Angka", Ui.Messages.Single())
                   Dim digit As New KeyPressEventArgs("5"c)
                   Press(App.FormTambah.TxtPot, "5"c, digit)
                   Assert.False(digit.Handled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchMatchesCodeWorkClientOrAgencyAndTakesQuotes()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   AddOrder("Baliho", "ACME", "BIRO A", "1000", False, "0", Now)
                   AddOrder("Spanduk", "O'HARA", "BIRO B", "2000", False, "0", Now)
                   ' Clears the boxes raised by the two adds, so the final Assert.Empty checks the
                   ' searches alone.
                   Ui.Messages.Clear()
                   Dim f = App.Form1
                   f.Show()
                   Assert.Equal(2, DirectCast(f.DGV.DataSource, DataTable).Rows.Count)
                   For Each t In {"P-0002", "Spanduk", "O'HARA", "BIRO B"}
                       f.TxtCari.Text = t
                       Assert.Equal("P-0002", DirectCast(f.DGV.DataSource, DataTable).Rows.Cast(Of DataRow).Single()("KODE"))
                   Next
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateKeepsTaxTotalAndReceivedDateAndSavesChanges()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   AddOrder("Baliho", "ACME", "BIRO A", "1000000", True, "50000", New Date(2025, 11, 20))
                   Dim f = App.Form1
                   f.Show()
                   ' BtnUpdate2 works on the selected row of Form1's grid.
                   f.DGV.Rows(0).Selected = True
                   f.BtnUpdate2.PerformClick()
                   Dim u = App.FormUpdate
                   ' The PT choice is restored from the saved row.
                   Assert.True(u.RBPT2.Checked)
                   u.TxtKlien.Text = "BETA"
                   u.BtnSimpan.PerformClick()
                   Dim r = Ui.Order("P-0001")
                   Assert.Equal("BETA", r("KLIEN"))
                   Assert.Equal(100000L, r("PPN_PT"))
                   Assert.Equal(20000L, r("PPH_PT"))
                   Assert.Equal(1030000L, r("TOTAL"))
                   ' Saving the edit leaves the tax, the total and the received month as they
                   ' were.
                   Assert.Equal("2025/11", r("TGL_TERIMA"))

                   ' A second click on the cleared form saves nothing.
                   u.BtnSimpan.PerformClick()
                   Assert.Equal("BETA", Ui.Order("P-0001")("KLIEN"))

                   ' The price edited: the total keeps the tax and discount boxes.
                   f.DGV.Rows(0).Selected = True
                   f.BtnUpdate2.PerformClick()
                   u.TxtHarga.Text = "2000000"
                   u.BtnSimpan.PerformClick()
                   ' 2,000,000 + 100,000 − 20,000 − 50,000 = 2,030,000, the same arithmetic as in
                   ' FormTambah.
                   Assert.Equal(2030000L, Ui.Order("P-0001")("TOTAL"))

                   ' An order without tax updated next in the same window keeps no tax.
                   AddOrder("Spanduk", "ACME", "BIRO A", "500000", False, "0", Now)
                   f.DGV.Rows(1).Selected = True
                   f.BtnUpdate2.PerformClick()
                   u.BtnSimpan.PerformClick()
                   Assert.Equal(0L, Ui.Order("P-0002")("PPN_PT"))
                   ' A PT choice left in FormUpdate by P-0001 would add tax here, whereas an order
                   ' saved without tax keeps its total of 500,000.
                   Assert.Equal(500000L, Ui.Order("P-0002")("TOTAL"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedOrderAndF2EmptiesTheDatabase()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   AddOrder("Baliho", "ACME", "BIRO A", "1000", False, "0", Now)
                   AddOrder("Spanduk", "BETA", "BIRO B", "2000", False, "0", Now)
                   ExecSQL("insert into TAGIHAN (KODE, TAGIHAN, JUMLAH) values ('P-0001', '1', 500)")
                   Dim f = App.Form1
                   f.Show()
                   ' Clearing the selection first makes P-0002 the only selected row when delete
                   ' runs.
                   f.DGV.ClearSelection()
                   f.DGV.Rows(1).Selected = True
                   f.BtnHapus2.PerformClick()
                   Assert.Equal("P-0001", SQLTable("select KODE from ORDER1").Rows.Cast(Of DataRow).Single()(0))

                   App.FormUtama.Show()
                   ' Calling OnKeyDown by reflection stands in for pressing F2 on FormUtama, which
                   ' opens FormHapus.
                   GetType(Form).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App.FormUtama, {New KeyEventArgs(Keys.F2)})
                   Assert.True(App.FormHapus.Visible)
                   App.FormHapus.ButtonX1.PerformClick()
                   Assert.Equal(0, SQLTable("select * from ORDER1").Rows.Count)
                   ' Emptying the database clears TAGIHAN as well as ORDER1, including the entry
                   ' left for P-0001.
                   Assert.Equal(0, SQLTable("select * from TAGIHAN").Rows.Count)
               End Sub)
    End Sub
End Class
