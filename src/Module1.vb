' Shared data-access and form helpers for a Windows Forms app backed by an Access database file.
' Each query helper opens its own OleDb connection from ConString and shows database errors in a
' message box instead of throwing, then returns Nothing or False. SQLTable is the read path that
' LoadGrid, LoadCmb and LoadGambar use, while ExecSQL and ExecSQL2 write. The remaining helpers
' format numbers in controls and spell a whole number out in Indonesian words.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Imaging

Module Module1
    ''' <summary>
    ''' Shared across the module; each cekrecord call replaces it with a new reader.
    ''' </summary>
    Public Dr As OleDbDataReader
    Public Function ConString() As String
        ' The folder is read from the LblServer label on FormUtama at call time, so changing that
        ' text sends every later query to a different adv.accdb.
        Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & FormUtama.LblServer.Text & "\adv.accdb;Persist Security Info=False;"
    End Function

    ' Eksekusi SELECT
    Public Function SQLTable(ByVal Source As String, ByVal ParamArray Values() As Object) As DataTable
        Try
            Dim Da As New OleDbDataAdapter(Source, ConString)
            ' Each ? takes the next value, in order.
            For Each v As Object In Values
                ' OLE DB binds parameters by position and ignores the name, so Values must follow
                ' the order of the ? marks in Source.
                Da.SelectCommand.Parameters.AddWithValue("?", v)
            Next
            Dim Dt As New DataTable
            Da.Fill(Dt)
            Return Dt
        Catch e As OleDbException
            ' Only OleDbException is caught, and the caller then receives Nothing; other exception
            ' types still propagate.
            MsgBox(e.Message)
            Return Nothing
        End Try
    End Function

    ' Eksekusi INSERT, UPDATE, DELETE
    Public Function ExecSQL(ByVal SQLCommand As String) As Boolean
        Dim Conn As New OleDbConnection
        Dim Cmd As New OleDbCommand
        Try
            Conn.ConnectionString = ConString()
            Conn.Open()
            Cmd.CommandText = SQLCommand
            Cmd.Connection = Conn
            Cmd.ExecuteNonQuery()
            Conn.Close()
            Return True
        Catch e As OleDbException
            MsgBox(e.Message)
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Return False
        End Try
    End Function

    ' Eksekusi INSERT, UPDATE File Gambar
    Public Function ExecSQL2(ByVal SQLCommand As String, ByVal PB As PictureBox, ByVal OFD As OpenFileDialog) As Boolean
        Dim Conn As New OleDbConnection
        Dim Cmd As New OleDbCommand
        ' The file is read before the Try, so a missing or unreadable file raises to the caller
        ' instead of showing a message box.
        Dim f As New FileStream(OFD.FileName, FileMode.OpenOrCreate, FileAccess.Read)
        Dim b(f.Length - 1) As Byte
        f.Read(b, 0, f.Length)
        f.Close()
        Try
            Conn.ConnectionString = ConString()
            Conn.Open()
            Cmd.CommandText = SQLCommand
            ' The name plays no part in OLE DB binding; SQLCommand needs exactly one placeholder,
            ' which receives the file's raw bytes.
            Cmd.Parameters.AddWithValue("@Picture", b)
            Cmd.Connection = Conn
            Cmd.ExecuteNonQuery()
            Conn.Close()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Return False
        End Try
    End Function

    Public Function cekrecord(ByVal SQLCommand As String) As Boolean
        Dim Conn As New OleDbConnection
        Dim Cmd As New OleDbCommand
        Dim Rs As Boolean
        Try
            Conn.ConnectionString = ConString()
            Conn.Open()
            Cmd.Connection = Conn
            Cmd.CommandText = SQLCommand
            Dr = Cmd.ExecuteReader
            ' HasRows is captured before Close so the answer outlives the connection.
            Rs = Dr.HasRows
            Conn.Close()

            Return Rs
        Catch ex As Exception
            MsgBox(ex.Message)
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Return False
        End Try

    End Function


    Public Sub LoadGambar(ByVal xSQL As String, ByVal xPB As PictureBox, ByVal xKolom As String)
        ' The query must return at least one row, and column xKolom must hold binary data.
        Dim r As DataRow = Module1.SQLTable(xSQL).Rows(0)
        ' DirectCast needs the value to be exactly a Byte array, so a DBNull in that column
        ' throws.
        Dim result() As Byte = DirectCast(r(xKolom), Byte())
        Dim mStream As New System.IO.MemoryStream(result)
        mStream.Write(result, 0, result.Length)
        Dim bm As Bitmap
        bm = New Bitmap(mStream)
        xPB.Image = bm
    End Sub
    '- Eksekusi Tampil Grid
    Public Sub LoadGrid(ByVal xSQL As String, ByVal DGV As DevComponents.DotNetBar.Controls.DataGridViewX)
        DGV.DataSource = SQLTable(xSQL)
        DGV.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV.ReadOnly = True
    End Sub
    Public Sub LoadCmb(ByVal xSQL As String, ByVal xCmb As ComboBox, ByVal xKolom As String)
        Dim r As DataRow
        For Each r In Module1.SQLTable(xSQL).Rows
            ' Items are appended without clearing, so loading the same combo twice lists each
            ' value twice.
            xCmb.Items.Add(r(xKolom))
        Next
    End Sub

    Public Sub ClearText(ByVal x As DevComponents.DotNetBar.Controls.GroupPanel)
        Dim c As Control
        ' Only direct Label children are blanked; text boxes and controls inside nested containers
        ' keep their text.
        For Each c In x.Controls
            If TypeOf c Is Label Then
                c.Text = ""
            End If
        Next
    End Sub

    '- Perintah Harga String Jadi Uang
    Public Sub UangText(ByVal xText As TextBox)
        ' Empty or non-numeric text is left alone; otherwise 1250000 becomes 1,250,000, using the
        ' current culture's group separator.
        If xText.Text = "" Or IsNumeric(xText.Text) = False Then
        Else
            Dim x As Long
            x = xText.Text
            xText.Text = Format(x, "##,##0")
            ' Rewriting the text moves the caret, so it is put back at the end and typing
            ' continues after the last digit.
            xText.SelectionStart = Len(xText.Text)
        End If
    End Sub

    Public Sub UangText2(ByVal xText As Label)
        If xText.Text = "" Or IsNumeric(xText.Text) = False Then
        Else
            Dim x As Long
            x = xText.Text
            xText.Text = Format(x, "##,##0")
        End If
    End Sub

    '- Function
    'Terbilang String
    Public Function Terbilang(ByVal nilai As Long) As String
        ' Index 0 is empty, so a zero part adds only a space; 10 and 11 have their own words, and
        ' negative input fails on the index.
        Dim bil() As String = {"", "satu", "dua", "tiga", "empat", "lima", "enam", "tujuh", "delapan", "sembilan", "sepuluh", "sebelas"}
        If nilai < 12 Then
            terbilang = " " & bil(nilai)
        ElseIf nilai < 20 Then
            ' 12 to 19 are the unit word plus belas, so 15 gives lima belas.
            terbilang = Terbilang(nilai - 10) & " belas"
        ElseIf nilai < 100 Then
            terbilang = Terbilang(nilai \ 10) & " puluh" & Terbilang(nilai Mod 10)
        ElseIf nilai < 200 Then
            terbilang = " seratus" & Terbilang(nilai - 100)
        ElseIf nilai < 1000 Then
            terbilang = Terbilang(nilai \ 100) & " ratus" & Terbilang(nilai Mod 100)
        ElseIf nilai < 2000 Then
            ' 1250 gives seribu, then 250 as dua ratus, then 50 as lima puluh and 0 as a lone
            ' space, so the result has a leading and a trailing space.
            terbilang = " seribu" & Terbilang(nilai - 1000)
        ElseIf nilai < 1000000 Then
            terbilang = Terbilang(nilai \ 1000) & " ribu" & Terbilang(nilai Mod 1000)
        ElseIf nilai < 1000000000 Then
            terbilang = Terbilang(nilai \ 1000000) & " juta" & Terbilang(nilai Mod 1000000)
        ElseIf nilai < 1000000000000 Then
            terbilang = Terbilang(nilai \ 1000000000) & " milyar" & Terbilang(nilai Mod 1000000000)
        ElseIf nilai < 1000000000000000 Then
            terbilang = Terbilang(nilai \ 1000000000000) & " trilyun" & Terbilang(nilai Mod 1000000000000)
        Else
            ' From a thousand trilyun upward the result is an empty string.
            terbilang = ""
        End If
    End Function


End Module
