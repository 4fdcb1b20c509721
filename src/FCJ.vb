Imports System.Data.OleDb

Public Class FCJ

    ' tmpD relu à chaque activation : FDJ vient d'y ranger, par devise, la date, le stock et le
    ' cours du dernier achat.
    Private Sub FCJ_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        connect26()
        sql = "select Devise, Dat1, Achat, CoursA from tmpD order by Ordre"
        Dim dtaJ As New OleDbDataAdapter(sql, cnx)
        Dim dttJ As New DataTable
        dtaJ.Fill(dttJ)
        Me.DataGridView1.DataSource = dttJ
    End Sub
End Class
