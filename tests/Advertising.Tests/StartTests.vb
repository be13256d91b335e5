' The main menu reads the database folder from the setting file.
Public Class StartTests
    <Fact>
    Public Sub MainMenuReadsTheDatabaseFolderFromTheSettingFile()
        Ui.Run(Sub()
                   Dim dir As String = Ui.FreshDatabase()
                   ' The label shows the folder that FreshDatabase returns, and no message is
                   ' raised.
                   Assert.Equal(dir, App.FormUtama.LblServer.Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingSettingFileIsReported()
        Ui.Run(Sub()
                   ' Deleting the setting file makes showing the menu raise exactly one message
                   ' and leaves the label at "Label5".
                   IO.File.Delete("C:\CONTOH_USAHA.TXT")
                   App.FormUtama.Show()
                   Assert.StartsWith("File could not be opened or read.", Ui.Messages.Single())
                   Assert.Equal("Label5", App.FormUtama.LblServer.Text)
               End Sub)
    End Sub
End Class
