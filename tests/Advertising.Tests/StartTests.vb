Public Class StartTests
    ' Job 1: the main menu reads the database folder from the setting file into LblServer.
    <Fact>
    Public Sub MainMenuReadsTheDatabaseFolderFromTheSettingFile()
        Ui.Run(Sub()
                   IO.File.WriteAllText("C:\CONTOH_USAHA.TXT", "/srv/data")
                   Try
                       App.FormUtama.Show()
                       Assert.Equal("/srv/data", App.FormUtama.LblServer.Text)
                       Assert.Empty(Ui.Messages)
                   Finally
                       IO.File.Delete("C:\CONTOH_USAHA.TXT")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingSettingFileIsReported()
        Ui.Run(Sub()
                   App.FormUtama.Show()
                   Application.DoEvents()
                   Assert.StartsWith("File could not be opened or read.", Ui.Messages.Single())
                   Assert.Equal("Label5", App.FormUtama.LblServer.Text)
               End Sub)
    End Sub
End Class
