''' <summary>
''' Fills etablis on load and saves edits through TableAdapterManager on the navigator's save click.
''' </summary>
Public Class FSociete

    Private Sub EtablisBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles EtablisBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit first, otherwise UpdateAll would miss it.
        Me.EtablisBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BurC26DataSet)

    End Sub

    Private Sub FSociete_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.EtablisTableAdapter.Fill(Me.BurC26DataSet.etablis)

    End Sub
End Class
