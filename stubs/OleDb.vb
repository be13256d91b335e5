' Stand-in for System.Data.OleDb with the Access engine, which Mono does not implement.
' Declared here, these types are bound in place of System.Data's; they hand the work on to
' SQLite (Microsoft.Data.Sqlite). The connection string's Data Source names the SQLite file,
' each "\" read as "/". Month() and Year() of a date kept as text ('yyyy/MM/dd' or 'yyyy/MM')
' give text, as the given SQL compares them with text. "?" parameters bind by position.

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits Exception

        Public Sub New(ByVal inner As Exception)
            MyBase.New(inner.Message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
            End Get
        End Property

        Public Sub Open()
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim kv() As String = part.Split("="c)
                ' Only Data Source is read, and Provider and every other key are ignored, whereas
                ' System.Data.OleDb refuses a connection string without a Provider.
                If kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = kv(1).Replace("\", "/")
            Next
            Try
                Sqlite = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Mode = SqliteOpenMode.ReadWrite}.ToString())
                Sqlite.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
            Sqlite.CreateFunction("Month", Function(d As String) DatePart(d, 1))
            Sqlite.CreateFunction("Year", Function(d As String) DatePart(d, 0))
        End Sub

        Private Shared Function DatePart(ByVal d As String, ByVal index As Integer) As String
            If d Is Nothing Then Return Nothing
            Dim parts() As String = d.Split("/"c, "-"c)
            If parts.Length <= index Then Return Nothing
            Return CInt(Val(parts(index))).ToString()
        End Function

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' OLE DB ignores the name: values fill the "?" marks in the order they are added.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            ' Unlike System.Data.OleDb, whose AddWithValue returns the new OleDbParameter, this
            ' keeps only the value and returns nothing.
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Private Function Prepare() As SqliteCommand
            ' Connection.Sqlite is set only by Open, so a never-opened connection fails here with
            ' NullReferenceException, where System.Data.OleDb throws InvalidOperationException.
            Dim cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
            Dim sql As New Text.StringBuilder
            Dim quoted As Boolean = False
            Dim n As Integer = 0
            For Each c As Char In CommandText
                If c = "'"c Then quoted = Not quoted
                If c = "?"c AndAlso Not quoted Then
                    n += 1
                    sql.Append("@p" & n)
                Else
                    sql.Append(c)
                End If
            Next
            cmd.CommandText = sql.ToString()
            For i As Integer = 0 To Parameters.Values.Count - 1
                cmd.Parameters.AddWithValue("@p" & (i + 1), If(Parameters.Values(i), DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Try
                Return Prepare().ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Try
                Return New OleDbDataReader(Prepare().ExecuteReader())
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function
    End Class

    Public Class OleDbDataReader
        Friend ReadOnly Reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.Reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Reader.HasRows
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As New OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = New OleDbConnection With {.ConnectionString = selectConnectionString}
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim conn As OleDbConnection = SelectCommand.Connection
            conn.Open()
            Try
                dataTable.Load(SelectCommand.ExecuteReader().Reader)
                Return dataTable.Rows.Count
            Finally
                conn.Close()
            End Try
        End Function
    End Class

End Namespace
