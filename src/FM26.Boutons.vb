' Button handlers for FM26 that run data updates and convert the CSV file achatcsv.csv in the
' application's startup folder. The update handlers call routines declared elsewhere in this
' class, such as CopierXLSX, colonA and achR, in a fixed order. The CSV routines first build paths
' into the shared fields fich1 and fich2, then use them. The Excel conversion goes through COM
' interop, and its cleanup runs in a Finally block.
Imports System.IO
Imports Microsoft.Office.Interop

Partial Public Class FM26

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' deconnect runs first because End stops the process at once, so nothing placed after it
        ' would run.
        deconnect()
        End

    End Sub
    ''' <summary>
    ''' Form1 stays visible while the steps below run one after another on the UI thread.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        ' The copy runs before the three column steps, in this order. If any step throws, the
        ' handler exits early, so the message is skipped and Form1 stays shown.
        CopierXLSX()
        colonA()
        colonV()
        colonC()
        MsgBox("Mise à jour effectuée!")
        Form1.Hide()
    End Sub


    ''' <summary>
    ''' Opens the CSV in a hidden Excel instance and saves it as an Open XML workbook. Any error is
    ''' shown in a message box instead of being passed to the caller.
    ''' </summary>
    Public Sub ConvertCsvToXlsx(ByVal csvFile As String, ByVal xlsxFile As String)
        Dim xlApp As New Excel.Application
        Dim xlWb As Excel.Workbook
        Try
            xlWb = xlApp.Workbooks.Open(csvFile)
            xlWb.SaveAs(Filename:=xlsxFile, FileFormat:=Excel.XlFileFormat.xlOpenXMLWorkbook)
            xlWb.Close(SaveChanges:=False)
            MessageBox.Show("Conversion terminée")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This block runs whether or not the conversion worked. Excel quits, both COM
            ' references are released, and a forced collection lets the Excel process exit.
            xlApp.Quit()
            If xlWb IsNot Nothing Then
                Runtime.InteropServices.Marshal.ReleaseComObject(xlWb)
            End If
            Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            xlWb = Nothing
            xlApp = Nothing
            GC.Collect()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' These assignments overwrite whatever paths an earlier handler left in fich1 and fich2.
        fich1 = Application.StartupPath & "\" & "achatcsv.csv"
        fich2 = Application.StartupPath & "\" & "achat2.xlsx"
        ConvertCsvToXlsx(fich1, fich2)
        ' This message appears after ConvertCsvToXlsx returns, including after it has shown an
        ' error.
        MsgBox("ok")
    End Sub

    Private Sub ConvertirCSV()
        fich1 = Application.StartupPath & "\" & "achatcsv.csv"
        fich2 = Application.StartupPath & "\" & "achatcsv2.xlsx"

        ' Charger le fichier CSV
        Dim contenuCSV As String() = File.ReadAllLines(fich1)

        ' Modifier le fichier CSV (par exemple, changer les séparateurs de virgule en point-virgule)
        Using writer As New StreamWriter(fich2, False)
            For Each ligne As String In contenuCSV
                ' Every comma becomes a semicolon without any CSV parsing, so commas inside quoted
                ' values change too. The False above overwrites an existing output file.
                writer.WriteLine(ligne.Replace(",", ";"))
            Next
        End Using

        MessageBox.Show("Conversion terminée")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ConvertirCSV()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim xlObject = CreateObject("Excel.Application")
        ' Ouvrir un classeur Excel
        fich1 = Application.StartupPath & "\" & "achatcsv.csv"
        ' Excel keeps running and becomes visible with the file open after this handler returns.
        xlObject.Workbooks.Open(fich1)

        ' Rendre l'application Excel visible pour le débogage
        xlObject.Visible = True

    End Sub
    Private Sub ChargerCSV()
        fich1 = Application.StartupPath & "\" & "achatcsv.csv"
        Dim contenuCSV As String() = File.ReadAllLines(fich1)

        ' Diviser la première ligne en colonnes pour obtenir les en-têtes
        Dim entetes As String() = contenuCSV(0).Split(",")

        For Each entete As String In entetes
        Next

        For i As Integer = 1 To contenuCSV.Length - 1
        Next
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ChargerCSV()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The three routines run one after another before the confirmation appears.
        achR()
        ventR()
        cesR()
        MsgBox("wah")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FDJ.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ttA()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Runs only the colonC step of the full update done in Button1_Click.
        colonC()
        MsgBox("Données Importées!")
    End Sub

End Class
