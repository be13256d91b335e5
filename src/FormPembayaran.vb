''' <summary>
''' Records installment payments against orders in the ORDER1 table, which holds up to four
''' installment columns (TAGIHAN_1 to TAGIHAN_4) and an outstanding balance AR. With an order code
''' in LblKode, LoadData picks the first installment still at "0", locks the combo box on it and
''' shows AR as the amount due. Typing a payment recomputes the remaining balance on every
''' keystroke, and saving writes the payment into the chosen column with the new balance as AR.
''' kosong then resets the controls and reloads the grid; it also runs when the form loads and when
''' the installment's date check fails.
''' </summary>
Public Class FormPembayaran

    Private Sub BtnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCari.Click
        ' The label value is written before Show, so it is already set when the search form
        ' appears.
        FormCari.LblJenis.Text = "2"
        FormCari.Show()
    End Sub

    ''' <summary>
    ''' Needs LblKode to hold an existing order code, because Rows(0) on an empty result throws. The
    ''' first installment still equal to "0" wins: with TAGIHAN_1 = 150000 and TAGIHAN_2 = "0", the
    ''' combo box becomes "2". If no column is "0", nothing changes. Disabling the combo box keeps
    ''' the save on that column.
    ''' </summary>
    Sub LoadData()
        Dim dt As DataTable
        dt = SQLTable("select * from ORDER1 where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        If dt.Rows(0).Item("TAGIHAN_1") = "0" Then
            Me.CmbTagihan.Text = "1"
            Me.CmbTagihan.Enabled = False
            ' TGL_BAYAR_INPUT must equal the installment number as text, for example "2" for the
            ' second installment. Otherwise the user is told and the form is reset.
            If dt.Rows(0).Item("TGL_BAYAR_INPUT") <> CmbTagihan.Text Then
                MsgBox("Maaf, tanggal tagihan yang ke " & CmbTagihan.Text & " belum ditentukan..!", MsgBoxStyle.Information, "Verifikasi")
                kosong()
            Else
                ' Setting the label fires its TextChanged handler, which formats the amount with
                ' UangText2.
                LblJmlTagihan.Text = dt.Rows(0).Item("AR")
                TxtJml.Focus()
            End If
        ElseIf dt.Rows(0).Item("TAGIHAN_2") = "0" Then
            Me.CmbTagihan.Text = "2"
            Me.CmbTagihan.Enabled = False
            If dt.Rows(0).Item("TGL_BAYAR_INPUT") <> CmbTagihan.Text Then
                MsgBox("Maaf, tanggal tagihan yang ke " & CmbTagihan.Text & " belum ditentukan..!", MsgBoxStyle.Information, "Verifikasi")
                kosong()
            Else
                LblJmlTagihan.Text = dt.Rows(0).Item("AR")
                TxtJml.Focus()
            End If
        ElseIf dt.Rows(0).Item("TAGIHAN_3") = "0" Then
            Me.CmbTagihan.Text = "3"
            Me.CmbTagihan.Enabled = False
            If dt.Rows(0).Item("TGL_BAYAR_INPUT") <> CmbTagihan.Text Then
                MsgBox("Maaf, tanggal tagihan yang ke " & CmbTagihan.Text & " belum ditentukan..!", MsgBoxStyle.Information, "Verifikasi")
                kosong()
            Else
                LblJmlTagihan.Text = dt.Rows(0).Item("AR")
                TxtJml.Focus()
            End If
        ElseIf dt.Rows(0).Item("TAGIHAN_4") = "0" Then
            Me.CmbTagihan.Text = "4"
            Me.CmbTagihan.Enabled = False
            If dt.Rows(0).Item("TGL_BAYAR_INPUT") <> CmbTagihan.Text Then
                MsgBox("Maaf, tanggal tagihan yang ke " & CmbTagihan.Text & " belum ditentukan..!", MsgBoxStyle.Information, "Verifikasi")
                kosong()
            Else
                LblJmlTagihan.Text = dt.Rows(0).Item("AR")
                TxtJml.Focus()
            End If
        End If
    End Sub

    Private Sub TxtJml_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtJml.TextChanged
        Call UangText(TxtJml)
        ' Dots are stripped because Val stops at the second dot, so "1.500.000" would read as 1.5.
        ' With a bill of "1.500.000" and a payment of "500.000", the balance is 1500000 - 500000 =
        ' 1000000. An empty amount counts as 0, which leaves the balance equal to the bill.
        LblSisa.Text = Val(Replace(LblJmlTagihan.Text, ".", "")) - Val(Replace(TxtJml.Text, ".", ""))
        ' Only an exact zero balance counts as paid in full.
        If LblSisa.Text = "0" Then
            ' The mark is cleared again when the amount is edited to leave a balance.
            LblLunas.Text = "LUNAS"
        Else
            LblLunas.Text = ""
        End If
    End Sub

    Private Sub BtnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar.Click
        Me.Close()
        FormUtama.Focus()
    End Sub

    Private Sub LblJmlTagihan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblJmlTagihan.TextChanged
        ' Runs on every change to the label, including the "0" that kosong writes.
        Call UangText2(LblJmlTagihan)
    End Sub

    Private Sub TxtJml_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtJml.KeyPress
        ' Control characters such as Backspace and Enter pass this check. Every other non-digit
        ' key is dropped and a message is shown.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox("Harus Angka")
        End If
        ' Enter moves focus to the save button and is marked handled, so it is not typed into the
        ' box.
        If e.KeyChar = Chr(13) Then
            BtnSimpan.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan.Click
        ' The payment goes into the installment column shown in the combo box, and AR becomes the
        ' remaining balance. Both are stored without dots. Without an amount or an installment
        ' nothing is saved.
        If TxtJml.Text = "" Or CmbTagihan.Text = "" Then
            Exit Sub
        End If
        ' The combo box text selects the column. The same AR balance from LblSisa is written
        ' whichever installment is chosen.
        If CmbTagihan.Text = "1" Then
            Call ExecSQL("update ORDER1 set TAGIHAN_1 = '" & Replace(Replace(TxtJml.Text, ".", ""), "'", "''") & "',  AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "2" Then
            Call ExecSQL("update ORDER1 set TAGIHAN_2 = '" & Replace(Replace(TxtJml.Text, ".", ""), "'", "''") & "',  AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "3" Then
            Call ExecSQL("update ORDER1 set TAGIHAN_3 = '" & Replace(Replace(TxtJml.Text, ".", ""), "'", "''") & "',  AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        ElseIf CmbTagihan.Text = "4" Then
            Call ExecSQL("update ORDER1 set TAGIHAN_4 = '" & Replace(Replace(TxtJml.Text, ".", ""), "'", "''") & "',  AR = '" & Replace(Replace(LblSisa.Text, ".", ""), "'", "''") & "' where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")
        End If
        MsgBox("Berhasil disimpan..", MsgBoxStyle.Information, "SUKSES")
        ' Resetting after the save also reloads the grid, so the new amounts show up.
        kosong()
    End Sub

    Private Sub LblSisa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSisa.TextChanged
        Call UangText2(LblSisa)
    End Sub

    ''' <summary>
    ''' Brings the form back to its empty state. The amount labels are set to "0" rather than empty,
    ''' so the balance arithmetic and formatting still get a number. Focus returns to the search
    ''' button for the next order.
    ''' </summary>
    Sub kosong()
        LblKode.Text = ""
        CmbTagihan.Text = ""
        LblLunas.Text = ""
        TxtJml.Text = ""
        LblJmlTagihan.Text = "0"
        LblSisa.Text = "0"
        LoadGrid()
        BtnCari.Focus()
    End Sub

    Private Sub FormPembayaran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call kosong()
    End Sub

    Sub LoadGrid()
        Dim dt As DataTable
        ' Lists only orders whose first installment is non-zero.
        dt = SQLTable("select * from ORDER1 where TAGIHAN_1 <> 0")
        Me.DGV.DataSource = dt
        ' Columns are addressed by position, so these widths and hidden flags depend on the column
        ' order that select * returns from ORDER1.
        Me.DGV.Columns(0).Width = 50
        Me.DGV.Columns(3).Width = 250
        Me.DGV.Columns(2).Visible = False
        Me.DGV.Columns(5).Visible = False
        Me.DGV.Columns(6).Visible = False
        Me.DGV.Columns(7).Visible = False
        Me.DGV.Columns(8).Visible = False
        Me.DGV.Columns(9).Visible = False
        Me.DGV.Columns(10).Visible = False
        Me.DGV.Columns(11).Visible = False
        Me.DGV.Columns(13).Visible = False
        Me.DGV.Columns(14).Visible = False
        Me.DGV.Columns(16).Visible = False
        Me.DGV.Columns(18).Visible = False
        Me.DGV.Columns(20).Visible = False
        Me.DGV.Columns(22).Visible = False
        Me.DGV.Columns(25).Visible = False
        ' Columns 12, 15, 17, 19, 21 and 23 show thousands separators (N0) and are right-aligned.
        Me.DGV.Columns(12).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV.Columns(23).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV.Columns(15).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV.Columns(17).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV.Columns(19).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV.Columns(21).DefaultCellStyle.Format = "N0"
        Me.DGV.Columns(21).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Private Sub CmbTagihan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTagihan.SelectedIndexChanged
        Dim dt As DataTable
        ' The order is read again by its code whenever the installment selection changes.
        dt = SQLTable("select * from ORDER1 where KODE = '" & Replace(LblKode.Text, "'", "''") & "'")

        If CmbTagihan.Text = "1" Then
        End If
    End Sub
End Class
