' The debuggee side serializes the inspected Image into the stream, and the debugger side opens
' PicViewer as a modal dialog over the data it receives. The byte layout that GetData writes is
' the one PicViewer reads back.
Imports System.IO

Imports Microsoft.VisualStudio.DebuggerVisualizers

<Assembly: System.Diagnostics.DebuggerVisualizer("Dorrezo.Visualizer.PictureVisualizer", "Dorrezo.Visualizer.PictureVisualizerSource", Target:=GetType(System.Drawing.Image))>
Public Class PictureVisualizer
    Inherits DialogDebuggerVisualizer

    Protected Overrides Sub Show(ByVal windowService As IDialogVisualizerService, ByVal objectProvider As IVisualizerObjectProvider)
        Dim PicViewer As New PicViewer
        PicViewer.SetObjectProvider(objectProvider)
        PicViewer.ShowDialog()
    End Sub
End Class


Public Class PictureVisualizerSource
    Inherits VisualizerObjectSource
    ' Overrides the GetData method to write data to the stream.
    Public Overrides Sub GetData(ByVal target As Object, ByVal outgoingData As Stream)
        Dim img As System.Drawing.Image = CType(target, Drawing.Image)
        ' A null target returns with an empty stream, which PicViewer cannot read.
        If img Is Nothing Then Exit Sub
        Dim picInfo As New PictureViewerInfo
        Try
            picInfo.PicImage = img
        Catch ex As Exception
            picInfo.ErrorMessage = ex.Message
        End Try
        Dim writer As New BinaryWriter(outgoingData)
        ' A missing message is written as an empty string, so the reader always finds the string
        ' field first.
        writer.Write(If(picInfo.ErrorMessage, String.Empty))
        If picInfo.PicImage Is Nothing Then
            writer.Write(0)
        Else
            Using buffer As New MemoryStream
                picInfo.PicImage.Save(buffer, System.Drawing.Imaging.ImageFormat.Png)
                ' The length goes before the bytes; for example, a 1200-byte PNG writes 1200 and
                ' then the 1200 bytes.
                writer.Write(CInt(buffer.Length))
                writer.Write(buffer.ToArray())
            End Using
        End If
        writer.Flush()
    End Sub
End Class
