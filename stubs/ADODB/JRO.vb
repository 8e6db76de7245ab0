' Stand-in for JRO (Microsoft Jet and Replication Objects): JetEngine.CompactDatabase writes a compacted copy of the
' SQLite file named by the source's Data Source at the destination's Data Source.
Namespace JRO

    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ADODB.Connection.FileJet(SourceConnection))
                conn.Open()
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "VACUUM INTO @destinazione"
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("@destinazione", ADODB.Connection.FileJet(Destconnection)))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
