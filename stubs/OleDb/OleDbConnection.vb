' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) over SQLite: OleDbConnection.
' The .mdb named by Data Source is opened as a SQLite file through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection
        Public ReadOnly Property ConnectionString As String

        ' Keeps Jet's string; Data Source's "\" becomes the directory separator, as native sqlite does
        ' not see MONO_IOMAP. A missing file fails on Open, as with Jet, instead of being created.
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim file = CStr(jet("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .FailIfMissing = True}.ConnectionString)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    ' Jet's CDate(x) as a SQLite function. It gives the date as "yyyy-MM-dd HH:mm:ss" text, the form
    ' Date parameters are bound in (see OleDbParameterCollection), so the two compare as dates.
    ' Mono.Data.Sqlite registers it on every connection: SqliteFunction finds the attribute in the
    ' loaded assemblies.
    <SqliteFunction(Name:="CDate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCDate
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            Dim d As Date
            If TypeOf args(0) Is Double OrElse TypeOf args(0) Is Long Then Return Text(Date.FromOADate(args(0)))
            If TypeOf args(0) Is String AndAlso Date.TryParse(args(0), d) Then Return Text(d)
            Return DBNull.Value
        End Function

        Friend Shared Function Text(d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
