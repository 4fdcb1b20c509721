Imports System.Data.OleDb

''' <summary>
''' These Public fields are visible to the whole program, and procedures such as SESSF leave sql,
''' cmd1, dta1, dts1, dtt1, dtr, cmdb and xordre set after they run, so the next user of a field
''' finds the last caller's value.
''' </summary>
Module Module1
    Public sql As String
    Public cnx, cnx2 As OleDbConnection
    Public cmd, cmd1, Cmd2 As OleDbCommand
    Public dta, dta1, dta2 As OleDbDataAdapter
    Public dts As New DataSet, dts1 As New DataSet, dts2 As New DataSet
    Public dtt, dtt1, dtt2 As DataTable
    Public dtr As DataRow
    Public cmdb, cmdb1, cmdb2 As OleDbCommandBuilder
    Public xordre, nb, nbre, n1, xx As Integer
    Public xdat1, xdat2, xdat3 As Date
    Public xcode As String
    Public xmontant, xMA As Double
    Public xEtablis, codEtablis, AdressEtab, xvilleE, xTel, xRC, xIF, xPatente, xCompte, XCapital, xCNSS, xICE As String

    Function Base(ByVal fichier As String) As String
        ' Builds a Jet 4.0 connection string for a file in the program's own folder:
        ' Base("BC26.mdb") names StartupPath & "\BC26.mdb" as the Data Source.
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & fichier
    End Function

    ' BC26.mdb on cnx; kept when it is already open there.
    Sub connect26()
        ' A new connection is made when there is none, when it is not open, or when its string
        ' differs from the one Base builds for BC26.mdb, so a cnx left on BurC26.mdb by connect is
        ' replaced rather than reused.
        If cnx Is Nothing OrElse cnx.State <> ConnectionState.Open OrElse cnx.ConnectionString <> Base("BC26.mdb") Then
            cnx = New OleDbConnection(Base("BC26.mdb"))
            cnx.Open()
        End If
    End Sub

    ' The other version's base, BurC26.mdb, on cnx and cnx2.
    Sub connect()
        cnx = New OleDbConnection(Base("BurC26.mdb"))
        cnx.Open()
        cnx2 = New OleDbConnection(Base("BurC26.mdb"))
        cnx2.Open()
    End Sub

    ' The general base, BC26.mdb.
    Sub connectG()
        cnx = New OleDbConnection(Base("BC26.mdb"))
        cnx.Open()
    End Sub

    ''' <summary>
    ''' Closes whichever connections cnx and cnx2 hold at the moment; closing an OleDbConnection
    ''' that is already closed does nothing.
    ''' </summary>
    Sub deconnect()
        If cnx IsNot Nothing Then cnx.Close()
        If cnx2 IsNot Nothing Then cnx2.Close()
    End Sub

    Sub Etab()
        connect26()
        Etab1()
    End Sub

    ' Reads the etablis row of the base open on cnx.
    Sub Etab1()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "etablis")
        dtt = dts.Tables("etablis")
        ' Only the first row is read, and an empty etablis table makes Rows(0) throw; a null
        ' column becomes an empty string through ToString.
        With dtt.Rows(0)
            xEtablis = .Item("nometab").ToString
            codEtablis = .Item("numautorise").ToString
            AdressEtab = .Item("Adresse").ToString
            xvilleE = .Item("ville").ToString
            xTel = .Item("téléphone").ToString
            xRC = .Item("RC").ToString
            xIF = .Item("IF").ToString
            xPatente = .Item("patente").ToString
            xCompte = .Item("compte").ToString
            XCapital = .Item("Capital").ToString
            xCNSS = .Item("CNSS").ToString
            xICE = .Item("ICE").ToString
        End With
        dts.Clear()
    End Sub
End Module
