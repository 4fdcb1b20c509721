Imports System.IO
Imports System.Net
Public Class Form3
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim fileUrl As String = "https://sucd.oc.gov.ma/fo/achat/operation_vente_view-178093*.xlsx"
        Dim nomFichier As String = "D:\Temp\fichier.xlsx"

        Try
            ' Téléchargement du fichier
            Using webClient As New WebClient()
                ' DownloadFile blocks the form until the transfer ends, and any network or path
                ' error is caught and shown below.
                webClient.DownloadFile(address:=fileUrl, fileName:=nomFichier)
            End Using

            MessageBox.Show("Téléchargement terminé")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim Obj As New Microsoft.Office.Interop.Excel.Application
        Dim fichier As String = ""
        Dim derL As Integer
        Dim sh As Microsoft.Office.Interop.Excel.Worksheet

        Obj.Visible = False
        fichier = Application.StartupPath & "\achat26.xlsx"
        Obj.Workbooks.Open(fichier)
        sh = Obj.ActiveWorkbook.Worksheets("Feuil1")
        derL = sh.UsedRange.Rows.Count
        ' Waits for pending asynchronous queries, such as query table refreshes, so the save that
        ' follows keeps their results.
        Obj.CalculateUntilAsyncQueriesDone()
        Obj.Save()
        Obj.Quit()
        MsgBox("Actualisation terminée.")
        Exit Sub

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Any failing statement below is skipped silently, so the handler always runs to its final
        ' message.
        On Error Resume Next
        Dim OB As Microsoft.Office.Interop.Excel.Application
        Dim IR As Integer
        Dim DL As Integer, I As Integer
        Dim path As String

        OB.Visible = False
        path = Application.StartupPath & "\achat26.xlsx"
        OB = CreateObject("Excel.Application")
        OB.Workbooks.Add
        OB.Worksheets(1).Name = "Feuil1"
        ' Fixing "." as the decimal separator keeps imported numbers consistent with Val below,
        ' which reads only "." as decimal.
        OB.UseSystemSeparators = False
        OB.DecimalSeparator = "."
        OB.ThousandsSeparator = " "

        With OB.Worksheets(1).QueryTables.Add(Connection:="URL;https://sucd.oc.gov.ma/fo/achat", destination:=OB.Worksheets(1).Range("$A$2"))
            .Name = "https://sucd.oc.gov.ma/fo/achat"
            .FieldNames = True
            .RowNumbers = False
            .FillAdjacentFormulas = False
            .PreserveFormatting = True
            .RefreshOnFileOpen = False
            .BackgroundQuery = True
            .SavePassword = False
            .SaveData = True
            .AdjustColumnWidth = True
            .RefreshPeriod = 0
            .WebPreFormattedTextToColumns = True
            .WebConsecutiveDelimitersAsOne = True
            .WebSingleBlockTextImport = False
            .WebDisableDateRecognition = False
            .WebDisableRedirections = False
            ' A synchronous refresh fills the cells before the row count and the copy loop read
            ' them.
            .Refresh(BackgroundQuery:=False)
        End With
        OB.UseSystemSeparators = False
        OB.DecimalSeparator = "."
        OB.ThousandsSeparator = " "
        DL = OB.Worksheets(1).UsedRange.Rows.Count
        MsgBox(DL)

        connect26()
        sql = "select * from tmpD1"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "tmpD1")
        dtt1 = dts1.Tables("tmpD1")

        IR = 4
        ' Rows 4 to 19 are read, one per pass, while IR counts up from 4.
        For I = 0 To 15

            dtr = dts1.Tables("tmpD1").NewRow

            ' Val turns non-numeric text into 0, and Format pads the value, so 9.5 becomes
            ' "09.5000".
            dtr("Devise") = Format(Val(OB.Worksheets(1).Range("B" & IR).Value), "00.0000")
            dtr("CoursA") = Format(Val(OB.Worksheets(1).Range("H" & IR).Value), "00.0000")
            dtr("CoursV") = Format(Val(OB.Worksheets(1).Range("I" & IR).Value), "00.0000")

            dts1.Tables("tmpD1").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta1)
            ' Update sends the newly added row and accepts it, so later calls send only rows not
            ' yet saved.
            dta1.Update(dts1, "tmpD1")
            IR = IR + 1
        Next I

        cmdb = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpD1")

        dts1.Clear()
        ' Turning alerts off lets SaveAs replace an existing achat26.xlsx without a prompt.
        OB.DisplayAlerts = False

        OB.ActiveWorkbook.SaveAs(Application.StartupPath & "\achat26.xlsx",,,,,,,,, True)

        OB.Workbooks.Application.SaveWorkspace
        OB.Workbooks.Close()
        OB.Application.Quit
        OB = Nothing
        OB.Quit
        MsgBox("c fini")
    End Sub


End Class
