''' <summary>
''' A data-bound form for editing property listings. On load it fills four dataset tables and puts
''' each property-type code into the filter combo box. The save button commits pending edits to the
''' database. The photo button stores an image in the current listing's row as PNG bytes.
''' Double-clicking the quotes grid opens the quotes form, which shares this form's binding source.
''' </summary>
Public Class Immobili

    Private Sub ImmobiliBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImmobiliBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run before Update, so that a value still being typed reaches
        ' the dataset row and gets written.
        Me.Validate()
        Me.ImmobiliBindingSource.EndEdit()
        Me.ImmobiliTableAdapter.Update(Me.SmartEstateDataSet.Immobili)

    End Sub

    Private Sub Immobili_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PreventiviTableAdapter.Fill(Me.SmartEstateDataSet.Preventivi)
        Me.TipoImmobileTableAdapter.Fill(Me.SmartEstateDataSet.TipoImmobile)
        Me.AgenzieTableAdapter.Fill(Me.SmartEstateDataSet.Agenzie)
        Me.ImmobiliTableAdapter.Fill(Me.SmartEstateDataSet.Immobili)

        Dim row As SmartEstateDataSet.TipoImmobileRow
        For Each row In Me.SmartEstateDataSet.TipoImmobile
            ' Only the codes are added, so the filter later sends the chosen code text to the
            ' query.
            Me.comboFiltroTipoImmobile.Items.Add(row.CodiceTipoImmobile)
        Next row
    End Sub

    Private Sub cmdCarica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCarica.Click
        ' With no listings there is no row to take the photo.
        If ImmobiliBindingSource.Current Is Nothing Then Exit Sub

        Dim dialog As OpenFileDialog = New OpenFileDialog
        dialog.FileName = "*.jpg"
        dialog.Filter = "Immagini|*.jpg"

        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.FotoPictureBox.Load(dialog.FileName)

            Dim photo As Image
            Dim ms As New System.IO.MemoryStream()
            Using ms
                ' Copying into a new Bitmap and saving as PNG re-encodes the JPEG the user picked.
                photo = New Bitmap(Me.FotoPictureBox.Image)
                photo.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                photo.Dispose()
                Dim rowView As DataRowView = ImmobiliBindingSource.Current
                Dim r As SmartEstateDataSet.ImmobiliRow = rowView.Row
                ' This changes only the in-memory row; the database sees it only after the save
                ' button runs Update.
                r.Foto = ms.ToArray
            End Using
        End If

    End Sub

    Private Sub FiltraTipoImmobileToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltraTipoImmobileToolStripButton.Click
        Try
            ' The combo's Text is used, so typed text that matches no code is also sent.
            Me.ImmobiliTableAdapter.FiltraTipoImmobile(Me.SmartEstateDataSet.Immobili, Me.comboFiltroTipoImmobile.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PreventiviDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreventiviDataGridView.DoubleClick
        Preventivi.MdiParent = Me.MdiParent
        ' Pointing the other form at this binding source makes it follow the quote selected here.
        Preventivi.PreventiviBindingSource.DataSource = PreventiviBindingSource
        Main.stripFinestraCorrente.Items.Add("Preventivi")
        Preventivi.Show()
    End Sub


    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.PreventiviTableAdapter.FillBy(Me.SmartEstateDataSet.Preventivi)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
