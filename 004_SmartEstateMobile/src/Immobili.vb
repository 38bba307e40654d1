Public Class Immobili

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub Immobili_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SmartEstateDataSetUtil.DesignerUtil.IsRunTime Then
            ' Runs only at run time, so the designer never touches the database.
            Me.ImmobiliTableAdapter.Fill(Me.SmartEstateDataSet.Immobili)

        End If
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub cmdPrec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrec.Click

        ' Position is clamped to the table's bounds, so stepping past either end does nothing.
        Me.ImmobiliBindingSource.Position -= 1
    End Sub

    Private Sub cmdSuc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuc.Click
        Me.ImmobiliBindingSource.Position += 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Saves every changed row of the table, not only the one shown; EndEdit first ends the edit
        ' of the one shown, which Update would pass over.
        Me.ImmobiliBindingSource.EndEdit()
        Me.ImmobiliTableAdapter.Update(Me.SmartEstateDataSet.Immobili)
        MessageBox.Show("Aggiornamento riuscito")
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' With no listings there is no row whose photo could be shown.
        If ImmobiliBindingSource.Current Is Nothing Then Exit Sub
        Dim f As New Foto
        Dim fotoRow As Global.System.Data.DataRowView
        Dim fRow As Global.SmartEstateMobile.SmartEstateDataSet.ImmobiliRow

        ' Current wraps a row of Immobili, the binding's DataMember.
        fotoRow = CType(ImmobiliBindingSource.Current, Global.System.Data.DataRowView)
        fRow = CType(fotoRow.Row, Global.SmartEstateMobile.SmartEstateDataSet.ImmobiliRow)

        f.Row = fRow


        f.ShowDialog()
        f.Dispose()
    End Sub

End Class
