''' <summary>
''' On button click, deletes every row from ORDER1 and TAGIHAN, then tells the user the database is
''' empty.
''' </summary>
Public Class FormHapus

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ExecSQL("delete from ORDER1")
        ExecSQL("delete from TAGIHAN")
        MsgBox("Database sudah kosong..", vbInformation, "KOSONG")

    End Sub
End Class
