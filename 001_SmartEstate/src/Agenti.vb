''' <summary>
''' Form that fills a shared dataset with agencies and then agents on load, and saves edited agent
''' rows back to the database when Save is clicked.
''' </summary>
Public Class Agenti

    Private Sub AgentiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgentiBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit so that Update sees it.
        Me.AgentiBindingSource.EndEdit()
        Me.AgentiTableAdapter.Update(Me.SmartEstateDataSet.Agenti)

    End Sub

    Private Sub Agenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AgenzieTableAdapter.Fill(Me.SmartEstateDataSet.Agenzie)
        Me.AgentiTableAdapter.Fill(Me.SmartEstateDataSet.Agenti)

    End Sub
End Class
