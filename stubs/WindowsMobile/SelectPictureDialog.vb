' Stand-in for Microsoft.WindowsMobile.Forms' SelectPictureDialog, the device's picture picker:
' off the device the user picks an image file.
Imports System.Windows.Forms

Public Class SelectPictureDialog
    Public Property FileName() As String

    Public Function ShowDialog() As DialogResult
        Using dialog As New OpenFileDialog With {.Filter = "Immagini|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
            Dim result As DialogResult = dialog.ShowDialog()
            If result = DialogResult.OK Then FileName = dialog.FileName
            Return result
        End Using
    End Function
End Class
