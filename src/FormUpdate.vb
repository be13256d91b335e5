''' <summary>
''' Edits one ORDER1 row, identified by the code held in LblKode. The amount boxes pass through
''' UangText and the computed labels through UangText2. Every change to the price, PPN, PPh or
''' discount box recomputes LblTotal. RBPT2 fills the PPN and PPh boxes, and ChkPajak fills the two
''' tax labels, at 10% and 2% of the price. Enter and date close-ups move focus from the job field
''' through to the save button. BtnSimpan writes all fields back by KODE, then kosong clears the
''' form and Form1's list reloads.
''' </summary>
Public Class FormUpdate

    Private Sub BtnKeluar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnKeluar.Click
        Me.Close()
    End Sub

    Private Sub TxtHarga_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtHarga.TextChanged
        UangText(TxtHarga)
        ' Dots are stripped as thousands separators before Val. PPN is 10% and PPh 2% of the
        ' price, e.g. "1.000.000" gives 100000 and 20000; the total takes the PPN, PPh and
        ' discount boxes, the values the save writes.
        LblPPN.Text = Val(Replace(TxtHarga.Text, ".", "")) * 10 / 100
        LblPPH.Text = Val(Replace(TxtHarga.Text, ".", "")) * 2 / 100
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; every text value and the KODE filter of the update pass through it.
    ''' </summary>
    Private Function Aman(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    Private Sub BtnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimpan.Click
        ' An empty code means no row is loaded, as after kosong or Refresh, so the handler returns
        ' before any update or message.
        If LblKode.Text = "" Then
            Exit Sub
        End If
        ' Numbers are stored without their dots. Only the column pair of the checked type (RBPT2
        ' or RBCV2) gets the PPN/PPh values and the other pair gets "0"; with neither checked, all
        ' four are "0". TGL_TERIMA keeps only the year and month of DTP. The row is matched by
        ' the code shown in LblKode.
        ExecSQL("update ORDER1 set TGL_TERIMA = '" & Format(DTP.Value, "yyyy/MM") & _
            "',PEKERJAAN = '" & Aman(TxtPek.Text) & "',KLIEN = '" & Aman(TxtKlien.Text) & "',BIRO = '" & Aman(TxtBiro.Text) & _
            "',BELI = '" & Aman(Replace(TxtBeli.Text, ".", "")) & "',HARGA = '" & Aman(Replace(TxtHarga.Text, ".", "")) & "',PPN_PT = '" & IIf(RBPT2.Checked, Aman(Replace(TxtPPN.Text, ".", "")), "0") & "',PPH_PT = '" & IIf(RBPT2.Checked, Aman(Replace(TxtPPH.Text, ".", "")), "0") & "',PPN_CV = '" & IIf(RBCV2.Checked, Aman(Replace(TxtPPN.Text, ".", "")), "0") & "',PPH_CV = '" & IIf(RBCV2.Checked, Aman(Replace(TxtPPH.Text, ".", "")), "0") & "',TOTAL = '" & Aman(Replace(LblTotal.Text, ".", "")) & _
            "',PERIODE_1 = '" & Format(DTP1.Value, "yyyy/MM/dd") & "',PERIODE_2 = '" & Format(DTP2.Value, "yyyy/MM/dd") & _
             "',POTONGAN = '" & Aman(Replace(TxtPot.Text, ".", "")) & "' where KODE = '" & Aman(LblKode.Text) & "'")
        MsgBox("Berhasil diupdate")
        ' The fields and the code are cleared before the main list reloads, so a second click
        ' without reloading a row saves nothing.
        kosong()
        Form1.LoadGrid()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        ' Refresh only clears the form through kosong; nothing is read back from the database.
        kosong()
    End Sub

    Private Sub TxtBeli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBeli.TextChanged
        UangText(TxtBeli)
    End Sub

    Private Sub LblTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblTotal.TextChanged
        ' Each raw number assigned to LblTotal, LblPPN or LblPPH, such as 1030000, is handed to
        ' UangText2 on that same change.
        UangText2(LblTotal)
    End Sub

    Private Sub LblPPN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPPN.TextChanged
        UangText2(LblPPN)
    End Sub

    Private Sub LblPPH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPPH.TextChanged
        UangText2(LblPPH)
    End Sub

    Private Sub TxtKlien_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtKlien.KeyPress
        ' Each typed character is uppercased; Enter moves focus to TxtBiro, and Handled keeps the
        ' box from processing the key.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = Chr(13) Then
            TxtBiro.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the next code from the highest stored one. An empty table gives "P-0001", whose
    ''' length of 6 matches no padding branch. Otherwise the four characters after "P-" are read,
    ''' incremented and zero-padded: "P-0041" gives Mid "0041", Val 41, plus 1 is 42, length 2, so
    ''' "P-0042". A five-digit result such as 10000 matches no branch and is left unpadded.
    ''' </summary>
    Sub Kode_Otomatis()
        Dim dt As DataTable = SQLTable("select * from ORDER1 order by KODE desc")
        If dt.Rows.Count = 0 Then
            LblKode.Text = "P-0001"
        Else
            ' The first row of the descending text sort is the highest number only while every
            ' code keeps the four-digit "P-" form.
            LblKode.Text = dt.Rows(0)("KODE")
            LblKode.Text = Val(Mid(LblKode.Text, 3, 4)) + 1
        End If
        If Len(LblKode.Text) = 1 Then
            LblKode.Text = "P-000" & LblKode.Text
        ElseIf Len(LblKode.Text) = 2 Then
            LblKode.Text = "P-00" & LblKode.Text
        ElseIf Len(LblKode.Text) = 3 Then
            LblKode.Text = "P-0" & LblKode.Text
        ElseIf Len(LblKode.Text) = 4 Then
            LblKode.Text = "P-" & LblKode.Text
        End If
    End Sub

    Private Sub FormTambah_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Resets the form to an empty state. Setting the text boxes fires their TextChanged handlers,
    ''' so the total is recomputed along the way; the last assignment leaves LblTotal at "0".
    ''' Clearing LblKode is what makes a later save do nothing until a code is set again.
    ''' </summary>
    Sub kosong()
        LblKode.Text = ""
        TxtPek.Text = ""
        TxtKlien.Text = ""
        TxtBiro.Text = ""
        ' DTP1 and DTP2 return to today; DTP itself keeps its value and only gets focus.
        DTP1.Value = Now
        DTP2.Value = Now
        TxtBeli.Text = "0"
        TxtHarga.Text = "0"
        RBPT.Checked = False
        RBCV.Checked = False
        RBPT2.Checked = False
        RBCV2.Checked = False
        TxtPPN.Text = "0"
        TxtPPH.Text = "0"
        Panel1.Visible = False
        LblPPN.Text = "0"
        LblPPH.Text = "0"
        TxtPot.Text = "0"
        LblTotal.Text = "0"
        DTP.Focus()
    End Sub

    Private Sub FormTambah_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form hands focus back to the main form.
        Form1.Focus()
    End Sub


    Private Sub TxtPek_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPek.KeyPress
        If e.KeyChar = Chr(13) Then
            TxtKlien.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtBiro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBiro.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = Chr(13) Then
            DTP1.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Picking a date moves straight on to the next field, DTP2 and then TxtBeli.
    ''' </summary>
    Private Sub DTP1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP1.CloseUp
        DTP2.Focus()
    End Sub

    Private Sub DTP2_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP2.CloseUp
        TxtBeli.Focus()
    End Sub

    Private Sub TxtBeli_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBeli.KeyPress
        If e.KeyChar = Chr(13) Then
            TxtHarga.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtHarga_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHarga.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter on the price moves to the RBPT choice rather than the tax boxes.
            RBPT.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged runs on uncheck as well as check, so the total is recomputed either way; the
    ''' tax boxes are not touched.
    ''' </summary>
    Private Sub RBPT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPT.CheckedChanged
        ' The total takes the PPN, PPh and discount boxes, the values the save writes.
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
        TxtPot.Focus()
    End Sub

    ''' <summary>
    ''' Same recomputation as RBPT; choosing CV here changes no tax value.
    ''' </summary>
    Private Sub RBCV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBCV.CheckedChanged
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
        TxtPot.Focus()
    End Sub

    ''' <summary>
    ''' A checked box shows Panel1 and fills the labels from the current price, e.g. 500000 gives
    ''' 50000 and 10000; unchecking hides the panel and zeroes them. Neither label enters the total.
    ''' </summary>
    Private Sub ChkPajak_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPajak.CheckedChanged
        If ChkPajak.Checked = True Then
            Panel1.Visible = True
            LblPPN.Text = Val(Replace(TxtHarga.Text, ".", "")) * 10 / 100
            LblPPH.Text = Val(Replace(TxtHarga.Text, ".", "")) * 2 / 100
        Else
            Panel1.Visible = False
            LblPPN.Text = "0"
            LblPPH.Text = "0"
        End If
    End Sub

    Private Sub TxtPot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPot.KeyPress
        ' Digits and control keys pass; anything else is dropped with a message. Enter is a
        ' control key, so it passes the first test and then moves focus to the save button.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox("Harus Angka")
        End If
        If e.KeyChar = Chr(13) Then
            BtnSimpan.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtPot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPot.LostFocus
        ' An emptied discount box turns back into "0" when it loses focus.
        If TxtPot.Text = "" Then TxtPot.Text = "0"
    End Sub

    ''' <summary>
    ''' Fills the tax boxes from the price, and their TextChanged handlers recompute the total
    ''' before the last line does it again. With price 1.000.000, PPN 100000, PPh 20000 and discount
    ''' 50000, the total is 1000000 + 100000 - 20000 - 50000 = 1030000. The handler also runs when
    ''' RBPT2 is unchecked, refilling the same values.
    ''' </summary>
    Private Sub RBPT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPT2.CheckedChanged
        TxtPPN.Text = Val(Replace(TxtHarga.Text, ".", "")) * 10 / 100
        TxtPPH.Text = Val(Replace(TxtHarga.Text, ".", "")) * 2 / 100
        LblTotal.Text = Val(Replace(TxtHarga.Text, ".", "")) + Val(Replace(TxtPPN.Text, ".", "")) - Val(Replace(TxtPPH.Text, ".", "")) - Val(Replace(TxtPot.Text, ".", ""))
    End Sub

    Private Sub TxtPPN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPPN.TextChanged
        ' The tax boxes can be edited by hand after RBPT2 fills them, and each edit feeds the
        ' total the same way the price does.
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
End Class
