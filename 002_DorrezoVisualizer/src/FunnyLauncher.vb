' When given an object provider, this starts the external program named "sol" instead of reading
' any data, and shows any failure in a message box.
Imports Microsoft.VisualStudio.DebuggerVisualizers
Imports System.Windows.Forms.Form
Public Class FunnyLauncher
    Private _objectProvider As IVisualizerObjectProvider
    Private _info As PictureViewerInfo

    Public Sub SetObjectProvider(ByVal objectProvider As IVisualizerObjectProvider)
        _objectProvider = objectProvider
        GetObjectData()
    End Sub
    Private Sub GetObjectData()
        Try
            ' The Using block disposes the returned Process handle right away, while the started
            ' program keeps running.
            Using System.Diagnostics.Process.Start("sol")
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
    End Sub

End Class
