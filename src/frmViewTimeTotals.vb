''' <summary>
''' Loads the dTimes table into the dataset when the form opens and saves edited rows back to the
''' database from the navigator's save button.
''' </summary>
Public Class frmViewTimeTotals

    Private Sub DTimesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTimesBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit so UpdateAll includes it in the save.
        Me.DTimesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet)

    End Sub

    Private Sub frmViewTimeTotals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DTimesTableAdapter.Fill(Me.Database1DataSet.dTimes)

    End Sub
End Class
