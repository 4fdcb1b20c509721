Public Class FCA26

    Private Sub FCA26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AchatTableAdapter.Fill(Me.BC26DataSet.achat)

    End Sub

    Private Sub AchatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AchatBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.AchatDataGridView.EndEdit() ' Mono's Validate does nothing: this commits the field still being edited.
        ' Commits the grid's pending edit first, otherwise UpdateAll skips the row being edited.
        Me.AchatBindingSource.EndEdit()
        ' Sends inserts, then updates, then deletes.
        Me.TableAdapterManager.UpdateAll(Me.BC26DataSet)

    End Sub
End Class
