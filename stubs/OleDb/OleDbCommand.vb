' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) over SQLite: OleDbCommand and its
' parameters, wrapping a Mono.Data.Sqlite SqliteCommand.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand
        Private cnx As OleDbConnection
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Sub New(sql As String)
            Sqlite = New SqliteCommand(sql)
            Parameters = New OleDbParameterCollection(Sqlite.Parameters)
        End Sub

        Public Property Connection As OleDbConnection
            Get
                Return cnx
            End Get
            Set(value As OleDbConnection)
                cnx = value
                Sqlite.Connection = If(value Is Nothing, Nothing, value.Sqlite)
            End Set
        End Property
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly list As SqliteParameterCollection

        Friend Sub New(list As SqliteParameterCollection)
            Me.list = list
        End Sub

        ' Jet binds the ? marks by position, whatever the name: the parameter is added unnamed, and
        ' Mono.Data.Sqlite binds unnamed parameters to the ? marks in order. A Date goes as the text
        ' JetCDate gives.
        Public Sub AddWithValue(parameterName As String, value As Object)
            If TypeOf value Is Date Then value = JetCDate.Text(value)
            list.Add(New SqliteParameter With {.Value = value})
        End Sub
    End Class
End Namespace
