''' <summary>
''' Totals, for each order number from 0 to 15, the Montant amounts in the Achat, vente and cession
''' tables between a fixed start date and the date shown in Label1. It then writes the net figure
''' into the matching tmpD row. Label1 carries the chosen end date: it is reset to today whenever
''' the form is activated and follows DateTimePicker1 afterwards. Pressing Caisse runs the
''' calculation, after which this form is hidden and FCJ is shown.
''' </summary>
Public Class FDJ
    Sub caisseJ()
        xdat1 = DateValue("15/06/2026")
        ' The end date is parsed back from the label text, so it depends on the text written by
        ' the picker or activation handler and on the current culture's date format.
        xdat2 = DateValue(Me.Label1.Text)

        connect26()
        Etab()

        Dim coursA As Double

        Dim cumAc As Long = 0
        Dim cumV As Long = 0
        Dim cumC As Long = 0
        Dim cumCA As Long = 0


        coursA = 0

        Dim cherOrdre As Integer = 0

        ' Each order is handled on its own; all four running values are reset so nothing carries
        ' over from the previous order.
        For cherOrdre = 0 To 15 Step 1
            cumAc = 0
            cumV = 0
            cumC = 0
            cumCA = 0
            coursA = 0

            dts1.Clear()
            sql = "select * from Achat WHERE CDate(DateO)>=? AND CDate(DateO)<=? AND ordre=?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@dat1", xdat1)
            cmd1.Parameters.AddWithValue("@dat2", xdat2)
            cmd1.Parameters.AddWithValue("@ordre", cherOrdre)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            n1 = dtt1.Rows.Count
            For i = 0 To n1 - 1 Step 1
                cumAc = cumAc + (dtt1.Rows(i).Item("Montant"))


                ' Overwritten on every row, so CoursA ends up as the cours of the last Achat row
                ' returned, or 0 when the order has no purchases in the range.
                coursA = dtt1.Rows(i).Item("cours")
            Next i

            dts1.Clear()
            sql = "select * from vente WHERE CDate(DateO)>=? AND CDate(DateO)<=? AND Ordre=?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@dat1", xdat1)
            cmd1.Parameters.AddWithValue("@dat2", xdat2)
            cmd1.Parameters.AddWithValue("@ordre", cherOrdre)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "vente")
            dtt1 = dts1.Tables("vente")
            n1 = dtt1.Rows.Count
            cumV = 0
            For i = 0 To n1 - 1 Step 1
                cumV = cumV + (dtt1.Rows(i).Item("Montant"))
            Next i


            dts1.Clear()
            sql = "select * from cession WHERE CDate(DateO)>=? AND CDate(DateO)<=? AND Ordre=?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@dat1", xdat1)
            cmd1.Parameters.AddWithValue("@dat2", xdat2)
            cmd1.Parameters.AddWithValue("@ordre", cherOrdre)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "cession")
            dtt1 = dts1.Tables("cession")
            n1 = dtt1.Rows.Count
            cumC = 0
            For i = 0 To n1 - 1 Step 1
                cumC = cumC + (dtt1.Rows(i).Item("Montant"))
            Next i

            ' Net purchase position: for example, purchases 500, sales 120 and cessions 80 give
            ' 300, which is stored in the Achat column of tmpD.
            cumCA = cumAc - cumV - cumC

            connect26()
            sql = "select * from tmpD WHERE ordre =?"
            cmd = New OleDb.OleDbCommand(sql)
            cmd.Parameters.AddWithValue("@ordre", cherOrdre)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "tmpD")
            dtt = dts.Tables("tmpD")

            nb = dtt.Rows.Count
            ' Only the first tmpD row for the order is written; the code expects such a row to
            ' exist for every order from 0 to 15.
            dtt.Rows(0).Item("Dat1") = xdat2
            dtt.Rows(0).Item("Achat") = cumCA
            dtt.Rows(0).Item("CoursA") = coursA

            ' The command builder generates the UPDATE from the select on tmpD so that dta.Update
            ' can write the edited row back.
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpD")

        Next cherOrdre

        Me.Hide()
        FCJ.Show()

    End Sub
    Private Sub Caisse_Click(sender As Object, e As EventArgs) Handles Caisse.Click
        caisseJ()
    End Sub

    ''' <summary>
    ''' Runs on every activation, so returning to the form discards any earlier picker choice and
    ''' resets the end date to today.
    ''' </summary>
    Private Sub FDJ_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        DateTimePicker1.Value = Today
        Label1.Text = Today

    End Sub

    Private Sub FDJ_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Keeps Label1 in step with the picker, since caisseJ reads the date from the label rather
        ' than from the picker.
        Label1.Text = DateTimePicker1.Value
    End Sub


    Private Sub Caisse_ContextMenuStripChanged(sender As Object, e As EventArgs) Handles Caisse.ContextMenuStripChanged

    End Sub
End Class
