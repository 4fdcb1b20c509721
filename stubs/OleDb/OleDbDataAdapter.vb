' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) over SQLite: OleDbDataAdapter,
' wrapping a Mono.Data.Sqlite SqliteDataAdapter.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As SqliteDataAdapter

        ''' <summary>
        ''' Passing Nothing throws NullReferenceException in this stub; the library's adapter
        ''' accepts it and leaves SelectCommand empty.
        ''' </summary>
        Public Sub New(selectCommand As OleDbCommand)
            Sqlite = New SqliteDataAdapter(selectCommand.Sqlite)
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText) With {.Connection = selectConnection})
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Sqlite.Update(dataSet, srcTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class
End Namespace
