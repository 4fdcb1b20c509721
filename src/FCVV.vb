' Deletes the sale selected in the grid and puts its sold amount back into the cash balance of its
' currency, using OleDb adapters and shared variables declared outside this form. The delete must
' succeed first, and the cash credit runs only after the sale row is gone.
Imports System.Data.OleDb
Imports System.Data.DataSet

Public Class FCVV
    Dim da As New OleDbDataAdapter("SELECT * FROM Achat ORDER BY Heure", cnx2)
    Dim dt As New DataTable

    Private Sub VenteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenteBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits pending grid edits to the binding source only; nothing here writes them to the
        ' database.
        Me.VenteBindingSource.EndEdit()
    End Sub

    Private Sub FCVV_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Scrolls the grid to its last row each time the form is activated.
        Me.VenteDataGridView.FirstDisplayedScrollingRowIndex = VenteDataGridView.RowCount - 1
    End Sub

    Private Sub FCVV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        xx = Me.VenteDataGridView.CurrentRow.Index
        xcode = Me.CodeDTextBox.Text
        ' Val reads only the leading number, so "150abc" gives 150 and empty text gives 0.
        xmontant = Val(Me.MontantVenduTextBox.Text)
        nbre = Val(Me.NumTextBox.Text)
        connect()
        sql = "select * from vente where Num=" & nbre & ""
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx2
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        If dtt1.Rows.Count > 0 Then
            dtt1.Rows(0).Delete()
            ' The builder derives the DELETE command from the select query.
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "vente")
        Else
            ' No such sale any more (already deleted): the cash is not credited again.
            Exit Sub
        End If
        sql = "select * from devise where Code=?"
        Cmd2 = New OleDbCommand(sql)
        Cmd2.Parameters.AddWithValue("@Code", xcode)
        dta2 = New OleDbDataAdapter(cmd2)
        Cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "devise")
        dtt2 = dts2.Tables("devise")
        xMA = dtt2.Rows(0).Item("Caisse")
        ' Example: a Caisse of 1000 and an amount of 150 give 1150, while xMA keeps the old 1000.
        dtt2.Rows(0).Item("Caisse") = dtt2.Rows(0).Item("Caisse") + xmontant
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "devise")
        dts2.Clear()
        MsgBox(" Suppression Enregistrées !")
        Me.Validate()
        VenteBindingSource.EndEdit()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub
End Class
