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

    ' A fresh database from the schema, named to the program as FormUtama's setting does.
    Public Function FreshDatabase() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "adv-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Using conn As New Microsoft.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, "adv.accdb"))
            conn.Open()
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            cmd.ExecuteNonQuery()
        End Using
        App.FormUtama.LblServer.Text = dir
        Return dir
    End Function

    Private Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
    End Sub
End Module
