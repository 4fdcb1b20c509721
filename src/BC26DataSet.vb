Imports System.Data.OleDb

' Dataset typé de BC26.mdb, écrit à la main : seulement ce que les écrans appellent
' (FCA26, FCV26, FCC26, FST).
Partial Public Class BC26DataSet
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "BC26DataSet"
        Me.Tables.Add(Operations("achat"))
        Me.Tables.Add(Operations("vente"))
        Me.Tables.Add(Operations("cession"))
        Dim t As New DataTable("etablis")
        For Each c As String In New String() {"nometab", "Adresse", "ville", "téléphone", "faxe", "numautorise", "patente", "CNSS", "IGR", "RC", "IF", "Capital", "compte", "ICE"}
            t.Columns.Add(c, GetType(String))
        Next
        t.PrimaryKey = New DataColumn() {t.Columns("nometab")}
        Me.Tables.Add(t)
    End Sub

    ' achat, vente et cession ont les mêmes colonnes ; Num est le numéro automatique de la base
    ' (les lignes nouvelles prennent -1, -2... jusqu'à l'enregistrement).
    Private Shared Function Operations(ByVal nom As String) As DataTable
        Dim t As New DataTable(nom)
        Dim num As DataColumn = t.Columns.Add("Num", GetType(Integer))
        num.AutoIncrement = True
        num.AutoIncrementSeed = -1
        num.AutoIncrementStep = -1
        num.AllowDBNull = False
        num.ReadOnly = True
        t.PrimaryKey = New DataColumn() {num}
        t.Columns.Add("DateO", GetType(Date))
        t.Columns.Add("Heure", GetType(String))
        t.Columns.Add("NBord", GetType(String))
        t.Columns.Add("Ordre", GetType(Integer))
        t.Columns.Add("Devise", GetType(String))
        t.Columns.Add("Montant", GetType(Double))
        t.Columns.Add("Cours", GetType(Double))
        t.Columns.Add("MAD", GetType(Double))
        t.Columns.Add("Remarques", GetType(String))
        Return t
    End Function

    Public ReadOnly Property achat() As DataTable
        Get
            Return Me.Tables("achat")
        End Get
    End Property

    Public ReadOnly Property vente() As DataTable
        Get
            Return Me.Tables("vente")
        End Get
    End Property

    Public ReadOnly Property cession() As DataTable
        Get
            Return Me.Tables("cession")
        End Get
    End Property

    Public ReadOnly Property etablis() As DataTable
        Get
            Return Me.Tables("etablis")
        End Get
    End Property
End Class

Namespace BC26DataSetTableAdapters

    ' Adaptateur d'une table de la base : lit "select * from <table>" et enregistre par les
    ' commandes d'un OleDbCommandBuilder. La base est BC26.mdb, ouverte sur cnx par connect26.
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        Private ReadOnly nomTable As String

        Protected Sub New(ByVal table As String)
            nomTable = table
        End Sub

        Public Property ClearBeforeFill As Boolean = True

        Protected Overridable Function Connexion() As OleDbConnection
            connect26()
            Return cnx
        End Function

        Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim dta As New OleDbDataAdapter("select * from " & nomTable, Connexion())
            Return dta.Fill(dataTable)
        End Function

        ' Envoie les ajouts, modifications et suppressions de la table.
        Public Overridable Function Update(ByVal dataTable As DataTable) As Integer
            Dim ajouts As Boolean = dataTable.GetChanges(DataRowState.Added) IsNot Nothing
            Dim dta As New OleDbDataAdapter("select * from " & nomTable, Connexion())
            Dim cmdb As New OleDbCommandBuilder(dta)
            Dim n As Integer = dta.Update(dataTable)
            ' Une ligne ajoutée garde son Num provisoire (-1...) : on relit la table pour avoir
            ' celui que la base lui a donné, sinon sa prochaine modification ne la retrouverait pas.
            If ajouts Then
                dataTable.Clear()
                dta.Fill(dataTable)
            End If
            Return n
        End Function
    End Class

    Public Class achatTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("achat")
        End Sub
    End Class

    Public Class venteTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("vente")
        End Sub
    End Class

    Public Class cessionTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("cession")
        End Sub
    End Class

    Public Class etablisTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("etablis")
        End Sub
    End Class

    ' Place des tables de la base que ce dataset ne porte pas (devise, Table_des_erreurs, tmpAV,
    ' tmpD...) : les écrans n'y mettent que Nothing et UpdateAll n'en fait rien.
    Public Class TableAbsenteAdapter
        Inherits System.ComponentModel.Component
    End Class

    ' Enregistre en une fois les changements des tables dont il tient l'adaptateur.
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ' Les tables n'ont pas de relation entre elles : chacune part à son tour, ses lignes dans
        ' leur ordre ; l'option est gardée telle que les écrans la donnent.
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        ' Gardée telle que les écrans la donnent (False).
        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property achatTableAdapter As achatTableAdapter
        Public Property venteTableAdapter As venteTableAdapter
        Public Property cessionTableAdapter As cessionTableAdapter
        Public Property etablisTableAdapter As etablisTableAdapter
        Public Property deviseTableAdapter As TableAbsenteAdapter
        Public Property Table_des_erreursTableAdapter As TableAbsenteAdapter
        Public Property tmpAVTableAdapter As TableAbsenteAdapter
        Public Property tmpDTableAdapter As TableAbsenteAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As BC26DataSet) As Integer
            Dim n As Integer = 0
            If Me.achatTableAdapter IsNot Nothing Then n += Me.achatTableAdapter.Update(dataSet.achat)
            If Me.venteTableAdapter IsNot Nothing Then n += Me.venteTableAdapter.Update(dataSet.vente)
            If Me.cessionTableAdapter IsNot Nothing Then n += Me.cessionTableAdapter.Update(dataSet.cession)
            If Me.etablisTableAdapter IsNot Nothing Then n += Me.etablisTableAdapter.Update(dataSet.etablis)
            Return n
        End Function
    End Class
End Namespace
