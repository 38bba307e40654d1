''' <summary>
''' Windows form for quotes: loading fills the offer types, agents and clients into its own dataset,
''' and saving copies each name text box's Tag into its Text, writes the bindings, ends the edit and
''' updates the quotes table.
''' </summary>
Public Class Preventivi

    Private Sub PreventiviBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreventiviBindingNavigatorSaveItem.Click
        Me.Validate()
        Try
            ' Tags hold the values to persist; any failed assignment aborts the save.
            Me.AgenteTextBox.Text = Me.AgenteTextBox.Tag
            Me.NomeTextBox.Text = Me.NomeTextBox.Tag
            Me.CognomeTextBox.Text = Me.CognomeTextBox.Tag
            Me.DescrizioneTextBox.Text = Me.DescrizioneTextBox.Tag
        Catch ex As Exception
            ' The quote is not saved with names that were not copied.
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        WriteBindings(Me, Me.PreventiviBindingSource)
        Me.PreventiviBindingSource.EndEdit()
        ' This update goes through Immobili's adapter and dataset, not this form's own dataset.
        Immobili.PreventiviTableAdapter.Update(Immobili.SmartEstateDataSet.Preventivi)
    End Sub

    Private Sub Preventivi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The quotes table itself is not filled here.
        Me.TipoOffertaImmobileTableAdapter.Fill(Me.SmartEstateDataSet.TipoOffertaImmobile)
        Me.AgentiTableAdapter.Fill(Me.SmartEstateDataSet.Agenti)
        Me.ClientiTableAdapter.Fill(Me.SmartEstateDataSet.Clienti)

    End Sub
End Class
