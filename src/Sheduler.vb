Public Class Sheduler

    Private Sub SheduleBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SheduleBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending edit, else UpdateAll misses it. Mono's Validate
        ' does nothing, so the grid ends its edit first.
        Me.SheduleDataGridView.EndEdit()
        Me.Validate()
        Me.SheduleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Qualatia_DataBaseDataSet)

    End Sub

    Private Sub Sheduler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SheduleTableAdapter.Fill(Me.Qualatia_DataBaseDataSet.Shedule)

    End Sub
End Class
