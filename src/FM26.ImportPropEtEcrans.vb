' Replaces the contents of the achat, vente and cession database tables with rows read from three
' Excel workbooks in the startup folder. It also handles the main form's start-up and the buttons
' that open other forms. ImportProp opens each workbook through one hidden Excel instance and
' saves a dated copy of it. It then deletes every row of the matching table and adds one row per
' qualifying sheet row, writing through an OleDb adapter on the shared cnx connection. The three
' passes run in a fixed order and reuse the same form-level variables (dts1, dta1, dtt1, dtr,
' xordre, fich1, fich2), so each pass overwrites what the previous one left.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Public Class FM26

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on DateTimePicker1_ValueChanged can bind; the two
    ''' pickers feed xdat1 and xdat2.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Shows xEtablis once FM26_Load has called Etab.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label

    Public Sub ImportProp()
        ' One hidden Excel instance serves all three workbooks and is only quit at the end of the
        ' method.
        Dim appExcel As New Excel.Application
        appExcel.Visible = False
        fich1 = Application.StartupPath + "\achat.xlsx"
        ' Day, month and two-digit year, whatever the regional date format: 25/03/2024 gives
        ' "250324", so the copy is named achat250324.xlsx.
        Dim xdate As String = Format(Today, "ddMMyy")
        appExcel.Workbooks.Open(fich1)
        Dim wk As Excel.Worksheet
        ' The sheet is looked up by name, so the dated copy and the table clear below happen only
        ' once this lookup succeeds.
        wk = appExcel.ActiveWorkbook.Worksheets.Item("operation_achat_view")
        Dim xqteligne As Integer = wk.UsedRange.Rows.Count
        fich2 = Application.StartupPath + "\achat" + xdate + ".xlsx"
        ' The dated copy is made from the file on disk after Excel has opened it, before anything
        ' is written to the database.
        FileCopy(fich1, fich2)
        Call connect26()
        sql = "select * from achat"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clear empties every table in dts1, so no rows from an earlier fill are left to be
        ' deleted or sent again.
        dts1.Clear()
        dta1.Fill(dts1, "achat")
        dtt1 = dts1.Tables("achat")
        ' Delete on a row that came from Fill only marks it as deleted and keeps it in Rows, so
        ' indexing 0 to Count-1 reaches every row; the Update below turns the marks into DELETE
        ' statements.
        For i = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(i).Delete()
        Next
        ' The builder generates the DELETE and INSERT commands from the select * text of dta1.
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "achat")
        ' Row 1 is skipped and each pass reads row i+1: with 5 used rows, i runs 1 to 4 and sheet
        ' rows 2 to 5 are read.
        For i = 1 To xqteligne - 1
            ' Only purchase rows with both this status and the banknote type in column AJ are
            ' imported.
            If wk.Range("AA" & i + 1).Value = "Enregistrée" And wk.Range("AJ" & i + 1).Value = "Billet de banque" Then
                ' The same sixteen codes map to the same Ordre numbers 0 to 15 in all three
                ' imports; a code not listed leaves xordre as it was for the previous matching
                ' row.
                Select Case wk.Range("AL" & i + 1).Value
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
                dtr = dts1.Tables("achat").NewRow
                ' Column C feeds both fields: DateValue keeps only the calendar date for DateO,
                ' while Heure gets the cell value unchanged.
                dtr("DateO") = DateValue(wk.Range("C" & i + 1).Value)
                dtr("Heure") = wk.Range("C" & i + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = wk.Range("AL" & i + 1).Value
                dtr("Montant") = wk.Range("AO" & i + 1).Value
                dtr("Cours") = wk.Range("AN" & i + 1).Value
                dtr("MAD") = wk.Range("AK" & i + 1).Value
                dts1.Tables("achat").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                ' Update runs after each added row, so each kept sheet row is inserted on its own
                ' before the next is read.
                dta1.Update(dts1, "achat")
            End If
        Next
        xdat3 = Today
        fich1 = Application.StartupPath + "\vente.xlsx"
        ' Opening a workbook makes it the active one, which is why ActiveWorkbook on the next line
        ' finds vente.xlsx.
        appExcel.Workbooks.Open(fich1)
        wk = appExcel.ActiveWorkbook.Worksheets.Item("operation_vente_view")
        Dim xqteligne1 As Integer = wk.UsedRange.Rows.Count
        fich2 = Application.StartupPath + "\vente" + xdate + ".xlsx"
        FileCopy(fich1, fich2)

        ' No connect26 call here: the adapter reuses cnx as left by the achat pass.
        sql = "select * from vente"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        For i = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(i).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "vente")
        For i = 1 To xqteligne1 - 1
            ' Sales rows are filtered on status alone, unlike purchases, which also require the
            ' banknote type.
            If wk.Range("AG" & i + 1).Value = "Enregistrée" Then
                Select Case wk.Range("AQ" & i + 1).Value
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
                dtr = dts1.Tables("vente").NewRow
                ' Sale fields sit further right: currency in AQ, amount AT, rate AS and MAD AP.
                dtr("DateO") = DateValue(wk.Range("C" & i + 1).Value)
                dtr("Heure") = wk.Range("C" & i + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = wk.Range("AQ" & i + 1).Value
                dtr("Montant") = wk.Range("AT" & i + 1).Value
                dtr("Cours") = wk.Range("AS" & i + 1).Value
                dtr("MAD") = wk.Range("AP" & i + 1).Value
                dts1.Tables("vente").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "vente")
            End If
        Next
        fich1 = Application.StartupPath + "\cession.xlsx"
        appExcel.Workbooks.Open(fich1)
        wk = appExcel.ActiveWorkbook.Worksheets.Item("operation_cession_view")
        Dim xqteligne2 As Integer = wk.UsedRange.Rows.Count
        fich2 = Application.StartupPath + "\cession" + xdate + ".xlsx"
        FileCopy(fich1, fich2)
        sql = "select * from cession"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        For i = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(i).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "cession")
        For i = 1 To xqteligne2 - 1
            ' Transfers use a different status value and take date and time from column H instead
            ' of C.
            If wk.Range("M" & i + 1).Value = "Finalisée" Then
                Select Case wk.Range("U" & i + 1).Value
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
                dtr("DateO") = DateValue(wk.Range("H" & i + 1).Value)
                dtr("Heure") = wk.Range("H" & i + 1).Value
                dtr("Ordre") = xordre
                dtr("Devise") = wk.Range("U" & i + 1).Value
                dtr("Montant") = wk.Range("X" & i + 1).Value
                dtr("Cours") = wk.Range("Y" & i + 1).Value
                dtr("MAD") = wk.Range("V" & i + 1).Value
                dts1.Tables("cession").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "cession")
            End If
        Next
        ' With alerts off, closing the workbooks raises no save prompts; the sheets were only
        ' read, and the dated copies were made from the files on disk.
        appExcel.DisplayAlerts = False
        appExcel.Workbooks.Close()
        appExcel.Application.Quit()
        ' Shown only after all three tables have been written.
        MsgBox("Données Importées")
    End Sub

    Private Sub FM26_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub FM26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cpt As Integer = 0
        Dim Prs1 As System.Diagnostics.Process
        ' The returned list includes this process. When two or more are running, this instance
        ' says so and ends, and the one already running keeps its work.
        Dim AllProcess As Process() = Process.GetProcessesByName("Commis26")

        For Each Prs1 In AllProcess
            Cpt = Cpt + 1
            If Cpt = 2 Then
                MsgBox("Application déjà lancée !!")
                Process.GetCurrentProcess().Kill()
            End If
        Next
        ' Etab runs before and after connect26; Label3 takes xEtablis as left by the second call.
        Call Etab()
        ' If the picker's value changes here, ValueChanged fires and copies it into xdat1.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Call connect26()
        Call Etab()
        Label3.Text = xEtablis
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Both dates are copied again here, so xdat2, which has no ValueChanged handler, is
        ' current when FCommis opens.
        xdat1 = DateTimePicker1.Value
        xdat2 = DateTimePicker2.Value
        ' My.Forms keeps one default instance, so a second click shows the same FCommis form.
        My.Forms.FCommis.Show()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        xdat1 = DateTimePicker1.Value
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Each of these buttons shows another form's default instance; nothing is passed to it
        ' from this form.
        My.Forms.FCA26.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        My.Forms.FCV26.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Forms.FCC26.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Forms.FST.Show()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
