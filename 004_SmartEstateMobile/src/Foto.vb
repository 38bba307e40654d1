Imports Microsoft.WindowsMobile.Forms
Imports System.IO

Public Class Foto
    Private _row As SmartEstateDataSet.ImmobiliRow
    Public Property Row() As SmartEstateDataSet.ImmobiliRow
        Get
            Return _row
        End Get
        Set(ByVal value As SmartEstateDataSet.ImmobiliRow)
            _row = value
        End Set
    End Property
    Private Sub Foto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Row must be assigned before the form is shown, because its Foto bytes are decoded into
        ' the picture displayed here; a listing without a photo shows none.
        If Row.IsFotoNull Then Exit Sub
        Dim mens As New MemoryStream(Row.Foto, 0, Row.Foto.Length)
        Using b As New Bitmap(mens)
            pic.Image = New Bitmap(b)
        End Using
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Create the SelectPictureDialog
        Dim dialog As SelectPictureDialog = New SelectPictureDialog

        ' Show the dialog and check the user selected OK
        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Using b As Bitmap = New Bitmap(dialog.FileName)

                    Dim mstr As New MemoryStream

                    ' show the bitmap
                    pic.Image = New Bitmap(b)
                    b.Save(mstr, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ' This is assigned last, so a picture that fails to load or encode leaves the
                    ' stored photo unchanged, and the user is told why. The saved bytes are always
                    ' JPEG, whatever format was picked.
                    Row.Foto = mstr.ToArray
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
