''' <summary>
''' Lists records for the caller to pick one. LoadData fills the grid from VW_TAGIHAN or ORDER1,
''' chosen by the mode in LblJenis, and keeps the rows whose KODE, PEKERJAAN or KLIEN contain the
''' typed text. It runs on load and again on each change to TxtCari. A double-click on a data row or
''' Enter in the grid calls Pilih, which copies cells of the current row into the calling form's
''' default instance, makes that form reload, then closes this window. The caller must set LblJenis
''' before Show, since Load reads it at once.
''' </summary>
Public Class FormCari
    ''' <summary>
    ''' LblJenis tells who opened the search: "1" FormTagihan and "2" FormPembayaran2 pick an
    ''' order, "3" FormLaporanInvoice a billing entry, "4" FormApprove an entry not yet approved.
    ''' </summary>
    Sub LoadData()
        ' The typed text is wrapped in % so LIKE matches it anywhere, and an empty box gives %%,
        ' which lists every row. Passing it as a parameter three times keeps a quote such as
        ' O'HARA from breaking the SQL.
        Dim Cari As String = "%" & TxtCari.Text & "%"
        If LblJenis.Text = "3" Then
            DGV.DataSource = SQLTable("select * from VW_TAGIHAN where (KODE like ? or PEKERJAAN like ? or KLIEN like ?)", Cari, Cari, Cari)
        ElseIf LblJenis.Text = "4" Then
            DGV.DataSource = SQLTable("select * from VW_TAGIHAN where (KODE like ? or PEKERJAAN like ? or KLIEN like ?) and APPROVE <> 'Approved'", Cari, Cari, Cari)
        Else
            DGV.DataSource = SQLTable("select * from ORDER1 where KODE like ? or PEKERJAAN like ? or KLIEN like ?", Cari, Cari, Cari)
        End If
    End Sub

    ''' <summary>
    ''' Hands the current row on to the form that opened the search, then closes.
    ''' </summary>
    Sub Pilih()
        ' There is no current row when the filter leaves the list empty.
        If DGV.CurrentRow Is Nothing Then Exit Sub
        Dim r As DataGridViewRow = DGV.CurrentRow
        If LblJenis.Text = "1" Then
            FormTagihan.LblKode.Text = r.Cells("KODE").Value
            FormTagihan.LoadData()
        ElseIf LblJenis.Text = "2" Then
            FormPembayaran2.LblKode.Text = r.Cells("KODE").Value
            FormPembayaran2.Loaddata()
        ElseIf LblJenis.Text = "3" Then
            FormLaporanInvoice.LblKode.Text = r.Cells("KODE").Value
            FormLaporanInvoice.CmbTagihan.Text = r.Cells("TAGIHAN").Value
            FormLaporanInvoice.LoadData()
        ElseIf LblJenis.Text = "4" Then
            FormApprove.LblKode.Text = r.Cells("KODE").Value
            FormApprove.LblTagihan.Text = r.Cells("TAGIHAN").Value
            FormApprove.LblJmlTagihan.Text = r.Cells("JUMLAH").Value
            FormApprove.LblPek.Text = r.Cells("PEKERJAAN").Value
            FormApprove.LblKlien.Text = r.Cells("KLIEN").Value
            FormApprove.LoadData()
        End If
        ' A LblJenis outside 1 to 4 hands nothing on but still closes the window.
        Me.Close()
    End Sub

    Private Sub FormCari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        LoadData()
    End Sub

    Private Sub DGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        ' RowIndex is -1 for a double-click on the column header, which would pick no record.
        If e.RowIndex >= 0 Then Pilih()
    End Sub

    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Pilih()
        End If
    End Sub

    Private Sub BtnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar.Click
        Me.Close()
    End Sub
End Class
