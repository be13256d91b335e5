''' <summary>
''' Records the payment date for the next unpaid installment of an ORDER1 row and lists the rows
''' that already have one saved. LoadData reads the row whose KODE is in LblKode, picks the first of
''' four TAGIHAN columns still equal to "0", locks CmbTagihan to that number and puts the remaining
''' balance in LblSisa. BtnSimpan writes DTP's date, that balance and the installment number back to
''' the same row. kosong then clears the inputs and reloads the grid.
''' </summary>
Public Class FormTagihan

    Private Sub BtnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar.Click
        Me.Close()
    End Sub

    Private Sub BtnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCari.Click
        ' LblJenis is set to "1" before FormCari is shown, using FormCari's default instance.
        FormCari.LblJenis.Text = "1"
        FormCari.Show()
    End Sub
    ''' <summary>
    ''' Expects LblKode to match an existing row, because dt.Rows(0) throws on an empty result.
    ''' Single quotes are doubled so the code stays inside the SQL literal.
    ''' </summary>
    Sub LoadData()
        Dim dt As DataTable = SQLTable("select * from ORDER1 where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ' Installments are tested in order 1 to 4, and only the first still at "0" is chosen. If
        ' none is "0", CmbTagihan keeps whatever text and enabled state it already had.
        If dt.Rows(0)("TAGIHAN_1") = "0" Then
            CmbTagihan.Text = "1"
            CmbTagihan.Enabled = False
            ' TGL_BAYAR_INPUT holds the number of the last installment whose date was saved. If it
            ' still points at the previous installment, or this one has no stored date, DTP keeps
            ' its current value.
            If dt.Rows(0)("TGL_BAYAR_INPUT").ToString = "" Then

            Else
                DTP.Value = dt.Rows(0)("TGL_BAYAR_1")
            End If

        ElseIf dt.Rows(0)("TAGIHAN_2") = "0" Then
            CmbTagihan.Text = "2"
            CmbTagihan.Enabled = False
            If dt.Rows(0)("TGL_BAYAR_INPUT").ToString = "1" Then

            ElseIf Not IsDBNull(dt.Rows(0)("TGL_BAYAR_2")) Then
                DTP.Value = dt.Rows(0)("TGL_BAYAR_2")
            End If

        ElseIf dt.Rows(0)("TAGIHAN_3") = "0" Then
            CmbTagihan.Text = "3"
            CmbTagihan.Enabled = False
            If dt.Rows(0)("TGL_BAYAR_INPUT").ToString = "2" Then

            ElseIf Not IsDBNull(dt.Rows(0)("TGL_BAYAR_3")) Then
                DTP.Value = dt.Rows(0)("TGL_BAYAR_3")
            End If

        ElseIf dt.Rows(0)("TAGIHAN_4") = "0" Then
            CmbTagihan.Text = "4"
            CmbTagihan.Enabled = False
            If dt.Rows(0)("TGL_BAYAR_INPUT").ToString = "3" Then

            ElseIf Not IsDBNull(dt.Rows(0)("TGL_BAYAR_4")) Then
                DTP.Value = dt.Rows(0)("TGL_BAYAR_4")
            End If

        End If
        ' Val turns empty or non-numeric text into 0. For example, TOTAL 1000000 with installments
        ' 400000, 0, 0 and 0 gives 600000. Assigning Text raises LblSisa_TextChanged.
        LblSisa.Text = dt.Rows(0)("TOTAL") - (Val(dt.Rows(0)("TAGIHAN_1")) + Val(dt.Rows(0)("TAGIHAN_2")) + Val(dt.Rows(0)("TAGIHAN_3")) + Val(dt.Rows(0)("TAGIHAN_4")))
    End Sub

    Private Sub LblSisa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblSisa.TextChanged
        ' Runs on every change of the balance text, including those from LoadData and kosong.
        ' BtnSimpan removes "." from this text before storing it as AR.
        UangText2(LblSisa)
    End Sub

    Private Sub BtnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan.Click
        ' Only "1" to "4" lead to a save. After kosong, CmbTagihan is empty, so the click exits
        ' silently. The number written to TGL_BAYAR_INPUT is what LoadData and LoadGrid read back.
        If CmbTagihan.Text = "1" Then
            ExecSQL("update ORDER1 set TGL_BAYAR_1 = '" & Format(DTP.Value, "yyyy/MM/dd") & "', AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "',TGL_BAYAR_INPUT = '1' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "2" Then
            ExecSQL("update ORDER1 set TGL_BAYAR_2 = '" & Format(DTP.Value, "yyyy/MM/dd") & "', AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "',TGL_BAYAR_INPUT = '2' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "3" Then
            ExecSQL("update ORDER1 set TGL_BAYAR_3 = '" & Format(DTP.Value, "yyyy/MM/dd") & "', AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "',TGL_BAYAR_INPUT = '3' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "4" Then
            ExecSQL("update ORDER1 set TGL_BAYAR_4 = '" & Format(DTP.Value, "yyyy/MM/dd") & "', AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "',TGL_BAYAR_INPUT = '4' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        Else
            Exit Sub
        End If
        MsgBox("Berhasil disimpan..", vbInformation, "SUKSES")
        ' Clears LblKode and CmbTagihan, so a repeated click saves nothing until a row is loaded
        ' again.
        kosong()
    End Sub

    Sub LoadGrid()
        ' Rows where TGL_BAYAR_INPUT is NULL are excluded too, since NULL <> '' is not true in
        ' SQL.
        DGV.DataSource = SQLTable("select * from ORDER1 where TGL_BAYAR_INPUT  <> ''")
        ' Every index below depends on ORDER1's column order through select *, so a reordered or
        ' added column shifts which columns are hidden or formatted.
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
        DGV.Columns(15).Visible = False

        DGV.Columns(17).Visible = False
        DGV.Columns(19).Visible = False
        DGV.Columns(21).Visible = False

        DGV.Columns(25).Visible = False

        ' N0 shows thousands separators without decimals.
        DGV.Columns(12).DefaultCellStyle.Format = "N0"
        DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(23).DefaultCellStyle.Format = "N0"
        DGV.Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Private Sub FormTagihan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        kosong()
    End Sub

    Private Sub FormTagihan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FormUtama.Focus()
    End Sub

    Sub kosong()
        ' Called from Load, Refresh and after each save, so the grid always reflects the latest
        ' saved dates.
        LoadGrid()
        DTP.Value = Now
        LblKode.Text = ""
        LblSisa.Text = "0"
        CmbTagihan.Text = ""
        CmbTagihan.Enabled = False
        BtnSimpan.Enabled = True
        BtnUpdate.Enabled = False
        BtnCari.Focus()
    End Sub

    Private Sub DGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick

    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        kosong()
    End Sub

    Private Sub DTP_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP.CloseUp
        ' After a date is picked, focus moves on to saving.
        BtnSimpan.Focus()
    End Sub
End Class
