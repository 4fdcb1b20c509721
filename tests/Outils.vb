Imports Mono.Data.Sqlite

' What the tests share: the program folder's base read and emptied directly through SQLite,
' clicks, and the message boxes closed and read as they appear.
Module Outils
    ''' <summary>
    ''' Filled by Minuteur_Tick with the text of each message box it closes and emptied by Vider, so
    ''' a test sees only its own boxes, joined with ";" in order of appearance.
    ''' </summary>
    Public Messages As New List(Of String)
    ''' <summary>
    ''' The timer ticks only while the UI thread pumps messages (in Attendre or in a box's own
    ''' loop), so a box shown by a click is read and closed within about 50 ms.
    ''' </summary>
    Private WithEvents Minuteur As New Timer With {.Interval = 50, .Enabled = True}

    Function Dossier() As String
        Return Application.StartupPath
    End Function

    Function Requete(ByVal sql As String) As DataTable
        Dim table As New DataTable
        ' The SQLite provider opens BC26.mdb in the program folder whatever its extension, so the
        ' tests share the program's own base.
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Dossier(), "BC26.mdb"))
            ' Fill runs updates and deletes too; a statement with no result set leaves the table
            ' empty.
            Call New SqliteDataAdapter(sql, cn).Fill(table)
        End Using
        Return table
    End Function

    Sub Vider()
        Requete("update etablis set nometab = 'Bureau de change'; delete from achat; delete from vente; delete from cession; update tmpD set Dat1 = null, Achat = 0, CoursA = 0; update tmpAV set MontantA = null, MADA = null, MontantV = null, MADV = null, MontantC = null, MADC = null")
        Messages.Clear()
    End Sub

    Sub Attendre()
        ' Ten rounds of 20 ms give about 200 ms of pumping, time for several timer ticks after a
        ' click.
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Sub Cliquer(ByVal f As Form, ByVal nom As String)
        ' Searches nested controls and takes the first match; a wrong name fails on the empty
        ' result.
        CType(f.Controls.Find(nom, True)(0), Button).PerformClick()
        Attendre()
    End Sub

    Function Ouverte(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().First()
    End Function

    Sub Verifier(ByVal attendu As Object, ByVal obtenu As Object, ByVal quoi As String)
        ' Object.Equals also compares types, so an Integer expected against a Long read from
        ' SQLite does not match.
        If Not Object.Equals(attendu, obtenu) Then Throw New Exception(quoi & " : attendu <" & CStr(attendu) & ">, obtenu <" & CStr(obtenu) & ">")
    End Sub

    Private Sub Minuteur_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Minuteur.Tick
        ' Message boxes are recognised by the form type name and read through the private field
        ' msgbox_text; ToList copies the list because Close changes OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
            f.Close()
        Next
    End Sub
End Module
