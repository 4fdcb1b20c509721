Imports ClosedXML.Excel

' The office's exports as the tests make them: one header row, then one row a line of values,
' each value under the column letter given for it (Nothing leaves the cell empty: an empty rate
' reads as 0, and a row not stored may have no rate at all).
Module Exports
    Public ReadOnly ColonnesAchat As String() = {"A", "D", "AA", "AJ", "AL", "AO", "AN", "AK"}
    Public ReadOnly EntetesAchat As String() = {"Référence", "Date de création", "Statut", "Support Devises", "Devise", "Montant en devises", "Cours de change accordé", "Contrevaleur en MAD"}
    Public ReadOnly ColonnesVente As String() = {"A", "D", "AG", "AO", "AQ", "AT", "AS", "AP"}
    Public ReadOnly ColonnesCession As String() = {"A", "H", "M", "U", "X", "Y", "V"}
    Public ReadOnly EntetesCession As String() = {"Référence", "Date de la cession", "Statut", "Devise", "Montant devises cédées", "Cours appliqué", "Contrevaleur en MAD"}

    Public ReadOnly Achats As Object()() = {
        New Object() {1, "15/06/2026 10:30", "Enregistrée", "Billet de banque", "EUR", 1000, 10.8, 10800},
        New Object() {2, "15/06/2026 11:00", "Annulée", "Billet de banque", "EUR", 500, 10.8, 5400},
        New Object() {3, "16/06/2026 09:15", "Enregistrée", "Virement", "USD", 300, 9.9, 2970},
        New Object() {4, "16/06/2026 10:00", "Enregistrée", "Billet de banque", "USD", 200, 9.95, 1990},
        New Object() {5, "17/06/2026 12:00", "Enregistrée", "Billet de banque", "EUR", 400, 10.9, 4360}}
    Public ReadOnly Ventes As Object()() = {
        New Object() {1, "15/06/2026 15:00", "Enregistrée", "Billet de banque", "EUR", 300, 11, 3300},
        New Object() {2, "16/06/2026 15:00", "Annulée", "Billet de banque", "EUR", 100, Nothing, Nothing},
        New Object() {3, "16/06/2026 16:00", "Enregistrée", "Carte", "USD", 50, 10.1, 505},
        New Object() {4, "17/06/2026 16:00", "Enregistrée", "Billet de banque", "USD", 20, Nothing, 202}}
    Public ReadOnly Cessions As Object()() = {
        New Object() {1, "16/06/2026 17:00", "Annulée", "USD", 10, 9.9, 99},
        New Object() {2, "17/06/2026 17:00", "Finalisée", "EUR", 100, 10.85, 1085}}

    Sub Ecrire(ByVal chemin As String, ByVal feuille As String, ByVal colonnes As String(), ByVal entetes As String(), ByVal lignes As Object()())
        Using classeur As New XLWorkbook()
            Dim ws = classeur.Worksheets.Add(feuille)
            For c = 0 To colonnes.Length - 1
                ws.Cell(colonnes(c) & 1).Value = entetes(c)
                For l = 0 To lignes.Length - 1
                    ws.Cell(colonnes(c) & (l + 2)).Value = lignes(l)(c)
                Next
            Next
            classeur.SaveAs(chemin)
        End Using
    End Sub

    ' The three exports, under the names given, in the folder given.
    Sub EcrireTout(ByVal dossier As String, ByVal achat As String, ByVal vente As String, ByVal cession As String)
        Ecrire(Path.Combine(dossier, achat), "operation_achat_view", ColonnesAchat, EntetesAchat, Achats)
        Ecrire(Path.Combine(dossier, vente), "operation_vente_view", ColonnesVente, EntetesAchat, Ventes)
        Ecrire(Path.Combine(dossier, cession), "operation_cession_view", ColonnesCession, EntetesCession, Cessions)
    End Sub
End Module
