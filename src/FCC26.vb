''' <summary>
''' Fills the cession table on load and saves every dataset change when the navigator's save button
''' is clicked.
''' </summary>
Public Class FCC26

    Private Sub FCC26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CessionTableAdapter.Fill(Me.BC26DataSet.cession)

    End Sub

    Private Sub CessionBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CessionBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CessionDataGridView.EndEdit() ' Mono's Validate does nothing: this commits the field still being edited.
        Me.CessionBindingSource.EndEdit()
        ' Runs after both EndEdit calls, so the edited row is already in the dataset when it is
        ' saved.
        Me.TableAdapterManager.UpdateAll(Me.BC26DataSet)

    End Sub
End Class
