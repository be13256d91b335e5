' FormCari, the pick-a-record window behind every Cari button.
Public Class CariTests
    <Fact>
    Public Sub TypingNarrowsTheListByCodeWorkOrClient()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000)
                   Ui.AddOrder("P-0002", 2000)
                   ' An apostrophe in KLIEN checks that the search text reaches the SQL as a
                   ' parameter rather than being spliced into it.
                   ExecSQL("update ORDER1 set KLIEN = 'O''HARA' where KODE = 'P-0002'")
                   App.FormTagihan.Show()
                   App.FormTagihan.BtnCari.PerformClick()
                   Dim grid = App.FormCari.DGV
                   Assert.Equal(2, DirectCast(grid.DataSource, DataTable).Rows.Count)
                   ' Each term matches through a different column (code, work, client), and each
                   ' must leave P-0002 alone.
                   For Each t In {"0002", "Baliho P-0002", "O'HARA"}
                       App.FormCari.TxtCari.Text = t
                       Assert.Equal("P-0002", DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Single()("KODE"))
                   Next
                   ' No boxes means no query failed.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' "4" lists only entries not yet approved, and hands the picked one on to FormApprove.
    <Fact>
    Public Sub ApprovePicksOnlyEntriesNotYetApproved()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Ui.AddOrder("P-0001", 1000000)
                   ' The entry is inserted directly with an empty APPROVE, so the "4" list counts
                   ' it as pending.
                   ExecSQL("insert into TAGIHAN (KODE,TAGIHAN,JUMLAH,TGL,APPROVE) values ('P-0001','1',400000,'2026/12/01','')")
                   Dim f = App.FormApprove
                   f.Show()
                   f.BtnCari2.PerformClick()
                   Ui.Pick("P-0001")
                   Assert.Equal("1", f.LblTagihan.Text)
                   Assert.Equal("400.000", f.LblJmlTagihan.Text)
                   Assert.Equal("Baliho P-0001", f.LblPek.Text)
                   Assert.Equal("ACME", f.LblKlien.Text)
                   Assert.Equal("1000000", f.LblAR.Text)
                   ' AR before and after this approval: 1,000,000 − 400,000 = 600,000, which is
                   ' not zero, so LblLunas stays empty.
                   Assert.Equal("600000", f.LblAR2.Text)
                   Assert.Equal("", f.LblLunas.Text)
                   f.BtnSimpan2.PerformClick()
                   f.BtnCari2.PerformClick()
                   ' After Simpan the entry is Approved, so the "4" list comes back empty.
                   Assert.Equal(0, DirectCast(App.FormCari.DGV.DataSource, DataTable).Rows.Count)
               End Sub)
    End Sub
End Class
