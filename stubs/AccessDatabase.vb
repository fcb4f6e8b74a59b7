' Stand-in for the Access engine's compaction (CompactDataBase), which can't be had here. The
' database is an SQLite file (see OleDb.vb): its compacted copy is written to the destination
' with SQLite's VACUUM INTO. The passwords are not SQLite's and are left aside.
Imports Mono.Data.Sqlite

Public Class AccessDatabase
    Public Enum AccessDatabaseTypeEnum
        dbVersion120 = 128
    End Enum

    Public Shared Sub CompactDataBase(origen As String, claveOrigen As String, destino As String, claveDestino As String, tipo As AccessDatabaseTypeEnum, reemplazar As Boolean)
        destino = destino.Replace("\"c, IO.Path.DirectorySeparatorChar)
        If reemplazar AndAlso IO.File.Exists(destino) Then IO.File.Delete(destino)
        Using conexion As New SqliteConnection("Data Source=" & origen.Replace("\"c, IO.Path.DirectorySeparatorChar) & ";Version=3;FailIfMissing=True")
            conexion.Open()
            Using comando As New SqliteCommand("VACUUM INTO @destino", conexion)
                comando.Parameters.AddWithValue("@destino", destino)
                comando.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
