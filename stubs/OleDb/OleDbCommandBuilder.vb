' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) over SQLite: OleDbCommandBuilder,
' a Mono.Data.Sqlite SqliteCommandBuilder on the adapter, which then has INSERT, UPDATE and DELETE.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbCommandBuilder
        Private ReadOnly builder As SqliteCommandBuilder

        ' UPDATE and DELETE find the row by its primary key alone, so a value SQLite keeps in
        ' another form than it reads back (a date written by another tool) does not fail the update.
        Public Sub New(adapter As OleDbDataAdapter)
            builder = New SqliteCommandBuilder(adapter.Sqlite) With {.ConflictOption = ConflictOption.OverwriteChanges}
        End Sub
    End Class
End Namespace
