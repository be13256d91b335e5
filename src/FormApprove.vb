''' <summary>
''' Approves one instalment payment of an order and updates that order's outstanding balance. kosong
''' clears the labels and reloads the ORDER1 grid, both on load and after each save. LoadData reads
''' the order's AR for the code in LblKode and subtracts the instalment amount, which gives the new
''' balance in LblAR2 and the LUNAS mark in LblLunas. The save handler writes those labels into
''' TAGIHAN and ORDER1. Only LoadData fills LblAR2 and LblLunas, so it must run for the current
''' order before saving.
''' </summary>
Public Class FormApprove

    ''' <summary>
    ''' Doubles every single quote so the text stays inside one quoted SQL literal; a'b becomes
    ''' a''b.
    ''' </summary>
    Private Function Kutip(ByVal teks As String) As String
        Return Replace(teks, "'", "''")
    End Function

    Sub LoadData()
        Dim dt As DataTable = SQLTable("select * from ORDER1 where KODE = '" & Kutip(LblKode.Text) & "'")
        ' If no order has this code, the method returns and every label keeps its earlier value.
        If dt.Rows.Count = 0 Then Exit Sub
        LblAR.Text = dt.Rows(0)("AR")
        ' Val stops at the first character it cannot read as part of a number, so "1.500.000"
        ' would read as 1.5. With the dots stripped it reads 1500000; an AR of 5000000 then gives
        ' 3500000.
        LblAR2.Text = Val(LblAR.Text) - Val(Replace(LblJmlTagihan.Text, ".", ""))
        ' Only an exact "0" marks the order paid in full; otherwise LblLunas is emptied, so a bill
        ' picked before this one leaves no mark.
        If LblAR2.Text = "0" Then
            LblLunas.Text = "LUNAS"
        Else
            LblLunas.Text = ""
        End If
    End Sub

    Private Sub LblJmlTagihan_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblJmlTagihan.TextChanged
        ' Runs on every change to the amount label; LoadData and the save handler remove each "."
        ' from this text before using it.
        UangText2(LblJmlTagihan)
    End Sub

    ''' <summary>
    ''' Shows every ORDER1 row. Columns are hidden or formatted as N0 and right-aligned by position,
    ''' so the layout follows the column order of select *. It needs at least 28 columns, or
    ''' Columns(27) throws.
    ''' </summary>
    Sub LoadGrid()
        DGV.DataSource = (SQLTable("select * from ORDER1"))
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

    Private Sub FormApprove_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' kosong also fills the grid, so the form opens with all orders listed.
        kosong()
    End Sub

    ''' <summary>
    ''' Clears every label and sets DTP to the current time before reloading the grid, so no values
    ''' from the previous approval can be saved again.
    ''' </summary>
    Sub kosong()
        LblKode.Text = ""
        DTP.Value = Now
        LblTagihan.Text = ""

        LblJmlTagihan.Text = ""

        LblAR.Text = ""
        LblAR2.Text = ""
        LblLunas.Text = ""

        LoadGrid()
        BtnCari2.Focus()
    End Sub

    Private Sub BtnSimpan2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan2.Click
        ' Only the exact text "0" is skipped, and without a message; an empty amount goes on to
        ' the instalment check.
        If LblJmlTagihan.Text = "0" Then
        Else
            ' The instalment number picks one of four TAGIHAN_n/TGL_BAYAR_n column pairs. Any
            ' other value writes nothing and leaves the form as it is.
            If LblTagihan.Text = "1" Then
                ' TAGIHAN is matched on both the order code and the instalment number, so only
                ' that instalment's row is marked Approved.
                ExecSQL("update TAGIHAN set APPROVE = 'Approved' where KODE = '" & Kutip(LblKode.Text) & "' and TAGIHAN = '" & Kutip(LblTagihan.Text) & "'")

                ' The dots are stripped from the amount, and AR and KET come from LoadData's
                ' labels. In the Format pattern, "/" becomes the current culture's date separator.
                ExecSQL("update ORDER1 set TAGIHAN_1 = '" & Kutip(Replace(LblJmlTagihan.Text, ".", "")) & "', " & _
                        " TGL_BAYAR_1 = '" & Format(DTP.Value, "yyyy/MM/dd") & "'," & _
                        "AR = '" & Kutip(LblAR2.Text) & "'," & _
                        "KET = '" & Kutip(LblLunas.Text) & "'" & _
                        " where KODE = '" & Kutip(LblKode.Text) & "'")

            ElseIf LblTagihan.Text = "2" Then
                ExecSQL("update TAGIHAN set APPROVE = 'Approved' where KODE = '" & Kutip(LblKode.Text) & "' and TAGIHAN = '" & Kutip(LblTagihan.Text) & "'")

                ExecSQL("update ORDER1 set TAGIHAN_2 = '" & Kutip(Replace(LblJmlTagihan.Text, ".", "")) & "', " & _
                        " TGL_BAYAR_2 = '" & Format(DTP.Value, "yyyy/MM/dd") & "'," & _
                        "AR = '" & Kutip(LblAR2.Text) & "'," & _
                        "KET = '" & Kutip(LblLunas.Text) & "'" & _
                        " where KODE = '" & Kutip(LblKode.Text) & "'")

            ElseIf LblTagihan.Text = "3" Then
                ExecSQL("update TAGIHAN set APPROVE = 'Approved' where KODE = '" & Kutip(LblKode.Text) & "' and TAGIHAN = '" & Kutip(LblTagihan.Text) & "'")

                ExecSQL("update ORDER1 set TAGIHAN_3 = '" & Kutip(Replace(LblJmlTagihan.Text, ".", "")) & "', " & _
                        " TGL_BAYAR_3 = '" & Format(DTP.Value, "yyyy/MM/dd") & "'," & _
                        "AR = '" & Kutip(LblAR2.Text) & "'," & _
                        "KET = '" & Kutip(LblLunas.Text) & "'" & _
                        " where KODE = '" & Kutip(LblKode.Text) & "'")

            ElseIf LblTagihan.Text = "4" Then
                ExecSQL("update TAGIHAN set APPROVE = 'Approved' where KODE = '" & Kutip(LblKode.Text) & "' and TAGIHAN = '" & Kutip(LblTagihan.Text) & "'")

                ExecSQL("update ORDER1 set TAGIHAN_4 = '" & Kutip(Replace(LblJmlTagihan.Text, ".", "")) & "', " & _
                        " TGL_BAYAR_4 = '" & Format(DTP.Value, "yyyy/MM/dd") & "'," & _
                        "AR = '" & Kutip(LblAR2.Text) & "'," & _
                        "KET = '" & Kutip(LblLunas.Text) & "'" & _
                        " where KODE = '" & Kutip(LblKode.Text) & "'")
            Else
                ' Leaves before the message and the reset, so the form keeps what was entered.
                Exit Sub
            End If

            MsgBox("Approved", vbInformation, "APPROVED")
            ' The reset reloads the grid, so the new AR and KET appear right away.
            kosong()
        End If
    End Sub

    Private Sub BtnRefresh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh2.Click
        kosong()
    End Sub

    Private Sub BtnKeluar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar2.Click
        Close()
        ' Focus is called on the default FormUtama instance after this form closes.
        My.Forms.FormUtama.Focus()
    End Sub

    Private Sub BtnCari2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCari2.Click
        ' My.Forms returns the same FormCari instance until it is disposed, so this mode value is
        ' set on the form that is then shown.
        My.Forms.FormCari.LblJenis.Text = "4"
        My.Forms.FormCari.Show()
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Escapes quotes the same way Kutip does.
        Dim cari As String = Replace(TxtCari.Text, "'", "''")
        ' A row matches when the text appears anywhere in any of the four columns; empty text
        ' lists every row where one of them is not null. The layout below must stay the same as in
        ' LoadGrid.
        DGV.DataSource = (SQLTable("select * from ORDER1 where KODE like '%" & cari & "%' or PEKERJAAN like '%" & cari & "%' or KLIEN like '%" & cari & "%' or BIRO like '%" & cari & "%'"))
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
End Class
