' Main menu form: on load it copies the text of a fixed file into LblServer, its buttons open
' other forms or exit, one button shows and hides the GroupPanel2 report panel, and a timer keeps
' the clock and date labels current.
Imports System.IO
Public Class FormUtama
    Private Sub FormUtama_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Create an instance of StreamReader to read from a file.
            Dim FileRead As StreamReader
            Dim FileName As String

            ' If this fixed path is missing or unreadable, OpenText throws and the Catch shows a
            ' message; LblServer keeps its designer text, because it is cleared only after opening
            ' succeeds.
            FileName = "C:\CONTOH_USAHA.TXT"


            FileRead = File.OpenText(FileName)


            LblServer.Text = ""
            Dim ch As Integer
            ' Read returns one character code at a time and -1 at end of file, which ends the
            ' loop; an empty file leaves the label blank.
            ch = FileRead.Read()
            While ch <> -1
                LblServer.Text = LblServer.Text + ChrW(ch)
                ch = FileRead.Read()
            End While
            FileRead.Close()


        Catch ex As Exception
            MsgBox("File could not be opened or read." & vbCrLf _
            & "Please verify that the filename is correct, and that you have read permissions for the desired directory." & vbCrLf & vbCrLf & "Exception: " & ex.Message)
        Finally
        End Try


    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        FormHapus.Show()
    End Sub

    Private Sub BtnOrder2_Click(sender As System.Object, e As System.EventArgs) Handles BtnOrder2.Click
        Form1.Show()
    End Sub

    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click

        Application.Exit()
    End Sub

    Private Sub BtnLaporan_Click(sender As System.Object, e As System.EventArgs) Handles BtnLaporan.Click

        ' Each click flips the panel's visibility. The report buttons hide it again before opening
        ' their form.
        With GroupPanel2
            If .Visible = True Then
                .Visible = False
            Else
                .Visible = True
            End If
        End With

    End Sub

    Private Sub BtnApprove_Click(sender As System.Object, e As System.EventArgs) Handles BtnApprove.Click
        FormApprove.Show()
    End Sub

    Private Sub BtnPembayaran2_Click(sender As System.Object, e As System.EventArgs) Handles BtnPembayaran2.Click
        FormPembayaran2.Show()
    End Sub

    Private Sub BtnIngat2_Click(sender As System.Object, e As System.EventArgs) Handles BtnIngat2.Click
        FormTagihan.Show()
    End Sub

    Private Sub BtnPekerjaan_Click(sender As System.Object, e As System.EventArgs) Handles BtnPekerjaan.Click
        GroupPanel2.Visible = False
        FormLaporan.Show()
    End Sub

    Private Sub BtnInvoice_Click(sender As System.Object, e As System.EventArgs) Handles BtnInvoice.Click
        GroupPanel2.Visible = False
        FormLaporanInvoice.Show()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' HH is the 24-hour value, so tt adds AM/PM beside it, e.g. 14 :05 : 09 PM.
        Label4.Text = Format(Date.Now, "HH : mm : ss tt")
        Label2.Text = Format(Now(), "dddd, dd MMMM yyyy")
    End Sub
End Class
