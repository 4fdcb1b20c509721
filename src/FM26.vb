' Imports purchase operations from an Excel export into the achat table of a database, after
' moving the exports from the user's Downloads folder into the application folder. CopierXLSX
' gives each operation_achat, operation_vente and operation_cession export a fixed name and copies
' it next to the executable. achR and colonA then open achat.xlsx in a hidden Excel instance. Both
' import methods share the fields dts1, dta1, cmd1 and cnx: they fill dts1 from the table, skip as
' many sheet rows as the table already holds, and store each remaining banknote row with status
' Enregistrée one row at a time. achR reads cells by column letter and colonA by header text;
' Stocke keeps an operation from being stored twice.
Imports Microsoft.Office.Interop
Imports System.IO
Partial Public Class FM26

    ''' <summary>
    ''' Declared WithEvents so that handlers with Handles clauses attach to these buttons.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' Untyped fields, so each one holds whatever is assigned to it. In CopierXLSX, fich4 to fich6
    ''' first hold the export file names that Dir found and later the full Downloads paths, while
    ''' fichG holds the name being renamed.
    ''' </summary>
    Public fich2
    Public fich3
    Public fich4
    Public fich5
    Public fich6
    Public fichG

#Region "3- Achat-R1"
    ''' <summary>
    ''' Reads the purchase sheet by fixed column letters (AA status, AJ support, D date, AL
    ''' currency, AN rate, AO amount, AK MAD value) and appends new banknote operations to the achat
    ''' table.
    ''' </summary>
    Sub achR()
        Dim nrow As Integer
        Dim WorksheetTemp As Microsoft.Office.Interop.Excel.Worksheet
        Dim achattemp As New Microsoft.Office.Interop.Excel.Application
        Dim ni As Object
        achattemp.Visible = False
        'Pour exploiter le contenu du fichier BaseFichier
        fich1 = Application.StartupPath & "\achat.xlsx"
        achattemp.Workbooks.Open(fich1)
        WorksheetTemp = achattemp.ActiveWorkbook.Worksheets("operation_achat_view")
        ' The count includes the header row. A sheet with a header and 14 operations gives nrow =
        ' 15.
        nrow = WorksheetTemp.UsedRange.Rows.Count
        connect26()
        'Exploitation du contenu d'une table SQL 
        sql = "select * from achat"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "achat")
        dtt1 = dts1.Tables("achat")
        nb = dtt1.Rows.Count
        ' The sheet holds nrow - 1 operations. With 10 stored rows and nrow = 15, 10 < 14, so the
        ' import runs and nbre becomes 4. When the table holds at least as many rows as the sheet,
        ' nothing is read.
        If nb < (nrow - 1) Then
            Dim statut, support As String
            nbre = nrow - 1 - nb
            ''''Chargement des enregistrements du fichier valider
            connect26()
            sql = "select * from achat"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "achat")
            dtt1 = dts1.Tables("achat")
            ' Sheet row 1 is the header, so the first nb operations sit in rows 2 to nb + 1. With
            ' nb = 10 the loop reads rows 12 to 15.
            For ni = (2 + nb) To (nrow)
                statut = WorksheetTemp.Range("AA" & ni).Value
                support = WorksheetTemp.Range("AJ" & ni).Value

                ' Both texts must match exactly, accent included. Any other status or support
                ' leaves the row unread and unstored.
                If statut = "Enregistrée" And support = "Billet de banque" Then
                    Dim xdate, xdevise As String
                    Dim xCours, xMTD, xMnt As Double
                    xdate = WorksheetTemp.Range("D" & ni).Value
                    xdevise = WorksheetTemp.Range("AL" & ni).Value
                    xCours = WorksheetTemp.Range("AN" & ni).Value
                    xMnt = WorksheetTemp.Range("AO" & ni).Value
                    xMTD = WorksheetTemp.Range("AK" & ni).Value
                    ' Gives each currency a fixed order number from 0 to 15. A currency not listed
                    ' here leaves xordre with the value it already had.
                    Select Case xdevise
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
                    ' Only operations that Stocke does not find in dts1 are added, so a row that
                    ' is read a second time is not stored again.
                    If statut = "Enregistrée" And support = "Billet de banque" And Not Stocke("achat", xdate, xdevise, xMnt) Then
                        dtr = dts1.Tables("achat").NewRow
                        ' DateO keeps only the date part of the creation text. Heure keeps the
                        ' full text, and Stocke compares against that text.
                        dtr.Item("DateO") = DateValue(xdate)
                        dtr.Item("Heure") = xdate
                        dtr.Item("Ordre") = xordre
                        dtr.Item("Devise") = xdevise
                        dtr.Item("Montant") = xMnt
                        dtr.Item("Cours") = xCours
                        dtr.Item("MAD") = xMTD
                        dts1.Tables("achat").Rows.Add(dtr)
                        ' The builder derives the insert command from the select in dta1. Update
                        ' runs after each row, so rows stored before a later failure are already
                        ' in the database.
                        cmdb = New Data.OleDb.OleDbCommandBuilder(dta1)
                        dta1.Update(dts1, "achat")
                    End If

                End If

            Next
        End If


        ' Turning alerts off lets the workbook close without a save prompt. Excel is then quit, so
        ' no hidden instance is left running.
        achattemp.DisplayAlerts = False
        achattemp.Workbooks.Close()
        achattemp.Application.Quit()
    End Sub
#End Region
#Region "Ancien Achat"

    ''' <summary>
    ''' Applies the same import rules as achR, but first copies the new sheet rows into a local
    ''' DataTable whose columns are named after the header cells.
    ''' </summary>
    Sub colonA()
        Dim dtt As New DataTable
        Dim nrow As Integer
        Dim WorksheetTemp As Microsoft.Office.Interop.Excel.Worksheet
        Dim achattemp As New Microsoft.Office.Interop.Excel.Application
        achattemp.Visible = False
        'Pour exploiter le contenu du fichier BaseFichier
        fich1 = Application.StartupPath & "\achat.xlsx"
        achattemp.Workbooks.Open(fich1)
        WorksheetTemp = achattemp.ActiveWorkbook.Worksheets("operation_achat_view")
        nrow = WorksheetTemp.UsedRange.Rows.Count
        connect26()
        'Exploitation du contenu d'une table SQL 
        sql = "select * from achat"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "achat")
        dtt1 = dts1.Tables("achat")
        nb = dtt1.Rows.Count
        If nb < (nrow - 1) Then
            Dim col As Integer
            Dim nol As Integer
            Dim statut, support As String
            Dim xcolumn As String
            Dim xdataRow As System.Data.DataRow
            Dim achatrng As Microsoft.Office.Interop.Excel.Range
            Dim xcolumncount As Integer
            nbre = nrow - 1 - nb
            ''''Chargement des enregistrements du fichier valider

            achatrng = WorksheetTemp.UsedRange
            xcolumncount = achatrng.Columns.Count
            ' Row 1 of the used range supplies the column names, and a blank header becomes
            ' ColonneN, for example Colonne7. Two identical header texts make Columns.Add throw a
            ' DuplicateNameException.
            For col = 1 To xcolumncount
                xcolumn = achatrng.Cells(1, col).Value
                If String.IsNullOrWhiteSpace(xcolumn) Then
                    xcolumn = "Colonne" & col
                End If
                dtt.Columns.Add(xcolumn)
            Next
            ' Cells is relative to the used range, so row ni and column nol follow the same
            ' numbering as nrow.
            For ni As Integer = (2 + nb) To (nrow)
                xdataRow = dtt.NewRow
                For nol = 1 To xcolumncount


                    ' Empty cells are not assigned and stay DBNull, which Nombre turns into 0.
                    If Not (achatrng.Cells(ni, nol).Value Is Nothing) Then
                        xdataRow(nol - 1) = achatrng.Cells(ni, nol).Value
                    End If
                Next
                dtt.Rows.Add(xdataRow)
            Next
            ' Fields are read here by header text, so the column order of the export does not
            ' matter, but a renamed header does. An empty rate, amount or MAD cell reads as 0.
            For Each drp As Data.DataRow In dtt.Rows()
                ' A DBNull cell gives an empty string here, so a row with no status or support
                ' fails the test below.
                statut = drp("Statut").ToString()
                support = drp("Support Devises").ToString()

                If statut = "Enregistrée" And support = "Billet de banque" Then
                    Dim xdate, xdevise As String
                    Dim xCours, xMTD, xMnt As Double
                    xdate = drp("Date de création").ToString()
                    xdevise = drp("Devise").ToString()
                    xCours = Nombre(drp("Cours de change accordé"))
                    xMnt = Nombre(drp("Montant en devises"))
                    xMTD = Nombre(drp("Contrevaleur en MAD"))
                    Select Case xdevise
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
                    If statut = "Enregistrée" And support = "Billet de banque" And Not Stocke("achat", xdate, xdevise, xMnt) Then
                        dtr = dts1.Tables("achat").NewRow
                        dtr.Item("DateO") = DateValue(xdate)
                        dtr.Item("Heure") = xdate
                        dtr.Item("Ordre") = xordre
                        dtr.Item("Devise") = xdevise
                        dtr.Item("Montant") = xMnt
                        dtr.Item("Cours") = xCours
                        dtr.Item("MAD") = xMTD
                        dts1.Tables("achat").Rows.Add(dtr)
                        cmdb = New Data.OleDb.OleDbCommandBuilder(dta1)
                        dta1.Update(dts1, "achat")
                    End If

                End If

            Next
        End If


        achattemp.DisplayAlerts = False
        achattemp.Workbooks.Close()
        achattemp.Application.Quit()
    End Sub

