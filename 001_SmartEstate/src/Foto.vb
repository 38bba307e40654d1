''' <summary>
''' On load, fills the property table, then turns each row's stored image bytes into a picture box
''' added to the flow panel.
''' </summary>
Public Class Foto

    Private Sub Foto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.immobiliTA.Fill(Me.smartDS.Immobili)
        For Each imm As SmartEstateDataSet.ImmobiliRow In smartDS.Immobili.Rows

            Dim photo As PictureBox = New PictureBox
            Dim stream As Object = New System.IO.MemoryStream
            stream.Write(imm.Foto, 0, imm.Foto.Length)
            photo.Image = Image.FromStream(stream, True)
            ' Matching the box to the image shows each photo at full size.
            photo.Size = photo.Image.Size
            Me.flowPanel.Controls.Add(photo)

        Next

    End Sub
End Class
