' Test helpers. The program reaches its forms through My.Forms, whose default instances belong
' to one thread, so every test body runs on one lasting thread (Ui.Run). A message box is modal:
' Ui.Run closes each one as it opens and keeps its text in Ui.Messages. After each test every
' window is closed, so the next one starts on new default instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    ' The program's default form instances (its My.Forms).
    Friend ReadOnly Property App As Global.Advertising.My.MyProject.MyForms
        Get
            Return Global.Advertising.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Worker As Threading.Thread

    Public Sub Run(ByVal body As Action)
        If Worker Is Nothing Then
            Worker = New Threading.Thread(Sub()
                                              Dim closer As New Timer With {.Interval = 50, .Enabled = True}
                                              AddHandler closer.Tick, AddressOf CloseMessageBoxes
                                              For Each job In Jobs.GetConsumingEnumerable()
                                                  job()
                                              Next
                                          End Sub) With {.IsBackground = True}
            Worker.SetApartmentState(Threading.ApartmentState.STA)
            Worker.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim
        Jobs.Add(Sub()
                     Try
                         Messages.Clear()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         CloseAll()
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    ' A fresh database from the schema, named in the setting file that FormUtama reads.
    Public Function FreshDatabase() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "adv-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Using conn As New Microsoft.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, "adv.accdb"))
            conn.Open()
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            cmd.ExecuteNonQuery()
        End Using
        IO.File.WriteAllText("C:\CONTOH_USAHA.TXT", dir)
        App.FormUtama.Show()
        Return dir
    End Function

    ' Double-clicks the row of FormCari's list whose KODE (and TAGIHAN, if given) match.
    Public Sub Pick(ByVal kode As String, Optional ByVal tagihan As String = Nothing)
        Dim grid = App.FormCari.DGV
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("KODE").Value) = kode AndAlso (tagihan Is Nothing OrElse CStr(r.Cells("TAGIHAN").Value) = tagihan))
        grid.CurrentCell = row.Cells("KODE")
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(row.Cells("KODE").ColumnIndex, row.Index)})
    End Sub

    ' Schedules an instalment as a user does: Cari, pick the order, instalment, amount, Simpan.
    Public Sub Schedule(ByVal kode As String, ByVal tagihan As Integer, ByVal jumlah As String)
        Dim f = App.FormPembayaran2
        f.Show()
        f.BtnCari2.PerformClick()
        Pick(kode)
        f.CmbTagihan.SelectedIndex = tagihan - 1
        f.TxtJml.Text = jumlah
        f.BtnSimpan2.PerformClick()
    End Sub

    ' An order as FormTambah saves it: nothing billed yet, AR = TOTAL.
    Public Sub AddOrder(ByVal kode As String, ByVal total As Long)
        ExecSQL("insert into ORDER1 (KODE,TGL_TERIMA,PEKERJAAN,KLIEN,BIRO,TOTAL,TAGIHAN_1,TAGIHAN_2,TAGIHAN_3,TAGIHAN_4,AR,KET) values ('" & kode & "','2026/12','Baliho " & kode & "','ACME','BIRO A'," & total & ",0,0,0,0," & total & ",'')")
    End Sub

    Public Function Order(ByVal kode As String) As DataRow
        Return SQLTable("select * from ORDER1 where KODE = ?", kode).Rows(0)
    End Function

    Private Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
    End Sub
End Module
