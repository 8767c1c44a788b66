' Stand-in for JRO's JetEngine (Jet and Replication Objects, the COM class "JRO.JetEngine") over SQLite,
' written from the program's use: CreateObject finds this class by its ProgId, and CompactDatabase
' writes the database of the source connection string, compacted, into the new file of the destination's.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace Global.JRO

    <ProgId("JRO.JetEngine")>
    Public Class JetEngine

        ' As Jet's, the destination must not exist yet (SQLite's VACUUM INTO refuses it too).
        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String)
            Dim destino As New System.Data.OleDb.OleDbConnection(Destconnection)
            Using origem As New System.Data.OleDb.OleDbConnection(SourceConnection)
                origem.Open()
                Using c As New SqliteCommand("VACUUM INTO @destino", origem.Inner)
                    c.Parameters.AddWithValue("@destino", System.Data.OleDb.JetSql.ResolvePath(destino.DataSource))
                    c.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
