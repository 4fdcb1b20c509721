Imports System.Data.OleDb

' Dataset de la base de l'autre version (BurC26.mdb), pour FSociete seul : sa table etablis,
' avec les colonnes que l'écran lie.
Partial Public Class BurC26DataSet
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Builds the single etablis table, every column typed String; unlike the etablis of
    ''' BC26DataSet, no primary key is set on it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "BurC26DataSet"
        Dim t As New DataTable("etablis")
        ' Email and UseFTP take the place of the CNSS, IGR and compte columns of the BC26 etablis.
        For Each c As String In New String() {"nometab", "Adresse", "ville", "téléphone", "faxe", "numautorise", "patente", "RC", "IF", "Capital", "Email", "UseFTP", "ICE"}
            t.Columns.Add(c, GetType(String))
        Next
        Me.Tables.Add(t)
    End Sub

    Public ReadOnly Property etablis() As DataTable
        Get
            Return Me.Tables("etablis")
        End Get
    End Property
End Class

Namespace BurC26DataSetTableAdapters

    ' Même adaptateur que celui de BC26, sur la base ouverte par connect().
    Public Class etablisTableAdapter
        Inherits BC26DataSetTableAdapters.TableAdapterBase

        ''' <summary>
        ''' The table name makes the inherited Fill and Update read and write through "select * from
        ''' etablis".
        ''' </summary>
        Public Sub New()
            MyBase.New("etablis")
        End Sub

        ''' <summary>
        ''' The base Fill and Update get their connection only through this method, so both run on
        ''' the shared cnx as opened by connect() rather than connect26().
        ''' </summary>
        Protected Overrides Function Connexion() As OleDbConnection
            connect()
            Return cnx
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ' Une seule table : l'ordre est sans effet.
        Public Property UpdateOrder As UpdateOrderOption
        ' Gardée telle que l'écran la donne (False).
        Public Property BackupDataSetBeforeUpdate As Boolean

        ''' <summary>
        ''' This is the one adapter UpdateAll uses; the TableAbsenteAdapter properties below are
        ''' never read here.
        ''' </summary>
        Public Property etablisTableAdapter As etablisTableAdapter
        ' Tables que ce dataset ne porte pas : l'écran n'y met que Nothing.
        Public Property AchatTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property BanqueTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property CaisseTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property defautTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property deviseTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property Échec_des_enregistrements_des_corrections_automatiques_de_nomsTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property JournalTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property Nbre1TableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property NbreTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property TmpachatTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property TmpdeviseTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property tmpDTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property TmpventeTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter
        Public Property VenteTableAdapter As BC26DataSetTableAdapters.TableAbsenteAdapter

        ''' <summary>
        ''' Returns 0 when no etablis adapter is set. Otherwise it returns the count from the
        ''' inherited Update, which also refills the table when it held added rows. UpdateOrder and
        ''' BackupDataSetBeforeUpdate play no part.
        ''' </summary>
        Public Overridable Function UpdateAll(ByVal dataSet As BurC26DataSet) As Integer
            If Me.etablisTableAdapter Is Nothing Then Return 0
            Return Me.etablisTableAdapter.Update(dataSet.etablis)
        End Function
    End Class
End Namespace
