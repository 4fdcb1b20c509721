' Reads two Excel exports through a hidden Excel instance: cession.xlsx (sheet
' operation_cession_view) and vente.xlsx (sheet operation_vente_view). Each sheet's header row
' names the columns of an in-memory DataTable, and each data row is copied into it. Selected rows
' are then written to the database tables "cession" and "vente" through the class-level adapter
' dta1, dataset dts1 and connection cnx. connect26 is called before cnx is attached to the
' command. cess rebuilds the cession table on every run, while colonV only appends sheet rows
' beyond the count already stored in vente.
Imports System
Imports System.Data
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

Partial Public Class FM26

    ''' <summary>
    ''' Used-range row counts of the two sheets, header row included; tmp sets them and shows each
    ''' less one.
    ''' </summary>
    Private nbV As Integer
    Private nbC As Integer

    ''' <summary>
    ''' Opens each workbook in turn, counts its used rows, closes it and shows the count minus the
    ''' header row; for example, 11 used rows shows 10.
    ''' </summary>
    Sub tmp()
        Dim xLapp As Excel.Application
        Dim xLsheet As Excel.Worksheet
        Dim srow1 As Integer
        xLapp = New Excel.Application
        xLapp.Visible = False
        fich1 = Application.StartupPath & "\vente.xlsx"
        xLapp.Workbooks.Open(fich1)
        xLsheet = xLapp.ActiveWorkbook.Worksheets("operation_vente_view")
        nbV = xLsheet.UsedRange.Rows.Count
        srow1 = xLsheet.Cells(xLsheet.Rows.Count, 1).End(Excel.XlDirection.xlUp).Row
        ' Alerts are turned off before closing so that no save prompt can block the hidden Excel
        ' instance; the same holds at the later closes.
        xLapp.DisplayAlerts = False
        xLapp.Workbooks.Close()
        xLapp.Application.Quit()
        MsgBox(nbV - 1)
        xLapp = New Excel.Application
        xLapp.Visible = False
        fich1 = Application.StartupPath & "\cession.xlsx"
        xLapp.Workbooks.Open(fich1)
        xLsheet = xLapp.ActiveWorkbook.Worksheets("operation_cession_view")
        nbC = 0
        nbC = xLsheet.UsedRange.Rows.Count
        srow1 = xLsheet.Cells(xLsheet.Rows.Count, 1).End(Excel.XlDirection.xlUp).Row
        xLapp.DisplayAlerts = False
        xLapp.Workbooks.Close()
        xLapp.Application.Quit()
        MsgBox(nbC - 1)
    End Sub
    Sub cess()
        Dim app As Excel.Application
        Dim dtable As New DataTable
        Dim iColCount As Integer
        Dim rCount As Integer
        Dim GrillRG As Excel.Range
        Dim sheet As Excel.Worksheet
        Dim i As Integer
        Dim colName As String
        Dim row As DataRow
        Dim ix As Integer
        Dim jx As Integer
        Dim kx As Integer
        Dim cours As Double
        Dim drt As DataRow
        Dim statut As String
        Dim devise As String
        Dim montantMAD As Double
        Dim montant As Double
        Dim heure As String

        ' The path is built from the application's startup folder, so cession.xlsx must sit beside
        ' the executable.
        app = New Excel.Application
        app.Visible = False
        fich1 = Application.StartupPath & "\cession.xlsx"
        app.Workbooks.Open(fich1)
        sheet = app.ActiveWorkbook.Worksheets("operation_cession_view")
        rCount = sheet.UsedRange.Rows.Count
        GrillRG = sheet.UsedRange
        ' The extra 1 makes the header loop read one column past the used range. With 30 used
        ' columns, headers 1 to 31 are read, and a blank 31st header becomes "Colonne31"; the data
        ' loop below stops at 30.
        iColCount = GrillRG.Columns.Count + 1
        For i = 1 To iColCount
            ' returns the value from the cell
            colName = GrillRG.Cells(1, i).Value
            ' check the column's existence in the datatable, if not,add it.
            If String.IsNullOrWhiteSpace(colName) Then
                ' Blank headers get a positional name so every column has a unique key.
                colName = "Colonne" & i
            End If
            ' A repeated header is added only once.
            If Not dtable.Columns.Contains(colName) Then
                dtable.Columns.Add(colName)
            End If
        Next
        For ix = 2 To rCount
            ' create a new row/record
            row = dtable.NewRow()
            For jx = 1 To iColCount - 1
                ' takes the appropriate and coherent value to the right  column/previously added)
                If GrillRG.Cells(ix, jx).Value IsNot Nothing Then
                    row(jx - 1) = GrillRG.Cells(ix, jx).Value
                End If
            Next
            ' add the inserted row into the datatable
            dtable.Rows.Add(row)
        Next
        Call connect26()
        sql = "select * from cession"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clearing the whole dataset before Fill leaves the table holding only what the database
        ' now contains.
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        If dtt1.Rows.Count > 0 Then
            ' Delete only marks each filled row as Deleted, so Rows.Count stays fixed while the
            ' loop runs.
            For kx = 0 To dtt1.Rows.Count - 1
                dtt1.Rows(kx).Delete()
            Next
            cmdb = New OleDb.OleDbCommandBuilder(dta1)
            ' Update sends one DELETE per marked row through the builder's generated command,
            ' emptying the cession table before the rows are reinserted; the builder needs a key
            ' column in the select to build that command.
            dta1.Update(dts1, "cession")
        End If

        For Each drt In dtable.Rows
            ' From here on a failing statement is skipped, and Err is cleared at each row; a row
            ' with a value that cannot be read is not stored. An empty cell reads as 0.
            On Error Resume Next
            statut = drt("Statut").ToString
            heure = drt("Date de la cession").ToString
            devise = drt("Devise").ToString
            ' The rate is taken by position, the 25th column (index 24), not by header name.
            cours = Nombre(drt(24))
            montant = Nombre(drt("Montant devises à céder"))
            montantMAD = Nombre(drt("Contrevaleur en MAD"))
            ' Maps the currency code to a fixed sort order, EUR 0 through OMR 15. A code not
            ' listed leaves xordre at the value set for an earlier row.
            Select Case devise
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
            ' Only rows with status "Finalisée" whose reads raised no error are stored.
            If statut = "Finalisée" And Err.Number = 0 Then
                dtr = dts1.Tables("cession").NewRow
                ' DateO keeps only the date part of the cession date text, while Heure keeps the
                ' full text.
                dtr.Item("DateO") = DateValue(heure)
                dtr.Item("Heure") = heure
                dtr.Item("Ordre") = xordre
                dtr.Item("Devise") = devise
                dtr.Item("Cours") = cours
                dtr.Item("MAD") = montantMAD
                dtr.Item("Montant") = montant
                dts1.Tables("cession").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta1)
                ' Each row is saved to the database as soon as it is added, rather than once at
                ' the end.
                dta1.Update(dts1, "cession")
            End If
        Next

        app.DisplayAlerts = False
        app.Workbooks.Close()
        app.Application.Quit()
    End Sub
    ''' <summary>
    ''' Appends new sale rows to the vente table. The number of rows already stored is treated as
    ''' the number of leading sheet rows already imported, so this relies on the sheet keeping its
    ''' earlier rows in the same order.
    ''' </summary>
    Sub colonV()
        Dim app As Excel.Application
        Dim iColCount As Integer
        Dim rCount As Integer
        Dim GrillRG As Excel.Range
        Dim sheet As Excel.Worksheet
        Dim i As Integer
        Dim colName As String
        Dim row As DataRow
        Dim ix As Integer
        Dim jx As Integer
        Dim cours As Double
        Dim dt As New DataTable
        Dim drt As DataRow
        Dim statut As String
        Dim devise As String
        Dim montantMAD As Double
        Dim montant As Double
        Dim heure As String

        app = New Excel.Application
        app.Visible = False
        fich1 = Application.StartupPath & "\vente.xlsx"
        app.Workbooks.Open(fich1)
        sheet = app.ActiveWorkbook.Worksheets("operation_vente_view")
        rCount = sheet.UsedRange.Rows.Count
        GrillRG = sheet.UsedRange
        iColCount = GrillRG.Columns.Count
        Call connect26()
        sql = "select * from vente"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb = dtt1.Rows.Count
        ' Work happens only when the sheet has more data rows than the table. With 5 stored rows
        ' and 9 used rows (header plus 8), nbre is 3.
        If nb < rCount - 1 Then
            nbre = rCount - 1 - nb
            For i = 1 To iColCount
                ' returns the value from the cell
                colName = GrillRG.Cells(1, i).Value
                If String.IsNullOrWhiteSpace(colName) Then
                    colName = "Colonne" & i
                End If
                ' There is no existence check here, so a repeated header name makes Columns.Add
                ' throw.
                dt.Columns.Add(colName)
            Next

            ' Starts just after the rows already stored. With nb = 5, rows 7 to 9 are read,
            ' skipping the header and the five imported rows.
            For ix = 2 + nb To rCount
                ' create a new row/record
                row = dt.NewRow()
                For jx = 1 To iColCount
                    ' takes the appropriate and coherent value to the right  column/previously added)
                    If GrillRG.Cells(ix, jx).Value IsNot Nothing Then
                        row(jx - 1) = GrillRG.Cells(ix, jx).Value
                    End If
                Next
                ' add the inserted row into the datatable
                dt.Rows.Add(row)
            Next
            For Each drt In dt.Rows
                statut = drt("Statut").ToString
                ' Only rows with status "Enregistrée" are considered.
                If statut = "Enregistrée" Then
                    heure = drt("Date de création").ToString
                    devise = drt("Devise").ToString
                    cours = Nombre(drt("Cours de change accordé"))
                    montant = Nombre(drt("Montant en devises"))
                    montantMAD = Nombre(drt("Contrevaleur en MAD"))
                    Select Case devise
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
                    ' A row is also skipped when Stocke returns True for the vente table with this
                    ' date text, currency and amount.
                    If statut = "Enregistrée" And Not Stocke("vente", heure, devise, montant) Then
                        dtr = dts1.Tables("vente").NewRow
                        dtr.Item("DateO") = DateValue(heure)
                        dtr.Item("Heure") = heure
                        dtr.Item("Ordre") = xordre
                        dtr.Item("Devise") = devise
                        dtr.Item("Montant") = montant
                        dtr.Item("Cours") = cours
                        dtr.Item("MAD") = montantMAD
                        dts1.Tables("vente").Rows.Add(dtr)
                        cmdb = New OleDb.OleDbCommandBuilder(dta1)
                        dta1.Update(dts1, "vente")
                    End If
                End If
            Next
        End If

        ' Excel is closed on every path, including when no new rows were found.
        app.DisplayAlerts = False
        app.Workbooks.Close()
        app.Application.Quit()
    End Sub
End Class
