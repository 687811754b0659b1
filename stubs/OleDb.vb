' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which has no build for this system.
' It holds only the members AllSafePass calls and hands the SQL on to SQLite through Mono.Data.Sqlite.
' A database that is not there yet is created from the schema script of the same name beside it.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Connection As SqliteConnection

        Public Sub Open()
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = pair(1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Connection = New SqliteConnection("Data Source=" & file)
            Connection.Open()
            If isNew Then
                Using schema As New SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(file, ".sql")), Connection)
                    schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly SelectCommand As SqliteCommand
        Private ReadOnly selectConnection As OleDbConnection

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New SqliteCommand(selectCommandText)
            Me.selectConnection = selectConnection
        End Sub

        'Runs the SQL; a SELECT adds its rows to the DataSet as a new table.
        Public Function Fill(dataSet As DataSet) As Integer
            SelectCommand.Connection = selectConnection.Connection
            Using adapter As New SqliteDataAdapter(SelectCommand)
                Return adapter.Fill(dataSet)
            End Using
        End Function
    End Class

End Namespace
