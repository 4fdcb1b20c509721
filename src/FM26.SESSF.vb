Partial Public Class FM26

    Public Sub SESSF()


        ' Excel runs hidden, and the workbook is read through the Interop object model.
        Dim appexcel As New Microsoft.Office.Interop.Excel.Application
        Dim dat As String
        Dim xdev

        appexcel.Visible = False

        fich1 = Application.StartupPath & "\achat.xlsx"


        ' Day, month and two-digit year of today, whatever the regional date format.
        dat = Format(Today, "ddMMyy")


        fich1 = Application.StartupPath & "\cession.xlsx"

        appexcel.Workbooks.Open(fich1)


        Dim objFeuil1 As Microsoft.Office.Interop.Excel.Worksheet = appexcel.ActiveWorkbook.Worksheets("operation_cession_view")

        ' ii counts the used rows, including row 1. The loop reads row i + 1 so that row 1 is
        ' skipped: with ii = 10 it reads rows 2 to 11.
        Dim ii = objFeuil1.UsedRange.Rows.Count

        ' The copy's name carries today's ddMMyy stamp, so each day's run writes its own file
        ' beside cession.xlsx.
        fich2 = Application.StartupPath & "\cession" & dat & ".xlsx"


        FileCopy(fich1, fich2)

        sql = "select * from cession"

        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")

        'se débarrasser des anciennes lignes 
        For n = 0 To dtt1.Rows.Count - 1
            ' Delete only marks each row as deleted and leaves it in the collection, so index n
            ' stays valid throughout the loop.
            dtt1.Rows(n).Delete()
        Next

        cmdb = New OleDb.OleDbCommandBuilder(dta1)
        ' The command builder generates the DELETE statements, and Update sends them, which
        ' empties the cession table before the import.
        dta1.Update(dts1, "cession")

        For i = 1 To ii
            ' Only rows whose status in column M is "Finalisée" are imported.
            If objFeuil1.Range("M" & i + 1).Value = "Finalisée" Then

                xdev = objFeuil1.Range("U" & i + 1).Value

                ' The currency code becomes an order number from 0 to 15. A code not listed here
                ' leaves xordre at its previous value.
                Select Case xdev
                    Case "EUR"
                        xordre = 0

                    Case "USD"
                        xordre = 1
                    Case "CAD"
                        xordre = 2
                    Case "GBP"
                        xordre = 3
                    Case "GIP"
                        xordre = 4
                    Case "CHF"
                        xordre = 5
                    Case "DKK"
                        xordre = 6
                    Case "SEK"
                        xordre = 7
                    Case "NOK"
                        xordre = 8
                    Case "SAR"
                        xordre = 9
                    Case "KWD"
                        xordre = 10
                    Case "AED"
                        xordre = 11
                    Case "QAR"
                        xordre = 12
                    Case "BHD"
                        xordre = 13
                    Case "JPY"
                        xordre = 14
                    Case "OMR"
                        xordre = 15

                End Select

                dtr = dts1.Tables("cession").NewRow

                ' Column H feeds two fields: DateValue keeps only its date part for DateO, and
                ' Heure receives the whole cell value.
                dtr("DateO") = DateValue(objFeuil1.Range("H" & i + 1).Value)

                dtr("Heure") = objFeuil1.Range("H" & i + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = objFeuil1.Range("U" & i + 1).Value
                dtr("Montant") = objFeuil1.Range("X" & i + 1).Value
                dtr("Cours") = objFeuil1.Range("Y" & i + 1).Value
                dtr("MAD") = objFeuil1.Range("V" & i + 1).Value

                dts1.Tables("cession").Rows.Add(dtr)

                cmdb = New OleDb.OleDbCommandBuilder(dta1)
                ' Each new row is inserted into the database as soon as it is added.
                dta1.Update(dts1, "cession")
            End If
        Next
        ' With alerts off, closing the workbooks does not ask whether to save.
        appexcel.DisplayAlerts = False
        appexcel.Workbooks.Close()
        appexcel.Application.Quit()


    End Sub

End Class
