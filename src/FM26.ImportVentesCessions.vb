' Imports currency sales and cessions from Excel workbooks in the application folder into the
' vente and cession tables through OLE DB. ventR and cesR open a hidden Excel instance, fill the
' table, and append only the sheet rows past the table's current row count that pass a status
' filter. ttA instead empties vente and rebuilds it from every registered row of the sale sheet.
' All three call connect26 for cnx and reuse the class's shared command, adapter, dataset and row
' fields, which each run replaces or clears.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Partial Public Class FM26

    ''' <summary>
    ''' Holds the full path of the workbook most recently opened by one of these imports.
    ''' </summary>
    Public fich1 As Object

    ''' <summary>
    ''' Appends registered banknote sales from vente.xlsx to the vente table, resuming after the
    ''' rows the table already holds.
    ''' </summary>
    Sub ventR()
        Dim xapp As Excel.Application
        Dim derlig As Integer
        Dim i As Object

        Dim wsl As Excel.Worksheet
        xapp = New Excel.Application
        xapp.Visible = False

        ' The workbook must sit next to the executable, and the sheet name must match exactly, or
        ' Open or Worksheets raises an exception.
        fich1 = Application.StartupPath & "\vente.xlsx"
        xapp.Workbooks.Open(fich1)
        wsl = xapp.ActiveWorkbook.Worksheets("operation_vente_view")
        ' The count is used as the last sheet row, which holds only while the used range begins at
        ' row 1, the header row.
        derlig = wsl.UsedRange.Rows.Count

        connect26()
        sql = "select * from vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clearing first stops Fill from merging this run's rows with rows left in the dataset by
        ' an earlier import.
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb = dtt1.Rows.Count
        ' With 10 used rows (a header plus 9 data rows) and 6 rows in the table, nbre is 3 and the
        ' loop reads sheet rows 8 to 10; with 6 or more rows already stored nothing is read.
        If nb < (derlig - 1) Then
            nbre = (derlig - 1) - nb
            For i = 2 + nb To derlig
                Dim statut As String = wsl.Range("AG" & i).Value
                Dim support As String = wsl.Range("AO" & i).Value
                ' Only rows whose status is exactly "Enregistrée" and whose medium is "Billet de
                ' banque" are imported; the comparison is case and accent sensitive.
                If statut = "Enregistrée" And support = "Billet de banque" Then
                    Dim d1 As String = wsl.Range("D" & i).Value
                    Dim dev As String = wsl.Range("AQ" & i).Value
                    Dim cour As Double = wsl.Range("AS" & i).Value
                    Dim mont As Double = wsl.Range("AT" & i).Value
                    Dim cdmad As Double = wsl.Range("AP" & i).Value

                    ' Maps the currency code to the value stored in Ordre; a code not listed
                    ' leaves xordre at whatever value it last held.
                    Select Case dev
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

                    ' Rows for which Stocke returns True for this table, timestamp text, currency
                    ' and amount are skipped.
                    If statut = "Enregistrée" And support = "Billet de banque" And Not Stocke("vente", d1, dev, mont) Then
                        dtr = dts1.Tables("vente").NewRow
                        ' DateValue keeps only the date part for DateO, while Heure receives the
                        ' full original text of the cell.
                        dtr("DateO") = DateValue(d1)
                        dtr("Heure") = d1
                        dtr("Ordre") = xordre
                        dtr("Devise") = dev
                        dtr("Montant") = mont
                        dtr("Cours") = cour
                        dtr("MAD") = cdmad

                        dts1.Tables("vente").Rows.Add(dtr)
                        cmdb = New OleDbCommandBuilder(dta1)
                        ' Update runs after each added row, so every accepted row is written at
                        ' once; the command builder derives the INSERT from the select * query.
                        dta1.Update(dts1, "vente")
                    End If
                End If

            Next i
        End If
        ' Turning alerts off lets the unsaved workbook close without a prompt before the Excel
        ' instance quits.
        xapp.DisplayAlerts = False
        xapp.Workbooks.Close()
        xapp.Application.Quit()
    End Sub

    ''' <summary>
    ''' Appends finalised cessions from cession.xlsx to the cession table. It uses the same resume
    ''' rule as ventR: row 1 holds headers and reading starts at 2 + nb.
    ''' </summary>
    Sub cesR()
        Dim xapp As Excel.Application
        Dim derlig As Integer
        Dim i As Object

        Dim wsl As Excel.Worksheet
        xapp = New Excel.Application
        xapp.Visible = False

        fich1 = Application.StartupPath & "\cession.xlsx"
        xapp.Workbooks.Open(fich1)
        wsl = xapp.ActiveWorkbook.Worksheets("operation_cession_view")
        derlig = wsl.UsedRange.Rows.Count

        connect26()
        sql = "select * from cession"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        nb = dtt1.Rows.Count
        If nb < (derlig - 1) Then
            nbre = (derlig - 1) - nb
            For i = 2 + nb To derlig
                Dim statut As String = wsl.Range("M" & i).Value
                ' Only the status column decides here; unlike ventR there is no test on the
                ' medium.
                If statut = "Finalisée" And statut <> "Annulée" Then

                    Dim d1 As String = wsl.Range("H" & i).Value
                    Dim dev As String = wsl.Range("U" & i).Value
                    Dim cour As Double = wsl.Range("Y" & i).Value
                    Dim mont As Double = wsl.Range("X" & i).Value
                    Dim cdmad As Double = wsl.Range("V" & i).Value


                    Select Case dev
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

                    ' As in ventR, a row is added only when Stocke returns False for it.
                    If Not Stocke("cession", d1, dev, mont) Then
                    dtr = dts1.Tables("cession").NewRow
                    dtr("DateO") = DateValue(d1)
                    dtr("Heure") = d1
                    dtr("Ordre") = xordre
                    dtr("Devise") = dev
                    dtr("Montant") = mont
                    dtr("Cours") = cour
                    dtr("MAD") = cdmad

                    dts1.Tables("cession").Rows.Add(dtr)
                    cmdb = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "cession")
                    End If
                End If
            Next
        End If
        xapp.DisplayAlerts = False
        xapp.Workbooks.Close()
        xapp.Application.Quit()

    End Sub

    ''' <summary>
    ''' Rebuilds the vente table from scratch: the whole sale sheet is copied into a DataTable,
    ''' every stored row is deleted, and each registered row is inserted again.
    ''' </summary>
    Sub ttA()

        Dim xapp As Excel.Application
        Dim Tapp As New DataTable

        xapp = New Excel.Application
        xapp.Visible = False
        fich1 = Application.StartupPath & "\vente.xlsx"

        xapp.Workbooks.Open(fich1)
        Dim xs As Excel.Worksheet

        xs = xapp.ActiveWorkbook.Worksheets("operation_vente_view")

        Dim rowc As Integer = xs.UsedRange.Rows.Count
        Dim xp As Excel.Range = xs.UsedRange
        Dim colc As Integer = xp.Columns.Count

        ' Row 1 supplies column names; a blank header becomes "Colonne" plus its index, and two
        ' identical headers make Columns.Add throw.
        For i As Integer = 1 To colc
            Dim nomc As String = xp.Cells(1, i).Value

            If String.IsNullOrWhiteSpace(nomc) Then nomc = "Colonne" & i
            Tapp.Columns.Add(nomc)
        Next

        ' Copies each data row cell by cell, with column j of the sheet going to column j - 1 of
        ' the DataTable.
        For i As Integer = 2 To rowc
            Dim dtr As DataRow = Tapp.NewRow
            For j As Integer = 1 To colc
                ' Empty cells stay DBNull, and a missing amount, rate or MAD value reads as 0 below.
                If Not xp.Cells(i, j).Value Is Nothing Then
                    dtr(j - 1) = xp.Cells(i, j).Value
                End If
            Next
            Tapp.Rows.Add(dtr)
        Next

        Dim n As Integer
        connect26()

        sql = "select * from vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        ' Delete only marks each row as deleted, so indexes stay valid during the loop, and the
        ' single Update then sends the DELETE statements.
        If dtt1.Rows.Count > 0 Then
            For n = 0 To dtt1.Rows.Count - 1
                dtt1.Rows(n).Delete()
            Next
            cmdb = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "vente")
        End If

        For Each dtrow As System.Data.DataRow In Tapp.Rows
            ' These lookups need sheet headers named exactly as written here; a missing header
            ' makes Item throw.
            Dim xstatut1 As String = dtrow.Item("Statut").ToString

            Dim xdate As String = dtrow.Item("Date de création").ToString
            Dim devise1 As String = dtrow.Item("Devise").ToString
            Dim cour As Double = Nombre(dtrow.Item("Cours de change accordé"))
            Dim xmont1 As Double = Nombre(dtrow.Item("Montant en devises"))
            Dim cdmad1 As Double = Nombre(dtrow.Item("Contrevaleur en MAD"))

            Select Case devise1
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

            ' Every row with status "Enregistrée" is inserted, with no medium filter and no Stocke
            ' check, since the table was just emptied.
            If xstatut1 = "Enregistrée" Then

                dtr = dts1.Tables("vente").NewRow
                dtr("DateO") = DateValue(xdate)
                dtr("Heure") = xdate
                dtr("Ordre") = xordre
                dtr("Devise") = devise1
                dtr("Montant") = xmont1
                dtr("Cours") = cour
                dtr("MAD") = cdmad1

                dts1.Tables("vente").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "vente")
            End If
        Next

        ' Closes the workbook without saving and ends the hidden Excel instance, as the other two
        ' imports do.
        xapp.DisplayAlerts = False
        xapp.Workbooks.Close()
        xapp.Application.Quit()
    End Sub
End Class
