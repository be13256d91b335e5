' Module1's data calls, as every form uses them.
Public Class DatabaseTests
    <Fact>
    Public Sub BadSqlShowsTheErrorAndFails()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   ' A failed statement makes SQLTable give Nothing and ExecSQL give False, and
                   ' each failure shows one box naming the table.
                   Assert.Null(SQLTable("select * from NO_SUCH_TABLE"))
                   Assert.False(ExecSQL("update NO_SUCH_TABLE set X = 1"))
                   Assert.Equal(2, Ui.Messages.Count)
                   Assert.All(Ui.Messages, Sub(m) Assert.Contains("NO_SUCH_TABLE", m))
               End Sub)
    End Sub

    <Fact>
    Public Sub CekrecordTellsWhetherTheQueryFindsARow()
        Ui.Run(Sub()
                   Ui.FreshDatabase()
                   Assert.False(cekrecord("select * from ORDER1"))
                   Ui.AddOrder("P-0001", 1000)
                   Assert.True(cekrecord("select * from ORDER1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingDatabaseFileShowsTheErrorAndFails()
        Ui.Run(Sub()
                   Dim dir As String = Ui.FreshDatabase()
                   ' With the file gone, the stub's ReadWrite open fails instead of creating an
                   ' empty database, which the last assert confirms.
                   IO.File.Delete(IO.Path.Combine(dir, "adv.accdb"))
                   Assert.Null(SQLTable("select * from ORDER1"))
                   Assert.False(ExecSQL("delete from ORDER1"))
                   Assert.Equal(2, Ui.Messages.Count)
                   Assert.False(IO.File.Exists(IO.Path.Combine(dir, "adv.accdb")))
               End Sub)
    End Sub
End Class