#End Region

#Region "Déplacement des fichiers à partir du Bureau vers le dossier de l'application"
    ''' <summary>
    ''' Moves the three operation exports from Downloads into the application folder under fixed
    ''' names, replacing any copy that is already there.
    ''' </summary>
    Sub CopierXLSX()
        Dim DownloadFolder As String
        Dim userProfile As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        DownloadFolder = Path.Combine(userProfile, "Downloads")

        fich1 = Application.StartupPath & "\achat.xlsx"
        fich2 = Application.StartupPath & "\vente.xlsx"
        fich3 = Application.StartupPath & "\cession.xlsx"

        ' Dir returns only the name of the first file that matches, or an empty string when none
        ' does. Any other matching exports stay in Downloads until a later call.
        fich4 = Dir(DownloadFolder & "\" & "operation_achat*.xlsx")
        fich5 = Dir(DownloadFolder & "\" & "operation_vente*.xlsx")
        fich6 = Dir(DownloadFolder & "\" & "operation_cession*.xlsx")
        fichG = fich4
        If fich4 <> "" Then
            ' The export is first renamed inside Downloads to a fixed name, so the copy below
            ' finds it whatever its suffix; it replaces one that an earlier failed copy left there.
            My.Computer.FileSystem.MoveFile(DownloadFolder & "\" & fichG, DownloadFolder & "\achat.xlsx", True)
        End If
        fichG = fich5
        If fich5 <> "" Then
            My.Computer.FileSystem.MoveFile(DownloadFolder & "\" & fichG, DownloadFolder & "\vente.xlsx", True)
        End If
        fichG = fich6
        If fich6 <> "" Then
            My.Computer.FileSystem.MoveFile(DownloadFolder & "\" & fichG, DownloadFolder & "\cession.xlsx", True)
        End If

        ' These paths are checked whether or not a rename just happened, so a fixed-name file left
        ' in Downloads by an earlier run is also picked up.
        fich4 = DownloadFolder & "\achat.xlsx"
        fich1 = Application.StartupPath & "\achat.xlsx"
        If System.IO.File.Exists(fich4) Then
            Try
                ' The copy overwrites the previous file. The delete sits in the same Try, so a
                ' failed copy keeps the source file in Downloads and shows the error message.
                IO.File.Copy(fich4, fich1, True)
                IO.File.Delete(fich4)
            Catch ex As Exception
                MessageBox.Show("Erreur : " + ex.Message)
            End Try
        End If
        fich5 = DownloadFolder & "\vente.xlsx"
        fich2 = Application.StartupPath & "\vente.xlsx"
        If System.IO.File.Exists(fich5) Then
            Try
                IO.File.Copy(fich5, fich2, True)
                IO.File.Delete(fich5)
            Catch ex As Exception
                MessageBox.Show("Erreur : " + ex.Message)
            End Try
        End If
        fich6 = DownloadFolder & "\cession.xlsx"
        fich3 = Application.StartupPath & "\cession.xlsx"
        If System.IO.File.Exists(fich6) Then
            Try
                IO.File.Copy(fich6, fich3, True)
                IO.File.Delete(fich6)
            Catch ex As Exception
                MessageBox.Show("Erreur : " + ex.Message)
            End Try
        End If
    End Sub
#End Region

    ''' <summary>
    ''' True when the table, as read into dts1, already holds the operation of that date text,
    ''' currency and amount. Reading resumes after as many sheet rows as the table has rows, and
    ''' the rows the rules refuse are not stored, so the rows read again are skipped here.
    ''' </summary>
    Function Stocke(ByVal table As String, ByVal heure As String, ByVal devise As String, ByVal montant As Double) As Boolean
        ' Str always writes a point as the decimal separator and adds a leading space for
        ' non-negative numbers. An amount of 1500.5 gives the filter text Montant =  1500.5, which
        ' DataTable.Select reads as a number. The date text and currency are quoted as string
        ' literals.
        Return dts1.Tables(table).Select("Heure = '" & heure & "' AND Devise = '" & devise & "' AND Montant = " & Str(montant)).Length > 0
    End Function

    ''' <summary>
    ''' The number of a sheet cell copied into a DataTable. An empty cell (DBNull) gives 0, as an
    ''' empty Range.Value does in the imports that read by column letter.
    ''' </summary>
    Function Nombre(ByVal valeur As Object) As Double
        If IsDBNull(valeur) Then Return 0
        ' Any other value is converted to Double through late binding when it is returned.
        Return valeur
    End Function

End Class
