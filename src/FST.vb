Public Class FST
    
    Private Sub FST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtablisTableAdapter.Fill(Me.BC26DataSet.etablis)

    End Sub

    Private Sub EtablisBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtablisBindingNavigatorSaveItem.Click
        ' Commits the field still being edited; without these two calls its change would not be
        ' saved.
        Me.Validate()
        Me.ValidateChildren() ' Mono's Validate does nothing: this commits the field still being edited.
        Me.EtablisBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BC26DataSet)

    End Sub
End Class
