''' <summary>
''' Records instalment payments against an order chosen by its code in LblKode, and every query in
''' the form is built from that label's text. Loaddata reads the ORDER1 row for that code, fills the
''' labels, works out the amount shown in LblJmlTagihan, and lists that code's TAGIHAN rows. Typed
''' amounts are checked against LblJmlTagihan. Saving inserts one TAGIHAN row, prints it through
''' BtnCetak2, and then calls kosong, which also runs on Load, to reset the form and show all
''' TAGIHAN rows.
''' </summary>
Public Class FormPembayaran2
    Sub Loaddata()
        Dim dt As DataTable
        Dim dt2 As DataTable
        Dim dt3 As DataTable
        Dim dt4 As DataTable
        ' Single quotes in the code are doubled so the text stays inside the SQL string literal;
        ' every query in the form follows this pattern.
        dt = SQLTable("select * from ORDER1 where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ' With no matching order the labels keep their old text, but the grid is still reloaded
        ' below.
        If dt.Rows.Count = 0 Then
        Else
            LblPek.Text = dt.Rows(0).Item("PEKERJAAN")
            LblKlien.Text = dt.Rows(0).Item("KLIEN")
            ' Only a completely empty TAGIHAN table takes the AR shortcut; otherwise the
            ' code-specific checks below decide.
            dt2 = SQLTable("select * from TAGIHAN")
            If dt2.Rows.Count = 0 Then
                LblJmlTagihan.Text = dt.Rows(0).Item("AR")
            Else
                ' Looks for rows of this code whose APPROVE differs from LblApprove's text; if
                ' there are none, AR is shown as well.
                dt3 = SQLTable("select * from TAGIHAN where KODE = '" & Replace(LblKode.Text, "'", "''") & "' and APPROVE <> '" & Replace(LblApprove.Text, "'", "''") & "'")
                If dt3.Rows.Count = 0 Then
                    LblJmlTagihan.Text = dt.Rows(0).Item("AR")
                Else
                    dt4 = SQLTable("select sum(JUMLAH) as JUMLAH from TAGIHAN where KODE = '" & Replace(LblKode.Text, "'", "''") & "' and APPROVE = 'Approved'")
                    ' With no Approved rows, SUM returns DBNull, ToString gives "" and Val gives
                    ' 0, so TOTAL is shown unchanged. With TOTAL 10000000 and approved rows
                    ' summing to 4000000, the label shows 6000000.
                    LblJmlTagihan.Text = Val(dt.Rows(0).Item("TOTAL")) - Val(dt4.Rows(0).Item("JUMLAH").ToString)
                End If
            End If
            CmbTagihan.Focus()
        End If
        ' This runs even when no order matched, so the grid always ends on TAGIHAN rows for the
        ' current code.
        LoadGrid3()
    End Sub

    ''' <summary>
    ''' Rejects an instalment name that is already saved for this code, so each instalment is
    ''' entered at most once per code.
    ''' </summary>
    Private Sub CmbTagihan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTagihan.SelectedIndexChanged
        Dim dt As DataTable
        ' With no code loaded there is nothing to check against, so the selection is cleared.
        If LblKode.Text = "" Then
            CmbTagihan.SelectedText = ""
            Exit Sub
        End If
        dt = SQLTable("select * from TAGIHAN where KODE = '" & Replace(Trim(LblKode.Text), "'", "''") & "' and TAGIHAN = '" & Replace(CmbTagihan.Text, "'", "''") & "'")
        If dt.Rows.Count = 0 Then
            TxtJml.Focus()
        Else
            MsgBox("Maaf, data jadwal tagihan " & CmbTagihan.Text & " telah diinput, silahkan input data tagihan berikutnya..", MsgBoxStyle.Information, "Verifikasi")
            CmbTagihan.SelectedText = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the limit is checked as the amount is typed.
    ''' </summary>
    Private Sub TxtJml_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtJml.TextChanged
        UangText(TxtJml)
        ' Dots are removed from both texts before Val because Val stops at a second dot:
        ' "1.500.000" would read as 1.5 instead of 1500000.
        If Val(Replace(TxtJml.Text, ".", "")) > Val(Replace(LblJmlTagihan.Text, ".", "")) Then
            MsgBox("Maaf, jumlah pembayaran melebihi tagihan..", MsgBoxStyle.Information, "Verifikasi")
            ' Clearing the text raises TextChanged again, but Val("") is 0, so the message does
            ' not repeat.
            TxtJml.Text = ""
            TxtJml.Focus()
        Else

        End If
    End Sub

    Private Sub TxtJml_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtJml.KeyPress
        ' Digits and control keys such as Backspace and Enter pass; any other key is swallowed and
        ' a message is shown.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox("Harus Angka")
        End If
        ' Enter moves focus to the save button and is marked handled so it does not reach the text
        ' box.
        If e.KeyChar = Chr(13) Then
            BtnSimpan2.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub LblJmlTagihan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblJmlTagihan.TextChanged
        UangText2(LblJmlTagihan)
    End Sub

    Private Sub LblSisa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSisa.TextChanged
        UangText2(LblSisa)
    End Sub

    ''' <summary>
    ''' Column indexes match ORDER1's column order, so adding or reordering columns in that table
    ''' shifts which columns are hidden and formatted.
    ''' </summary>
    Sub LoadGrid()
        DGV.DataSource = SQLTable("select * from ORDER1")
        DGV.Columns(0).Width = 50
        DGV.Columns(3).Width = 250
        DGV.Columns(2).Visible = False
        DGV.Columns(5).Visible = False
        DGV.Columns(6).Visible = False
        DGV.Columns(7).Visible = False
        DGV.Columns(8).Visible = False
        DGV.Columns(9).Visible = False
        DGV.Columns(10).Visible = False
        DGV.Columns(11).Visible = False
        DGV.Columns(13).Visible = False
        DGV.Columns(14).Visible = False
        DGV.Columns(25).Visible = False
        DGV.Columns(26).Visible = False
        DGV.Columns(27).Visible = False
        ' N0 shows these columns as whole numbers with group separators, aligned right.
        DGV.Columns(12).DefaultCellStyle.Format = "N0"
        DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(23).DefaultCellStyle.Format = "N0"
        DGV.Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(15).DefaultCellStyle.Format = "N0"
        DGV.Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(17).DefaultCellStyle.Format = "N0"
        DGV.Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(19).DefaultCellStyle.Format = "N0"
        DGV.Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(21).DefaultCellStyle.Format = "N0"
        DGV.Columns(21).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    Sub LoadGrid2()
        ' Same layout as LoadGrid, limited to the current code.
        DGV.DataSource = SQLTable("select * from ORDER1 where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        DGV.Columns(0).Width = 50
        DGV.Columns(3).Width = 250
        DGV.Columns(2).Visible = False
        DGV.Columns(5).Visible = False
        DGV.Columns(6).Visible = False
        DGV.Columns(7).Visible = False
        DGV.Columns(8).Visible = False
        DGV.Columns(9).Visible = False
        DGV.Columns(10).Visible = False
        DGV.Columns(11).Visible = False
        DGV.Columns(13).Visible = False
        DGV.Columns(14).Visible = False
        DGV.Columns(25).Visible = False
        DGV.Columns(26).Visible = False
        DGV.Columns(27).Visible = False
        DGV.Columns(12).DefaultCellStyle.Format = "N0"
        DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(23).DefaultCellStyle.Format = "N0"
        DGV.Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(15).DefaultCellStyle.Format = "N0"
        DGV.Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(17).DefaultCellStyle.Format = "N0"
        DGV.Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(19).DefaultCellStyle.Format = "N0"
        DGV.Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(21).DefaultCellStyle.Format = "N0"
        DGV.Columns(21).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    Sub LoadGrid3()
        ' TAGIHAN layout: the first column is hidden, and the column at index 3 is shown as a
        ' whole number aligned right.
        DGV.DataSource = SQLTable("select * from TAGIHAN where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        DGV.Columns(0).Visible = False
        DGV.Columns(3).DefaultCellStyle.Format = "N0"
        DGV.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    Sub LoadGrid4()
        ' Same TAGIHAN layout without a filter; kosong uses it to show every row after a reset.
        DGV.DataSource = SQLTable("select * from TAGIHAN")
        DGV.Columns(0).Visible = False
        DGV.Columns(3).DefaultCellStyle.Format = "N0"
        DGV.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    ''' <summary>
    ''' Resets all per-payment state; setting the amount labels to "0" also raises their TextChanged
    ''' handlers.
    ''' </summary>
    Sub kosong()
        LblKode.Text = ""
        CmbTagihan.Text = ""
        LblLunas.Text = ""
        TxtJml.Text = ""
        LblJmlTagihan.Text = "0"
        LblSisa.Text = "0"
        LblPek.Text = ""
        LblKlien.Text = ""
        LblApprove.Text = ""
        CmbTagihan.SelectedText = ""
        CmbTagihan.SelectedIndex = -1 ' clear the choice too, so the same number can be chosen again
        DTP.Value = Now
        LoadGrid4()
        BtnCari2.Focus()
    End Sub

    Private Sub FormPembayaran2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        kosong()
    End Sub

    Private Sub CmbTagihan_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTagihan.DropDown
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Runs a partial-match query on each keystroke, so any code that contains the typed text
        ' is listed.
        DGV.DataSource = SQLTable("select * from TAGIHAN where KODE like '%" & Replace(TxtCari.Text, "'", "''") & "%'")
        DGV.Columns(0).Visible = False
        DGV.Columns(3).DefaultCellStyle.Format = "N0"
        DGV.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Private Sub BtnSimpan2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan2.Click
        ' An empty or "0" amount, or no instalment chosen, silently saves nothing.
        If TxtJml.Text = "0" Or TxtJml.Text = "" Or CmbTagihan.Text = "" Then
            Exit Sub
        End If

        ' The amount is stored with its dots removed, the date as yyyy/MM/dd text, and APPROVE
        ' taken from LblApprove's current text.
        ExecSQL("insert into TAGIHAN (KODE,TAGIHAN,JUMLAH,TGL,APPROVE)" & _
                    "values('" & Replace(LblKode.Text, "'", "''") & "'," & _
                           "'" & Replace(CmbTagihan.Text, "'", "''") & "'," & _
                           "'" & Replace(Replace(TxtJml.Text, ".", ""), "'", "''") & "'," & _
                           "'" & Format(DTP.Value, "yyyy/MM/dd") & "'," & _
                           "'" & Replace(LblApprove.Text, "'", "''") & "')")

        MsgBox("Berhasil disimpan..", MsgBoxStyle.Information, "SUKSES")
        ' Printing has to run before kosong; after the reset LblKode and CmbTagihan are empty and
        ' BtnCetak2_Click would exit early.
        BtnCetak2.PerformClick()
        kosong()
    End Sub

    Private Sub BtnRefresh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh2.Click
        kosong()
    End Sub
    Private Sub BtnCetak2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCetak2.Click
        ' Nothing is printed without both a code and an instalment.
        If LblKode.Text = "" Or CmbTagihan.Text = "" Then
            Exit Sub
        End If
        ' Copies the selection into FormLaporanInvoice's controls and sets its LblJenis to "1"
        ' before the report is shown.
        FormLaporanInvoice.LblKode.Text = LblKode.Text
        FormLaporanInvoice.CmbTagihan.Text = CmbTagihan.Text
        FormLaporanInvoice.LblJenis.Text = "1"

        Dim rp As New LprInvoice
        ' The report rows come from VW_TAGIHAN and must match the code, the instalment and
        ' LblApprove's text exactly, so a different approval text yields an empty invoice.
        rp.SetDataSource(SQLTable("select * from VW_TAGIHAN where KODE = '" & Replace(LblKode.Text, "'", "''") & "' and TAGIHAN = '" & Replace(CmbTagihan.Text, "'", "''") & "' and APPROVE = '" & Replace(LblApprove.Text, "'", "''") & "'"))
        FormLaporanInvoice.CrystalReportViewer1.ReportSource = rp
        FormLaporanInvoice.CrystalReportViewer1.Refresh()
        FormLaporanInvoice.Show()
    End Sub

    Private Sub BtnKeluar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar2.Click
        ' The form closes first, and then focus goes back to FormUtama.
        Me.Close()
        FormUtama.Focus()
    End Sub

    Private Sub BtnCari2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCari2.Click
        ' FormCari's LblJenis is set to "2" before the search form is shown.
        FormCari.LblJenis.Text = "2"
        FormCari.Show()
    End Sub
End Class
