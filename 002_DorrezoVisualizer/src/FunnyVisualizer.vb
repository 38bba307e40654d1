' Registers a debugger visualizer for images whose debugger-side Show only passes the object
' provider to FunnyLauncher and never opens a dialog.
Imports System.IO


Imports Microsoft.VisualStudio.DebuggerVisualizers

<Assembly: System.Diagnostics.DebuggerVisualizer("Dorrezo.Visualizer.FunnyVisualizer", "Dorrezo.Visualizer.FunnyVisualizerSource", Target:=GetType(System.Drawing.Image))>
Public Class FunnyVisualizer
    Inherits DialogDebuggerVisualizer

    Protected Overrides Sub Show(ByVal windowService As IDialogVisualizerService, ByVal objectProvider As IVisualizerObjectProvider)
        Dim vis As New FunnyLauncher
        vis.SetObjectProvider(objectProvider)
    End Sub
End Class


Public Class FunnyVisualizerSource
    Inherits VisualizerObjectSource
    ''' <summary>
    ''' Writes nothing to the stream, so no image data is sent, and FunnyLauncher never reads any.
    ''' </summary>
    Public Overrides Sub GetData(ByVal target As Object, ByVal outgoingData As Stream)

    End Sub
End Class
