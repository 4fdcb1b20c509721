Imports System.Data.OleDb

Public Class FCommis

    ' Calcul sur la période que FM26.Button8 a mise dans xdat1 et xdat2, refait à chaque activation.
    Private Sub FCommis_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        avc(xdat1, xdat2)
    End Sub

    ' Pour chaque devise (lignes Ordre 0 à 15 de tmpAV) : montants et contre-valeurs MAD des achats,
    ' ventes et cessions de BC26 du d1 au d2, rangés dans tmpAV puis listés. Marche sans que
    ' l'écran soit affiché (FMenu.Button11).
    Public Sub avc(ByVal d1 As Date, ByVal d2 As Date)
        connect26()
        sql = "select * from tmpAV"
        Dim cmdAV As New OleDbCommand(sql)
        cmdAV.Connection = cnx
        Dim dtaAV As New OleDbDataAdapter(cmdAV)
        Dim dttAV As New DataTable
        dtaAV.Fill(dttAV)
        For Each r As DataRow In dttAV.Rows
            Totaux("achat", d1, d2, r, "MontantA", "MADA")
            Totaux("vente", d1, d2, r, "MontantV", "MADV")
            Totaux("cession", d1, d2, r, "MontantC", "MADC")
        Next
        Dim cmdbAV As New OleDbCommandBuilder(dtaAV)
        dtaAV.Update(dttAV)
        Me.DataGridView1.DataSource = dttAV
    End Sub

    ' Sommes des Montant et MAD d'une table pour la devise de la ligne r, rangées dans ses
    ' colonnes colM et colMAD (0 quand il n'y a pas d'opération).
    Private Sub Totaux(ByVal table As String, ByVal d1 As Date, ByVal d2 As Date, ByVal r As DataRow, ByVal colM As String, ByVal colMAD As String)
        sql = "select * from " & table & " WHERE CDate(DateO)>=? AND CDate(DateO)<=? AND Ordre=?"
        Dim cmdT As New OleDbCommand(sql)
        cmdT.Parameters.AddWithValue("@dat1", d1.Date)
        cmdT.Parameters.AddWithValue("@dat2", d2.Date)
        cmdT.Parameters.AddWithValue("@ordre", CInt(r("Ordre")))
        cmdT.Connection = cnx
        Dim dtaT As New OleDbDataAdapter(cmdT)
        Dim dttT As New DataTable
        dtaT.Fill(dttT)
        r(colM) = Somme(dttT, "Montant")
        r(colMAD) = Somme(dttT, "MAD")
    End Sub

    Private Function Somme(ByVal t As DataTable, ByVal col As String) As Double
        Dim v As Object = t.Compute("Sum(" & col & ")", "")
        If IsDBNull(v) Then Return 0
        Return CDbl(v)
    End Function
End Class
