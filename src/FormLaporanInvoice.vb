Public Class FormLaporanInvoice
    ''' <summary>
    ''' Shows the invoice of the billing entry in LblKode and CmbTagihan. FormPembayaran2 fills the
    ''' viewer itself before showing this form.
    ''' </summary>
    Sub LoadData()
        Dim rp As New LprInvoice
        rp.SetDataSource(SQLTable("select * from VW_TAGIHAN where KODE = ? and TAGIHAN = ?", LblKode.Text, CmbTagihan.Text))
        CrystalReportViewer1.ReportSource = rp
        CrystalReportViewer1.Refresh()
    End Sub

    Private Sub BtnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCari.Click
        FormCari.LblJenis.Text = "3"
        FormCari.Show()
    End Sub

    Private Sub BtnTampilkan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTampilkan.Click
        LoadData()
    End Sub

    Private Sub BtnKeluar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar2.Click
        Me.Close()
    End Sub
End Class
