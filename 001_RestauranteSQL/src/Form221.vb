''' <summary>
''' Fills the dataset's CustomerPayDelay table on load, and saves edits back through the table
''' adapter when the navigator's save button is clicked.
''' </summary>
Public Class Form221

    Private Sub CustomerPayDelayBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerPayDelayBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited so that Update includes it.
        Me.CustomerPayDelayBindingSource.EndEdit()
        Me.CustomerPayDelayTableAdapter.Update(Me.Res_dataDataSet.CustomerPayDelay)

    End Sub

    Private Sub Form221_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerPayDelayTableAdapter.Fill(Me.Res_dataDataSet.CustomerPayDelay)

    End Sub
End Class
