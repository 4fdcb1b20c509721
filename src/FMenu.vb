' Serves as the main menu: its buttons show or hide the other forms, and two buttons also write to
' the database through the shared sql, cmd, dta, dts, dtt and cnx objects. Button1 empties the
' journal table before showing FCA26. Button11 copies shared establishment values into the first
' row of etablis, then calls FCommis.avc over a date range ending today. Loading the form closes
' the application once today reaches a fixed cutoff date. Each database step reuses the shared
' DataSet, so it is cleared before filling and after updating.
Imports System.Data.OleDb


Public Class FMenu
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call connect()
        sql = "select * from journal"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "journal")
        dtt = dts.Tables("journal")
        Dim NbLigneTotal As Integer = dtt.Rows.Count
        Dim Index As Integer
        ' Delete on rows loaded by Fill only marks them as deleted, so they stay in the collection
        ' and the forward index loop reaches every row; with an empty table the loop does not run.
        For Index = 0 To NbLigneTotal - 1
            dtt.Rows(Index).Delete() 'supprimer chaque index de la table temporaire
        Next   'passage a la ligne suivante
        ' The command builder supplies the DELETE command that Update sends for each marked row.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "journal")
        dts.Clear()
        FCA26.Show()
        FCV26.Hide()
        FCC26.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FCA26.Hide()
        FCC26.Hide()
        FCV26.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FCC26.Show()
        FCA26.Hide()
        FCV26.Hide()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FCA26.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FCVV.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FCC26.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FDJ.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        FCommis.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        FSociete.Show()
    End Sub

    Private Sub FMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xdat1 = Today
        ' The comparison is on dates, so any day on or after the cutoff ends the program before
        ' the menu can be used.
        If xdat1 >= DateValue("01/07/2026") Then
            MsgBox("Période d'essai expirée!")
            Application.Exit()
            End
        End If

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Call connectG()
        Call Etab1()
        Call connect()

        dts.Clear()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Etablis")
        dtt = dts.Tables("Etablis")

        ' Only the first row is changed, so etablis must hold at least one row; with none, Rows(0)
        ' throws.
        dtt.Rows(0).Item("nometab") = xEtablis
        dtt.Rows(0).Item("numautorise") = codEtablis
        dtt.Rows(0).Item("Adresse") = AdressEtab


        dtt.Rows(0).Item("Ville") = xvilleE
        dtt.Rows(0).Item("téléphone") = xTel
        dtt.Rows(0).Item("RC") = xRC
        dtt.Rows(0).Item("IF") = xIF
        dtt.Rows(0).Item("Patente") = xPatente
        dtt.Rows(0).Item("compte") = xCompte
        dtt.Rows(0).Item("capital") = XCapital
        dtt.Rows(0).Item("CNSS") = xCNSS
        dtt.Rows(0).Item("ICE") = xICE

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "etablis")
        dts.Clear()

        xdat1 = DateValue("01/01/2026")
        xdat2 = Today

        ' Passes a fixed start date and today as the range.
        FCommis.avc(xdat1, xdat2)
        MsgBox("Etab")

    End Sub
End Class
