' Shows the LprRekap report over ORDER1 rows, either all rows or only those whose TGL_TERIMA falls
' in the month and year picked in DTP.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class FormLaporan
    ''' <summary>
    ''' One report instance lives for the whole form; each handler rebinds its data source and
    ''' refreshes the viewer.
    ''' </summary>
    Dim CRR As New LprRekap
    Private Sub FormLaporan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CRR.SetDataSource(SQLTable("select * from ORDER1"))
        CrystalReportViewer1.ReportSource = CRR
        CrystalReportViewer1.Refresh()
    End Sub

    Private Sub BtnTampilkan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTampilkan.Click
        ' Only DTP's month and year are used, so picking any day of a month selects that whole
        ' month.
        CRR.SetDataSource(SQLTable("select * from ORDER1 where Month(TGL_TERIMA) = '" & DTP.Value.Month & "' and Year(TGL_TERIMA) = '" & DTP.Value.Year & "'"))
        CrystalReportViewer1.ReportSource = CRR
        CrystalReportViewer1.Refresh()
    End Sub

    Private Sub BtnSemua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSemua.Click
        CRR.SetDataSource(SQLTable("select * from ORDER1"))
        CrystalReportViewer1.ReportSource = CRR
        CrystalReportViewer1.Refresh()
    End Sub

    Private Sub BtnKeluar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar2.Click
        Me.Close()
    End Sub
End Class
