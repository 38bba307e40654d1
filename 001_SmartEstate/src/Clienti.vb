''' <summary>
''' Windows Forms screen that fills agencies and clients from a shared dataset on load, and saves
''' edited client rows back through the table adapter.
''' </summary>
Public Class Clienti

    Private Sub ClientiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validating and ending the edit first commits pending grid changes to the dataset, so
        ' Update sees them.
        Me.ClientiBindingSource.EndEdit()
        Me.ClientiTableAdapter.Update(Me.SmartEstateDataSet.Clienti)

    End Sub

    Private Sub Clienti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AgenzieTableAdapter.Fill(Me.SmartEstateDataSet.Agenzie)
        Me.ClientiTableAdapter.Fill(Me.SmartEstateDataSet.Clienti)

    End Sub

End Class
