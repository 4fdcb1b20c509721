' Copies new rows from the "operation_cession_view" sheet of cession.xlsx in the startup folder
' into the cession table over OleDb. Excel runs hidden, and the table is loaded into dts1 so that
' its row count tells how many sheet rows are already stored. Sheet rows past that count are
' copied into dtx, with columns named from the header row. Each finalised cession that Stocke does
' not report is then appended with a currency order and written back through dta1 before Excel is
' closed.
Imports System.Data.OleDb
Partial Public Class FM26

    Public Sub colonC()
        Dim dtx As New DataTable

        Dim appXL As Microsoft.Office.Interop.Excel.Application
        Dim shXL As Microsoft.Office.Interop.Excel.Worksheet
        'Start Excel and get Application object.
        appXL = New Microsoft.Office.Interop.Excel.Application
        appXL.Visible = False
        'ici on transmet le chemin du fichier Excel

        fich1 = System.Windows.Forms.Application.StartupPath + "\cession.xlsx"

        ' Opening the workbook makes it the active one, which the next statement relies on.
        appXL.Workbooks.Open(fich1)  ' ouvrir fichier 

        'Get the sheet object you want to import
        shXL = appXL.ActiveWorkbook.Worksheets("operation_cession_view")
        Dim maxR As Integer
        Dim rn As Microsoft.Office.Interop.Excel.Range
        Dim maxC As Integer
        ' maxR counts every used row, header included.
        maxR = shXL.UsedRange.Rows.Count
        rn = shXL.UsedRange

        maxC = rn.Columns.Count

        Module1.connect26()
        sql = "select * from cession"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clearing first makes nb count only what this load returns, not rows left from an earlier
        ' call.
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        nb = dtt1.Rows.Count
        ' Row 1 of the sheet is the header, so it holds maxR - 1 cessions. New rows are read only
        ' when that exceeds the stored count. For example, maxR = 51 and nb = 40 gives 10 rows to
        ' read.
        If nb < maxR - 1 Then
            nbre = maxR - 1 - nb
            Dim col As Integer
            Dim cols As String
            For col = 1 To maxC
                cols = rn.Cells(1, col).Value
                ' A blank header is named by its position, so a blank third header becomes
                ' Colonne3.
                If String.IsNullOrWhiteSpace(cols) Then cols = "Colonne" & col
                dtx.Columns.Add(cols)
            Next
            Dim dr As DataRow
            ' Rows are matched by position, so the sheet must keep earlier cessions in the same
            ' order. With nb = 40, reading starts at sheet row 42.
            For ligne As Integer = 2 + nb To maxR
                dr = dtx.NewRow
                For col = 1 To maxC
                    ' Empty cells are left as DBNull in the new row.
                    If rn.Cells(ligne, col).Value Is Nothing = False Then
                        dr(col - 1) = rn.Cells(ligne, col).Value
                    End If
                Next
                dtx.Rows.Add(dr)
            Next
            Dim devise, statut As String
            Dim montantCDV, montantMAD, cours As Double

            Dim heure As String
            For Each r As DataRow In dtx.Rows
                ' Columns are looked up by header text, so the sheet headers must match these
                ' names exactly.
                statut = r("Statut").ToString
                If statut = "Finalisée" And statut <> "Annulée" Then ' le statut de la cession 
                    heure = r("Date de la cession").ToString  'l'heure de la cession

                    devise = r("Devise").ToString
                    ' An empty rate or amount cell reads as 0.
                    cours = Nombre(r("Cours appliqué"))
                    montantCDV = Nombre(r("Montant devises cédées"))
                    montantMAD = Nombre(r("Contrevaleur en MAD"))
                    If IsDBNull(r(24)) = False Then

                    End If
                    ' A currency not listed here keeps the xordre value from the previous row.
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


                    ' Stocke is checked with the time, currency and amount before the row is
                    ' inserted.
                    If statut = "Finalisée" And Not Stocke("cession", heure, devise, montantCDV) Then
                        dtr = dts1.Tables("cession").NewRow
                        ' DateValue keeps only the date part of the cession time for DateO.
                        dtr("DateO") = DateValue(heure)
                        dtr("Heure") = heure
                        dtr("Ordre") = xordre
                        dtr("Devise") = devise
                        dtr("Cours") = cours
                        dtr("MAD") = montantMAD
                        dtr("Montant") = montantCDV
                        dts1.Tables("cession").Rows.Add(dtr)
                        ' The command builder supplies the insert command for dta1, and each
                        ' Update inside the loop writes that row at once.
                        cmdb = New OleDbCommandBuilder(dta1)
                        dta1.Update(dts1, "cession")
                    End If

                End If
            Next

        End If
        ' Turning alerts off lets the workbook close without a save prompt.
        appXL.DisplayAlerts = False
        appXL.Workbooks.Close()
        appXL.Application.Quit()

    End Sub

End Class
