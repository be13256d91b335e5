''' <summary>
''' Data-entry window for adding one order row to ORDER1. kosong resets every input and, through
''' Kode_Otomatis, shows the next free code. Each change to price, tax or discount recomputes
''' LblTotal as price plus PPN minus PPh minus discount. BtnSimpan writes the row, and then kosong
''' and Form1.LoadGrid run in that order, so the form is ready for the next order and the main grid
''' shows the new one. Enter and date-picker CloseUp handlers move focus in a fixed chain: TxtPek,
''' TxtKlien, TxtBiro, DTP1, DTP2, TxtBeli, TxtHarga, RBPT, TxtPot, BtnSimpan.
''' </summary>
Public Class FormTambah

    Private Sub BtnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar.Click
        Me.Close()
    End Sub

    Private Sub TxtHarga_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtHarga.TextChanged
        UangText(TxtHarga)
        ' Dots are stripped before Val, so dot-grouped text counts as a whole number: "1.500.000"
        ' + "150.000" - "30.000" - "0" gives 1620000.
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    Private Sub BtnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan.Click
        ' Tax goes to the PT columns only when RBPT2 is checked and to the CV columns only when
        ' RBCV2 is checked; otherwise "0". TAGIHAN_1 to TAGIHAN_4 start at 0, AR starts equal to
        ' TOTAL, and KET is empty. Single quotes in each value are doubled so they stay inside the
        ' SQL string literals.
        ExecSQL("insert into ORDER1 (KODE,TGL_TERIMA,PEKERJAAN,KLIEN,BIRO,BELI,HARGA,PPN_PT,PPH_PT,PPN_CV,PPH_CV,TOTAL,PERIODE_1,PERIODE_2,TAGIHAN_1,TAGIHAN_2,TAGIHAN_3,TAGIHAN_4,AR,POTONGAN,GRUP,KET)values('" & Replace(LblKode.Text, "'", "''") & "','" & Format(DTP.Value, "yyyy/MM") & "','" & Replace(TxtPek.Text, "'", "''") & "','" & Replace(TxtKlien.Text, "'", "''") & "','" & Replace(TxtBiro.Text, "'", "''") & "','" & Replace(Replace(TxtBeli.Text, ".", ""), "'", "''") & "','" & Replace(Replace(TxtHarga.Text, ".", ""), "'", "''") & "','" & IIf(RBPT2.Checked = True, Replace(Replace(TxtPPN.Text, ".", ""), "'", "''"), "0") & "','" & IIf(RBPT2.Checked = True, Replace(Replace(TxtPPH.Text, ".", ""), "'", "''"), "0") & "','" & IIf(RBCV2.Checked = True, Replace(Replace(TxtPPN.Text, ".", ""), "'", "''"), "0") & "','" & IIf(RBCV2.Checked = True, Replace(Replace(TxtPPH.Text, ".", ""), "'", "''"), "0") & "','" & Replace(Replace(LblTotal.Text, ".", ""), "'", "''") & "','" & Format(DTP1.Value, "yyyy/MM/dd") & "','" & Format(DTP2.Value, "yyyy/MM/dd") & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & Replace(Replace(LblTotal.Text, ".", ""), "'", "''") & "','" & Replace(Replace(TxtPot.Text, ".", ""), "'", "''") & "','" & Replace(Label17.Text, "'", "''") & "','')")
        MsgBox("Berhasil disimpan")
        ' kosong also calls Kode_Otomatis, so the code just saved is replaced by the next one.
        kosong()
        Form1.LoadGrid()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        kosong()
    End Sub

    Private Sub TxtBeli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBeli.TextChanged
        UangText(TxtBeli)
    End Sub

    Private Sub LblTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblTotal.TextChanged
        UangText2(LblTotal)
    End Sub

    Private Sub LblPPN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPPN.TextChanged
        UangText2(LblPPN)
    End Sub

    Private Sub LblPPH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPPH.TextChanged
        UangText2(LblPPH)
    End Sub

    Private Sub TxtKlien_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtKlien.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = ChrW(Keys.Enter) Then
            TxtBiro.Focus()
            e.Handled = True
        End If
    End Sub

    Public Sub Kode_Otomatis()
        ' Codes sort as text, which matches numeric order only because they are zero-padded to
        ' four digits after "P-".
        Dim dt = SQLTable("select * from ORDER1 order by KODE desc")
        If dt.Rows.Count = 0 Then
            LblKode.Text = "P-0001"
        Else
            LblKode.Text = (dt.Rows(0).Item("KODE"))
            ' Mid takes characters 3 to 6, the digits after "P-". "P-0041" gives 41 + 1 = 42,
            ' which the padding below turns into "P-0042".
            LblKode.Text = (Val(Mid(LblKode.Text, 3, 4)) + 1)
        End If
        ' Pads the number back to four digits. A number with five or more digits matches no branch
        ' and is left without the prefix.
        If Len(LblKode.Text) = 1 Then
            LblKode.Text = ("P-000" + LblKode.Text)
        ElseIf Len(LblKode.Text) = 2 Then
            LblKode.Text = ("P-00" + LblKode.Text)
        ElseIf Len(LblKode.Text) = 3 Then
            LblKode.Text = ("P-0" + LblKode.Text)
        ElseIf Len(LblKode.Text) = 4 Then
            LblKode.Text = ("P-" + LblKode.Text)
        End If
    End Sub

    Private Sub FormTambah_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' kosong repeats Kode_Otomatis, so the table is queried twice on load.
        Kode_Otomatis()
        kosong()
    End Sub

    Public Sub kosong()
        Kode_Otomatis()
        TxtPek.Text = ""
        TxtKlien.Text = ""
        TxtBiro.Text = ""
        DTP.Value = Now
        DTP1.Value = Now
        DTP2.Value = Now
        TxtBeli.Text = "0"
        TxtHarga.Text = "0"
        ' Unchecking may fire that button's CheckedChanged, which fills the tax boxes. That is why
        ' the tax boxes are zeroed on the following lines.
        RBPT2.Checked = False
        RBCV2.Checked = False
        Panel1.Visible = False
        TxtPPN.Text = "0"
        TxtPPH.Text = "0"
        TxtPot.Text = "0"
        LblTotal.Text = "0"
        ' Year and month number joined with no separator or padding; this is the value saved as
        ' GRUP.
        Label17.Text = DTP.Value.Year & DTP.Value.Month
        DTP.Focus()
    End Sub

    Private Sub FormTambah_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Hands focus back to the main window as this one closes.
        Form1.Focus()
    End Sub

    Private Sub TxtPek_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPek.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            TxtKlien.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtBiro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBiro.KeyPress
        ' Typed letters are upper-cased before they reach the box, so KLIEN and BIRO are stored in
        ' capitals.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = ChrW(Keys.Enter) Then
            DTP1.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub DTP1_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.CloseUp
        DTP2.Focus()
    End Sub

    Private Sub DTP2_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP2.CloseUp
        TxtBeli.Focus()
    End Sub

    Private Sub TxtBeli_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBeli.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            TxtHarga.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtHarga_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHarga.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            RBPT.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub RBPT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPT.CheckedChanged
        ' The total takes the PPN, PPh and discount boxes, the values the save writes.
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
        TxtPot.Focus()
    End Sub

    Private Sub RBCV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBCV.CheckedChanged
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
        ' CheckedChanged fires on both check and uncheck, so either way the total is refreshed and
        ' the discount box gets focus.
        TxtPot.Focus()
    End Sub

    Private Sub ChkPajak_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPajak.CheckedChanged
        If ChkPajak.Checked = True Then
            Panel1.Visible = True
            ' Rates are 10% PPN and 2% PPh of the price, e.g. 1500000 gives 150000 and 30000. The
            ' results are only shown in the panel labels and are not used in the total or the
            ' save.
            LblPPN.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 10) / 100
            LblPPH.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 2) / 100
        Else
            Panel1.Visible = False
            LblPPN.Text = "0"
            LblPPH.Text = "0"
        End If
    End Sub

    Private Sub TxtPot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPot.KeyPress
        ' Enter and Backspace are control characters, so they pass this filter; Enter is then
        ' handled below.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox("Harus Angka")
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            BtnSimpan.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtPot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPot.LostFocus
        ' Keeps the discount from being saved as an empty string when the box is cleared.
        If TxtPot.Text = "" Then
            TxtPot.Text = "0"
        End If
    End Sub

    Private Sub RBPT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPT2.CheckedChanged
        ' Same 10% and 2% rates as ChkPajak, but written into the editable boxes that feed the
        ' total and the save. Their own TextChanged handlers recompute the total as well.
        TxtPPN.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 10) / 100
        TxtPPH.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 2) / 100
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    Private Sub TxtPPN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPPN.TextChanged
        If TxtPPN.Text = "" Then
            ' Putting "0" back in the box raises TextChanged again; that second pass finds the
            ' text non-empty and goes on normally.
            TxtPPN.Text = "0"
        End If
        UangText(TxtPPN)
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    Private Sub TxtPPH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPPH.TextChanged
        UangText(TxtPPH)
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    Private Sub TxtPot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPot.TextChanged
        UangText(TxtPot)
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    ''' <summary>
    ''' Also handles ValueChanged, so GRUP tracks DTP even when the value is set in code, as kosong
    ''' does with Now.
    ''' </summary>
    Private Sub DTP_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP.CloseUp, DTP.ValueChanged
        Label17.Text = DTP.Value.Year & DTP.Value.Month
    End Sub

    Private Sub RBCV2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBCV2.CheckedChanged
        ' Same computation as RBPT2; only which pair of tax columns the save fills depends on
        ' which option is checked.
        TxtPPN.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 10) / 100
        TxtPPH.Text = (Val(Replace(TxtHarga.Text, ".", "")) * 2) / 100
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

End Class
