' A form that reads an image sent by PictureVisualizerSource and shows it in the pic control.
' SetObjectProvider must run before the form is shown, because it reads the stream and fills the
' picture. Mouse handlers fade the window as the pointer enters, hovers over and leaves it.
Imports Microsoft.VisualStudio.DebuggerVisualizers

Public Class PicViewer
    Private _objectProvider As IVisualizerObjectProvider
    Private _info As PictureViewerInfo

    Public Sub SetObjectProvider(ByVal objectProvider As IVisualizerObjectProvider)
        _objectProvider = objectProvider
        GetObjectData()
    End Sub

    Private Sub GetObjectData()
        Dim s As IO.Stream = New IO.MemoryStream

        Try

            ' The stream layout must match the writer: a string error message, then an Int32 byte
            ' count, then that many PNG bytes.
            s = _objectProvider.GetData()
            Dim reader As New IO.BinaryReader(s)
            _info = New PictureViewerInfo
            _info.ErrorMessage = reader.ReadString()
            Dim length As Integer = reader.ReadInt32()
            ' A count of 0 means no image was sent, so PicImage and the picture stay empty.
            If length > 0 Then
                _info.PicImage = System.Drawing.Image.FromStream(New IO.MemoryStream(reader.ReadBytes(length)))
            End If
            pic.Image = _info.PicImage

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            s.Dispose()
        End Try

    End Sub

    Private Sub pic_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic.MouseEnter
        Opacity = 0.5
    End Sub

    Private Sub pic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic.MouseHover
        Opacity = 1.0
    End Sub
    Private Sub pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic.MouseLeave
        ' The picture fills the form, so leaving it is leaving the form.
        Opacity = 0.2
    End Sub

    Private Sub PicViewer_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Opacity = 0.2
    End Sub
End Class
