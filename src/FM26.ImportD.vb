' Reloads three database tables from three Excel exports kept beside the executable (purchases,
' sales and transfers), then keeps a dated copy of the database file. Each block follows the same
' order: open the workbook, copy it to a file stamped with today's date, delete every existing row
' of the matching table, then insert one row per qualifying sheet row. All blocks share one hidden
' Excel instance and the same adapter, dataset and row fields, so each block overwrites what the
' one before left in them. The Excel instance is closed once all three imports are done.
Partial Public Class FM26

    Public Sub importD()
        ' A single instance serves all three workbooks; it stays open until the end of the method.
        Dim monAPPLI_EXCEL As New Microsoft.Office.Interop.Excel.Application
        monAPPLI_EXCEL.Visible = False
        fich1 = Application.StartupPath & "\achat.xlsx"
        Dim jour As String
        ' Day, month and two-digit year, whatever the regional date format: 25/03/2024 gives 250324.
        jour = Format(Today(), "ddMMyy")
        monAPPLI_EXCEL.Workbooks.Open(fich1)
        Dim xls As Microsoft.Office.Interop.Excel.Worksheet
        xls = monAPPLI_EXCEL.ActiveWorkbook.Worksheets("operation_achat_view")
        Dim nlig1 As Integer
        nlig1 = xls.UsedRange.Rows.Count
        fich2 = Application.StartupPath & "\achat" & jour & ".xlsx"
        ' The copy is named with the day stamp, so 25/03/2024 gives achat250324.xlsx, and a second
        ' run on the same day reuses that name.
        FileCopy(fich1, fich2)

        ' connect26 is called once, before cnx is first used; the later blocks reuse the same
        ' connection.
        Call connect26()
        sql = "select * from achat"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clearing the dataset first makes Fill load only the rows currently in the database.
        dts1.Clear()
        dta1.Fill(dts1, "achat")
        dtt1 = dts1.Tables("achat")
        ' Delete only marks a loaded row as deleted without removing it from the collection, so
        ' indexes and the count stay valid while the loop moves forward.
        For l = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(l).Delete()
        Next
        ' The command builder derives the DELETE and INSERT statements from the select, and this
        ' Update sends the deletions, leaving the table empty before any import.
        cmdb = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "achat")

        ' Row 1 holds the headers, so l + 1 visits sheet rows 2 through nlig1; with 10 used rows
        ' that means rows 2 to 10.
        For l = 1 To nlig1 - 1
            If xls.Range("AA" & l + 1).Value = "Enregistrée" And xls.Range("AJ" & l + 1).Value = "Billet de banque" Then
                ' A code outside this list leaves xordre at the value set for an earlier row.
                Select Case xls.Range("AK" & l + 1).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                End Select
                dtr = dts1.Tables("achat").NewRow
                ' DateValue keeps only the date part of the timestamp in column D, while Heure
                ' below receives the full cell value.
                dtr("DateO") = DateValue(xls.Range("D" & l + 1).Value)
                dtr("Heure") = xls.Range("D" & l + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = xls.Range("AK" & l + 1).Value
                dtr("Montant") = xls.Range("AO" & l + 1).Value
                dtr("Cours") = xls.Range("AN" & l + 1).Value
                dtr("MAD") = xls.Range("AL" & l + 1).Value
                dts1.Tables("achat").Rows.Add(dtr)
                ' Update runs after every added row, so each qualifying row is inserted as soon as
                ' it is read.
                cmdb = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "achat")
            End If
        Next l
        xdat3 = Today

        ' The sales block reads other columns: status is in AJ, currency in AT and the amount in
        ' AW.
        fich1 = Application.StartupPath & "\vente.xlsx"
        monAPPLI_EXCEL.Workbooks.Open(fich1)
        xls = monAPPLI_EXCEL.ActiveWorkbook.Worksheets("operation_vente_view")
        nlig1 = xls.UsedRange.Rows.Count
        fich2 = Application.StartupPath & "\vente" & jour & ".xlsx"
        FileCopy(fich1, fich2)
        sql = "select * from vente"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        For l = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(l).Delete()
        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "vente")

        For l = 1 To nlig1 - 1
            If xls.Range("AJ" & l + 1).Value = "Enregistrée" Then
                Select Case xls.Range("AT" & l + 1).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                End Select
                ' Rows with a zero or negative amount are skipped, but only after xordre has
                ' already been set for them.
                If xls.Range("AW" & l + 1).Value > 0 Then
                    dtr = dts1.Tables("vente").NewRow
                    dtr("DateO") = DateValue(xls.Range("F" & l + 1).Value)
                    dtr("Heure") = xls.Range("F" & l + 1).Value
                    dtr("Ordre") = xordre
                    dtr("Devise") = xls.Range("AT" & l + 1).Value
                    dtr("Montant") = xls.Range("AW" & l + 1).Value
                    dtr("Cours") = xls.Range("AV" & l + 1).Value
                    dtr("MAD") = xls.Range("AS" & l + 1).Value
                    dts1.Tables("vente").Rows.Add(dtr)
                    cmdb = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "vente")
                End If
            End If
        Next l

        fich1 = Application.StartupPath & "\cession.xlsx"
        monAPPLI_EXCEL.Workbooks.Open(fich1)
        xls = monAPPLI_EXCEL.ActiveWorkbook.Worksheets("operation_cession_view")
        nlig1 = xls.UsedRange.Rows.Count
        fich2 = Application.StartupPath & "\cession" & jour & ".xlsx"
        FileCopy(fich1, fich2)

        sql = "select * from cession"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        For l = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(l).Delete()
        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "cession")
        For l = 1 To nlig1 - 1
            ' Transfers need only the status Finalisée in column Q; there is no payment-type or
            ' amount test.
            If xls.Range("Q" & l + 1).Value = "Finalisée" Then
                Select Case xls.Range("Y" & l + 1).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                End Select
                dtr = dts1.Tables("cession").NewRow
                dtr("DateO") = DateValue(xls.Range("G" & l + 1).Value)
                dtr("Heure") = xls.Range("G" & l + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = xls.Range("Y" & l + 1).Value
                dtr("Montant") = xls.Range("AB" & l + 1).Value
                dtr("Cours") = xls.Range("AC" & l + 1).Value
                dtr("MAD") = xls.Range("Z" & l + 1).Value
                dts1.Tables("cession").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "cession")
            End If
        Next l
        ' Turning alerts off lets Close shut all three open workbooks without asking to save them.
        monAPPLI_EXCEL.DisplayAlerts = False
        monAPPLI_EXCEL.Workbooks.Close()
        monAPPLI_EXCEL.Application.Quit()
        MsgBox("Données Importées")
        Dim chem As String = ""
        ' dd-MM-yyyy, whatever the regional date format.
        Dim ext As String = Format(Today(), "dd-MM-yyyy")
        chem = Application.StartupPath & "\Sauv"
        Dim vl As String
        ' Dir returns an empty string when the Sauv folder does not exist, and the folder is
        ' created then.
        vl = Dir(chem, vbDirectory)
        If vl = "" Then
            MkDir(chem)
        End If
        Dim ch3, ch4 As String
        ch3 = Application.StartupPath & "\Sauv\" & ext & ".mdb"
        ch4 = Dir(ch3, vbNormal)
        ' The copy is made only when no file exists yet for that day, for example
        ' Sauv\25-03-2024.mdb, so later runs on the same day keep the first copy.
        If ch4 = "" Then
            FileCopy(Application.StartupPath & "\BC26.mdb", Application.StartupPath & "\Sauv\" & ext & ".mdb")
        End If
    End Sub
End Class
