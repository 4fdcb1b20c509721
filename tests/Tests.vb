Imports BurChange

' One test a job (../shared/JOBS.md), each through FM26 and the screens it opens, on a base that
' Vider empties before each test.
Public Module Tests
    Function Menu() As FM26
        Dim f As New FM26
        f.Show()
        Attendre()
        Return f
    End Function

    Function Lignes(ByVal table As String) As String
        Return String.Join(" | ", Requete("select Devise, Montant, Cours, MAD, strftime('%d/%m/%Y', DateO) as Jour from " & table & " order by Num").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Function

    Public Sub J00_Demarrage()
        Requete("update etablis set nometab = 'Change Atlas'")
        Dim f = Menu()
        Verifier("Change Atlas", f.Controls.Find("Label3", True)(0).Text, "Label3")
        Verifier(Today, CType(f.Controls.Find("DateTimePicker2", True)(0), DateTimePicker).Value.Date, "DateTimePicker2")
    End Sub

    Public Sub J01_MiseAJour()
        Dim telechargements = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
        Directory.CreateDirectory(telechargements)
        EcrireTout(telechargements, "operation_achat_view-178093.xlsx", "operation_vente_view-178094.xlsx", "operation_cession_view-178095.xlsx")
        Dim f = Menu()
        Cliquer(f, "Button1")
        Verifier("Mise à jour effectuée!", String.Join(";", Messages), "messages")
        Verifier(0, Directory.GetFiles(telechargements).Length, "Downloads vidé")
        Verifier(True, File.Exists(Path.Combine(Dossier(), "cession.xlsx")), "cession.xlsx")
        Verifier("EUR 1000 10,8 10800 15/06/2026 | USD 200 9,95 1990 16/06/2026 | EUR 400 10,9 4360 17/06/2026", Lignes("achat"), "achat")
        Verifier("EUR 300 11 3300 15/06/2026 | USD 50 10,1 505 16/06/2026 | USD 20 10,1 202 17/06/2026", Lignes("vente"), "vente")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
        Cliquer(f, "Button1")
        Verifier("3 3 1", Requete("select count(*) from achat").Rows(0)(0) & " " & Requete("select count(*) from vente").Rows(0)(0) & " " & Requete("select count(*) from cession").Rows(0)(0), "rien de plus au second passage")
    End Sub

    Public Sub J02_ImportParColonnes()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        Dim f = Menu()
        Cliquer(f, "Button15")
        Verifier("wah", String.Join(";", Messages), "messages")
        Verifier("EUR 1000 10,8 10800 15/06/2026 | USD 200 9,95 1990 16/06/2026 | EUR 400 10,9 4360 17/06/2026", Lignes("achat"), "achat")
        Verifier("EUR 300 11 3300 15/06/2026 | USD 20 10,1 202 17/06/2026", Lignes("vente"), "vente")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
        Cliquer(f, "Button15")
        Verifier("3 2 1", Requete("select count(*) from achat").Rows(0)(0) & " " & Requete("select count(*) from vente").Rows(0)(0) & " " & Requete("select count(*) from cession").Rows(0)(0), "rien de plus au second passage")
    End Sub

    Public Sub J03_VentesReimportees()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        Requete("insert into vente (DateO, Devise, Montant, Cours, MAD) values ('2026-06-01 00:00:00', 'GBP', 5, 12, 60)")
        Cliquer(Menu(), "Button16")
        Verifier("EUR 300 11 3300 15/06/2026 | USD 50 10,1 505 16/06/2026 | USD 20 10,1 202 17/06/2026", Lignes("vente"), "vente")
    End Sub

    Public Sub J04_Cessions()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        Cliquer(Menu(), "Button17")
        Verifier("Données Importées!", String.Join(";", Messages), "messages")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
    End Sub

    Sub EcrireCsv()
        File.WriteAllLines(Path.Combine(Dossier(), "achatcsv.csv"), {"Référence,Devise,Montant", "1,EUR,1000.5", "2,USD,20"})
    End Sub

    Public Sub J05_CsvEnXlsx()
        EcrireCsv()
        Cliquer(Menu(), "Button2")
        Verifier("Conversion terminée;ok", String.Join(";", Messages), "messages")
        Using classeur As New ClosedXML.Excel.XLWorkbook(Path.Combine(Dossier(), "achat2.xlsx"))
            Dim ws = classeur.Worksheet(1)
            Verifier("Référence Devise Montant|1 EUR 1000,5|2 USD 20", String.Join("|", ws.RangeUsed().Rows().Select(Function(r) String.Join(" ", r.Cells().Select(Function(c) c.Value)))), "cellules")
        End Using
    End Sub

    Public Sub J06_CsvPointsVirgules()
        EcrireCsv()
        Cliquer(Menu(), "Button3")
        Verifier("Conversion terminée", String.Join(";", Messages), "messages")
        Verifier("Référence;Devise;Montant|1;EUR;1000.5|2;USD;20", String.Join("|", File.ReadAllLines(Path.Combine(Dossier(), "achatcsv2.xlsx"))), "lignes")
    End Sub

    Public Sub J07_J08_OuvrirEtLireCsv()
        EcrireCsv()
        Dim f = Menu()
        Cliquer(f, "Button13")
        Cliquer(f, "Button14")
        Verifier(0, Messages.Count, "messages")
    End Sub

    Public Sub J15_Quitter()
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & Reflection.Assembly.GetExecutingAssembly().Location & """ quitter") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim sortie = p.StandardOutput.ReadToEnd()
        Verifier(True, p.WaitForExit(30000), "fin du programme")
        Verifier("Bureau de change", sortie.Trim(), "FM26 affiché")
        Verifier(0, p.ExitCode, "code de sortie")
    End Sub
End Module
