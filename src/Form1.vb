' Shows the ORDER1 table in the grid DGV and lets the user search it, delete a row, or open the
' add and edit forms. SQLTable fills the grid with rows and ExecSQL runs the delete. Both take SQL
' built as a string. The same column layout, keyed by column position, is applied each time the
' grid gets new data. The edit button copies the selected row into FormUpdate's controls before
' showing that form.
Imports System.Data.SqlClient

Public Class Form1
    ''' <summary>
    ''' Reloads every row and sets the layout. The indexes assume at least 28 columns in ORDER1's
    ''' column order, since column 27 is the highest one touched.
    ''' </summary>
    Public Sub LoadGrid()
        DGV.DataSource = SQLTable("select * from ORDER1")
        DGV.Columns(0).Width = 50
        DGV.Columns(3).Width = 250
        ' N0 rounds to no decimals and adds group separators, so under en-US 1500000.6 shows as
        ' 1,500,001. Columns 6 to 12 get this format and right alignment.
        DGV.Columns(12).DefaultCellStyle.Format = "N0"

        DGV.Columns(6).DefaultCellStyle.Format = "N0"
        DGV.Columns(7).DefaultCellStyle.Format = "N0"
        DGV.Columns(8).DefaultCellStyle.Format = "N0"
        DGV.Columns(9).DefaultCellStyle.Format = "N0"
        DGV.Columns(10).DefaultCellStyle.Format = "N0"
        DGV.Columns(11).DefaultCellStyle.Format = "N0"
        DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Columns 15 to 27 are hidden but stay in each row, so code can still read them.
        ' BtnUpdate2 reads hidden cell 26.
        DGV.Columns(15).Visible = False
        DGV.Columns(16).Visible = False
        DGV.Columns(17).Visible = False
        DGV.Columns(18).Visible = False
        DGV.Columns(19).Visible = False
        DGV.Columns(20).Visible = False
        DGV.Columns(21).Visible = False
        DGV.Columns(22).Visible = False
        DGV.Columns(23).Visible = False
        DGV.Columns(24).Visible = False
        DGV.Columns(25).Visible = False
        DGV.Columns(26).Visible = False
        DGV.Columns(27).Visible = False
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadGrid()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hands focus back to the FormUtama default instance as this form closes.
        FormUtama.Focus()
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Doubling single quotes keeps typed text inside the SQL string literal, so O'Neil becomes
        ' O''Neil. The % and _ characters still act as LIKE wildcards.
        Dim Cari As String = TxtCari.Text.Replace("'", "''")
        ' Matches the text anywhere in any of four columns. Empty text gives '%%', which matches
        ' every row where one of those columns is non-null.
        DGV.DataSource = SQLTable("select * from ORDER1 where KODE like '%" & Cari & "%' or PEKERJAAN like '%" & Cari & "%' or KLIEN like '%" & Cari & "%' or BIRO like '%" & Cari & "%'")
        ' This repeats LoadGrid's layout because the filtered result replaces the data source. Any
        ' change to LoadGrid's layout must be made here too.
        DGV.Columns(0).Width = 50
        DGV.Columns(3).Width = 250
        DGV.Columns(12).DefaultCellStyle.Format = "N0"

        DGV.Columns(6).DefaultCellStyle.Format = "N0"
        DGV.Columns(7).DefaultCellStyle.Format = "N0"
        DGV.Columns(8).DefaultCellStyle.Format = "N0"
        DGV.Columns(9).DefaultCellStyle.Format = "N0"
        DGV.Columns(10).DefaultCellStyle.Format = "N0"
        DGV.Columns(11).DefaultCellStyle.Format = "N0"
        DGV.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV.Columns(15).Visible = False
        DGV.Columns(16).Visible = False
        DGV.Columns(17).Visible = False
        DGV.Columns(18).Visible = False
        DGV.Columns(19).Visible = False
        DGV.Columns(20).Visible = False
        DGV.Columns(21).Visible = False
        DGV.Columns(22).Visible = False
        DGV.Columns(23).Visible = False
        DGV.Columns(24).Visible = False
        DGV.Columns(25).Visible = False
        DGV.Columns(26).Visible = False
        DGV.Columns(27).Visible = False
    End Sub

    Private Sub BtnTambah2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTambah2.Click
        FormTambah.Show()
    End Sub

    Private Sub BtnUpdate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate2.Click
        ' Needs at least one selected row, because SelectedRows(0) throws when none is selected.
        ' Cell values reach the controls through late-bound implicit conversion, and cell 0 (the
        ' ID) is not copied.
        FormUpdate.LblKode.Text = DGV.SelectedRows(0).Cells(1).Value
        FormUpdate.DTP.Value = DGV.SelectedRows(0).Cells(2).Value
        FormUpdate.TxtPek.Text = DGV.SelectedRows(0).Cells(3).Value
        FormUpdate.TxtKlien.Text = DGV.SelectedRows(0).Cells(4).Value
        FormUpdate.TxtBiro.Text = DGV.SelectedRows(0).Cells(5).Value
        FormUpdate.TxtBeli.Text = DGV.SelectedRows(0).Cells(6).Value
        FormUpdate.TxtHarga.Text = DGV.SelectedRows(0).Cells(7).Value
        ' Cells 8-9 and 10-11 are two tax pairs. A nonzero cell 8 picks RBPT2 and a nonzero cell 10
        ' picks RBCV2. If both are nonzero, the second pair wins. If both are zero, no radio button
        ' is set and the tax boxes keep their earlier text.
        If DGV.SelectedRows(0).Cells(8).Value <> 0 Then
            FormUpdate.RBPT2.Checked = True
            FormUpdate.TxtPPN.Text = DGV.SelectedRows(0).Cells(8).Value
            FormUpdate.TxtPPH.Text = DGV.SelectedRows(0).Cells(9).Value
        End If
        If DGV.SelectedRows(0).Cells(10).Value <> 0 Then
            FormUpdate.RBCV2.Checked = True
            FormUpdate.TxtPPN.Text = DGV.SelectedRows(0).Cells(10).Value
            FormUpdate.TxtPPH.Text = DGV.SelectedRows(0).Cells(11).Value
        End If
        FormUpdate.LblTotal.Text = DGV.SelectedRows(0).Cells(12).Value
        FormUpdate.DTP1.Value = DGV.SelectedRows(0).Cells(13).Value
        FormUpdate.DTP2.Value = DGV.SelectedRows(0).Cells(14).Value
        ' Cell 26 is one of the hidden columns.
        FormUpdate.TxtPot.Text = DGV.SelectedRows(0).Cells(26).Value
        FormUpdate.Show()
        ' DTP can take focus only after Show makes the form visible.
        FormUpdate.DTP.Focus()
    End Sub

    Private Sub BtnHapus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHapus2.Click
        ' The row's ID from cell 0 is joined into the SQL unquoted, and the trailing empty string
        ' adds nothing.
        ExecSQL("delete from ORDER1 where ID = " & DGV.SelectedRows(0).Cells(0).Value & "")
        MsgBox("Berhasil dihapus")
        ' Reloads all rows, so any search filter in use is cleared from the grid while TxtCari
        ' keeps its text.
        Call LoadGrid()
    End Sub

    Private Sub BtnKeluar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKeluar2.Click
        ' Close raises FormClosing, which moves focus to FormUtama.
        Me.Close()
    End Sub
End Class
