Imports BurChange

' One test a job (../shared/JOBS.md), each through FM26 and the screens it opens, on a base that
' Vider empties before each test.
Public Module Tests
    ''' <summary>
    ''' Shows the menu and pumps messages so its Load code has run before the test reads its
    ''' controls.
    ''' </summary>
    Function Menu() As FM26
        Dim f As New FM26
        f.Show()
        Attendre()
        Return f
    End Function

    Function Lignes(ByVal table As String) As String
        ' Each row is Devise, Montant, Cours, MAD and the day of DateO, joined by spaces; a null
        ' joins as empty, so a row with only currency and amount ends in three spaces, and
        ' decimals print with the comma of the current culture.
        Return String.Join(" | ", Requete("select Devise, Montant, Cours, MAD, strftime('%d/%m/%Y', DateO) as Jour from " & table & " order by Num").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Function

    Public Sub J00_Demarrage()
        Requete("update etablis set nometab = 'Change Atlas'")
        Dim f = Menu()
        ' Vider sets nometab to 'Bureau de change', so this changes it first to check Label3 reads
        ' the base.
        Verifier("Change Atlas", f.Controls.Find("Label3", True)(0).Text, "Label3")
        Verifier(Today, CType(f.Controls.Find("DateTimePicker2", True)(0), DateTimePicker).Value.Date, "DateTimePicker2")
    End Sub

    Public Sub J01_MiseAJour()
        Dim telechargements = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
        Directory.CreateDirectory(telechargements)
        ' The exports are placed in the user's Downloads folder under suffixed names; after
        ' Button1 that folder must be empty and cession.xlsx must be in the program folder.
        EcrireTout(telechargements, "operation_achat_view-178093.xlsx", "operation_vente_view-178094.xlsx", "operation_cession_view-178095.xlsx")
        Dim f = Menu()
        Cliquer(f, "Button1")
        Verifier("Mise à jour effectuée!", String.Join(";", Messages), "messages")
        Verifier(0, Directory.GetFiles(telechargements).Length, "Downloads vidé")
        Verifier(True, File.Exists(Path.Combine(Dossier(), "cession.xlsx")), "cession.xlsx")
        ' Of the five purchases, the cancelled one and the one with support Virement are left out,
        ' leaving references 1, 4 and 5.
        Verifier("EUR 1000 10,8 10800 15/06/2026 | USD 200 9,95 1990 16/06/2026 | EUR 400 10,9 4360 17/06/2026", Lignes("achat"), "achat")
        ' The cancelled sale is left out, the Carte sale kept, and the sale with an empty rate
        ' reads as rate 0.
        Verifier("EUR 300 11 3300 15/06/2026 | USD 50 10,1 505 16/06/2026 | USD 20 0 202 17/06/2026", Lignes("vente"), "vente")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
        Cliquer(f, "Button1")
        ' A second click must add nothing: counts stay at 3 purchases, 3 sales and 1 cession.
        Verifier("3 3 1", Requete("select count(*) from achat").Rows(0)(0) & " " & Requete("select count(*) from vente").Rows(0)(0) & " " & Requete("select count(*) from cession").Rows(0)(0), "rien de plus au second passage")
    End Sub

    Public Sub J02_ImportParColonnes()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        Dim f = Menu()
        Cliquer(f, "Button15")
        Verifier("wah", String.Join(";", Messages), "messages")
        Verifier("EUR 1000 10,8 10800 15/06/2026 | USD 200 9,95 1990 16/06/2026 | EUR 400 10,9 4360 17/06/2026", Lignes("achat"), "achat")
        ' Unlike Button1, Button15 leaves out the Carte sale of USD 50, and its message is "wah".
        Verifier("EUR 300 11 3300 15/06/2026 | USD 20 0 202 17/06/2026", Lignes("vente"), "vente")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
        Cliquer(f, "Button15")
        Verifier("3 2 1", Requete("select count(*) from achat").Rows(0)(0) & " " & Requete("select count(*) from vente").Rows(0)(0) & " " & Requete("select count(*) from cession").Rows(0)(0), "rien de plus au second passage")
    End Sub

    Public Sub J03_VentesReimportees()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        ' A sale already in the table must be gone after Button16, which leaves only the three
        ' sales of the export.
        Requete("insert into vente (DateO, Devise, Montant, Cours, MAD) values ('2026-06-01 00:00:00', 'GBP', 5, 12, 60)")
        Cliquer(Menu(), "Button16")
        Verifier("EUR 300 11 3300 15/06/2026 | USD 50 10,1 505 16/06/2026 | USD 20 0 202 17/06/2026", Lignes("vente"), "vente")
    End Sub

    Public Sub J04_Cessions()
        EcrireTout(Dossier(), "achat.xlsx", "vente.xlsx", "cession.xlsx")
        Cliquer(Menu(), "Button17")
        Verifier("Données Importées!", String.Join(";", Messages), "messages")
        Verifier("EUR 100 10,85 1085 17/06/2026", Lignes("cession"), "cession")
    End Sub

    Sub EcrireCsv()
        ' The amount 1000.5 uses a point, while the expected cells show it with the culture's
        ' comma.
        File.WriteAllLines(Path.Combine(Dossier(), "achatcsv.csv"), {"Référence,Devise,Montant", "1,EUR,1000.5", "2,USD,20"})
    End Sub

    Public Sub J05_CsvEnXlsx()
        EcrireCsv()
        Cliquer(Menu(), "Button2")
        ' Two boxes are expected in order, "Conversion terminée" then "ok", and achat2.xlsx must
        ' hold the CSV as cells, the amount as a number.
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
        ' The output is read as text lines, not as a workbook: commas become semicolons and 1000.5
        ' stays as written.
        Verifier("Référence;Devise;Montant|1;EUR;1000.5|2;USD;20", String.Join("|", File.ReadAllLines(Path.Combine(Dossier(), "achatcsv2.xlsx"))), "lignes")
    End Sub

    Public Sub J07_OuvrirCsv()
        EcrireCsv()
        Cliquer(Menu(), "Button13")
        ' Only checks that the button shows no message box.
        Verifier(0, Messages.Count, "messages")
    End Sub

    Public Sub J08_LireCsv()
        EcrireCsv()
        Cliquer(Menu(), "Button14")
        Verifier(0, Messages.Count, "messages")
    End Sub

    Sub Taper(ByVal g As DataGridView, ByVal ligne As Integer, ByVal colonne As Integer, ByVal texte As String)
        ' Moving the current cell first commits any edit pending on the previous cell, so each
        ' Taper also saves the one before it.
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        g.BeginEdit(True)
        g.EditingControl.Text = texte
    End Sub

    ' The screen of the menu button lists the table's two rows; the first one's amount is edited,
    ' the second deleted, a row added, and the save button stores the three changes.
    Sub Saisie(ByVal bouton As String, ByVal table As String, ByVal prefixe As String, ByVal enregistrer As String)
        Requete("insert into " & table & " (DateO, Heure, Ordre, Devise, Montant, Cours, MAD) values ('2026-06-15 00:00:00', '15/06/2026 10:30', 0, 'EUR', 1000, 10.8, 10800), ('2026-06-16 00:00:00', '16/06/2026 10:30', 1, 'USD', 200, 9.9, 1980)")
        Cliquer(Menu(), bouton)
        ' The screen opened by the button is taken as the last open form.
        Dim ecran = Application.OpenForms.Cast(Of Form).Last()
        Dim g = CType(ecran.Controls.Find(prefixe & "DataGridView", True)(0), DataGridView)
        Dim nav = CType(ecran.Controls.Find(prefixe & "BindingNavigator", True)(0), BindingNavigator)
        Verifier(2, g.Rows.Count, "lignes listées")
        ' Column 6 holds the amount and column 5 the currency, as the expected rows show.
        Taper(g, 0, 6, "1500")
        ' Selecting the second row commits 1500 and makes the USD row the one that DeleteItem
        ' removes.
        g.CurrentCell = g.Rows(1).Cells(2)
        nav.DeleteItem.PerformClick()
        nav.AddNewItem.PerformClick()
        ' After the deletion the added row sits at index 1.
        Taper(g, 1, 5, "GBP")
        Taper(g, 1, 6, "30,5")
        nav.Items(enregistrer).PerformClick()
        ' The new row has no rate, MAD or date, hence the trailing spaces.
        Verifier("EUR 1500 10,8 10800 15/06/2026 | GBP 30,5   ", Lignes(table), table)
    End Sub

    Public Sub J09_Achats()
        Saisie("Button5", "achat", "Achat", "AchatBindingNavigatorSaveItem")
    End Sub

    Public Sub J10_Ventes()
        ' The sales screen's save item has a different name from the other two screens'.
        Saisie("Button6", "vente", "Vente", "VenteBindingNavigatorSaveItem1")
    End Sub

    Public Sub J11_Cessions()
        Saisie("Button4", "cession", "Cession", "CessionBindingNavigatorSaveItem")
    End Sub

    Public Sub J12_Societe()
        Cliquer(Menu(), "Button10")
        Dim ecran = Ouverte(Of FST)()
        ' Vider sets the name to 'Bureau de change', so the screen must show the base's row.
        Verifier("Bureau de change", ecran.Controls.Find("NometabTextBox", True)(0).Text, "nometab")
        Dim adresse = ecran.Controls.Find("AdresseTextBox", True)(0)
        adresse.Focus()
        ' The box is focused before its text is set, and the save item must then store the address
        ' in etablis.
        adresse.Text = "12, avenue Hassan II"
        CType(ecran.Controls.Find("EtablisBindingNavigator", True)(0), BindingNavigator).Items("EtablisBindingNavigatorSaveItem").PerformClick()
        Verifier("12, avenue Hassan II", Requete("select Adresse from etablis").Rows(0)(0), "Adresse")
    End Sub

    ' Purchases, sales and cessions of EUR, USD and CAD, some before 15/06/2026 or after the date.
    Sub Operations()
        ' The 10 June and 18 June rows fall outside the 15 to 17 June range used by J13 and J14.
        Requete("insert into achat (DateO, Ordre, Devise, Montant, Cours, MAD) values ('2026-06-10 00:00:00', 0, 'EUR', 777, 10.7, 8314), ('2026-06-15 00:00:00', 0, 'EUR', 1000, 10.8, 10800), ('2026-06-16 00:00:00', 1, 'USD', 200, 9.95, 1990), ('2026-06-17 00:00:00', 0, 'EUR', 400, 10.9, 4360), ('2026-06-18 00:00:00', 0, 'EUR', 999, 11.5, 11488)")
        Requete("insert into vente (DateO, Ordre, Devise, Montant, Cours, MAD) values ('2026-06-15 00:00:00', 0, 'EUR', 300, 11, 3300), ('2026-06-16 00:00:00', 2, 'CAD', 5, 7, 35), ('2026-06-17 00:00:00', 1, 'USD', 20, 10.1, 202)")
        Requete("insert into cession (DateO, Ordre, Devise, Montant, Cours, MAD) values ('2026-06-17 00:00:00', 0, 'EUR', 100, 10.85, 1085), ('2026-06-18 00:00:00', 1, 'USD', 50, 9.9, 495)")
    End Sub

    Public Sub J13_Caisse()
        Operations()
        Cliquer(Menu(), "Button7")
        Dim caisse = Ouverte(Of FDJ)()
        CType(caisse.Controls.Find("DateTimePicker1", True)(0), DateTimePicker).Value = New Date(2026, 6, 17)
        Cliquer(caisse, "Caisse")
        ' For 17/06/2026 the expected EUR stock is 1000 = 1000 + 400 bought less 300 sold less 100
        ' ceded, with the 17 June purchase rate 10,9; USD is 200 − 20 = 180; CAD is −5 with
        ' nothing bought; GBP has no operations and reads 0 0.
        Verifier("EUR 17/06/2026 1000 10,9 | USD 17/06/2026 180 9,95 | CAD 17/06/2026 -5 0 | GBP 17/06/2026 0 0", String.Join(" | ", Requete("select Devise, strftime('%d/%m/%Y', Dat1), Achat, CoursA from tmpD order by Ordre limit 4").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))), "tmpD")
        Dim liste = CType(Ouverte(Of FCJ)().Controls.Find("DataGridView1", True)(0), DataGridView)
        ' The second line of the FCJ list must show USD with its 180 in the third column.
        Verifier("USD 180", liste.Rows(1).Cells(0).Value & " " & liste.Rows(1).Cells(2).Value, "FCJ")
    End Sub

    Public Sub J14_Commission()
        Operations()
        Dim f = Menu()
        CType(f.Controls.Find("DateTimePicker1", True)(0), DateTimePicker).Value = New Date(2026, 6, 15)
        CType(f.Controls.Find("DateTimePicker2", True)(0), DateTimePicker).Value = New Date(2026, 6, 17)
        Cliquer(f, "Button8")
        ' From 15 to 17 June, EUR purchases total 1000 + 400 = 1400 for 10800 + 4360 = 15160 MAD;
        ' the USD cession of 18 June is outside the range, so USD ceded is 0.
        Verifier("EUR 1400 15160 300 3300 100 1085 | USD 200 1990 20 202 0 0 | CAD 0 0 5 35 0 0", String.Join(" | ", Requete("select Devise, MontantA, MADA, MontantV, MADV, MontantC, MADC from tmpAV order by Ordre limit 3").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))), "tmpAV")
        Verifier(16, CType(Ouverte(Of FCommis)().Controls.Find("DataGridView1", True)(0), DataGridView).Rows.Count, "lignes listées")
    End Sub

    Public Sub J15_Quitter()
        ' Runs this test program again under mono with "quitter" and reads its standard output.
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & Reflection.Assembly.GetExecutingAssembly().Location & """ quitter") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Output is read to the end before waiting, so a full pipe cannot block the child.
        Dim sortie = p.StandardOutput.ReadToEnd()
        Verifier(True, p.WaitForExit(30000), "fin du programme")
        Verifier("Bureau de change", sortie.Trim(), "FM26 affiché")
        ' Main returns 3 after the click, so an exit code of 0 requires the Quitter click itself
        ' to end the process.
        Verifier(0, p.ExitCode, "code de sortie")
    End Sub
End Module
