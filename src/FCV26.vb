Public Class FCV26

    Private Sub FCV26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill replaces existing rows, since ClearBeforeFill is set.
        Me.VenteTableAdapter.Fill(Me.BC26DataSet.vente)

    End Sub

    Private Sub VenteBindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenteBindingNavigatorSaveItem1.Click
        ' Commit pending cell and row edits first, or UpdateAll skips them.
        Me.Validate()
        Me.VenteDataGridView.EndEdit() ' Mono's Validate does nothing: this commits the field still being edited.
        Me.VenteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BC26DataSet)

    End Sub
End Class
