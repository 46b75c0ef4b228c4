' Stand-in for JRO (Jet and Replication Objects), a COM library that Mono can't load. Its
' JetEngine compacts a database; here the database is the SQLite file of the OleDb stand-in, and
' compacting writes a vacuumed copy of the source into the destination.
Imports Mono.Data.Sqlite

Namespace JRO

    Public Interface JetEngine
        Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String) Implements JetEngine.CompactDatabase
            Dim destination As String = OleDbConnection.DataSourceOf(Destconnection)
            If IO.File.Exists(destination) Then Throw New IO.IOException("Database already exists: " & destination)
            Using source As New OleDbConnection(SourceConnection)
                source.Open()
                Using cmd As New SqliteCommand("VACUUM INTO ?", source.Inner)
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = destination})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
