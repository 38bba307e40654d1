' Stand-in for Microsoft.VisualStudio.DebuggerVisualizers, the assembly through which Visual
' Studio's debugger runs visualizers: the types that the visualizers use, and the host's part
' (VisualizerDevelopmentHost), which does what the debugger does with the object being debugged.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>The host's services to a visualizer.</summary>
Public Interface IDialogVisualizerService
End Interface

''' <summary>Hands the visualizer the data that the object source wrote.</summary>
Public Interface IVisualizerObjectProvider
    Function GetData() As Stream
End Interface

''' <summary>Runs beside the debugged object and writes what the visualizer is to show.</summary>
Public Class VisualizerObjectSource
    Public Overridable Sub GetData(ByVal target As Object, ByVal outgoingData As Stream)
        Call New BinaryFormatter().Serialize(outgoingData, target)
    End Sub
End Class

''' <summary>A visualizer that shows what its provider hands it.</summary>
Public MustInherit Class DialogDebuggerVisualizer
    Protected MustOverride Sub Show(ByVal windowService As IDialogVisualizerService, ByVal objectProvider As IVisualizerObjectProvider)

    Friend Sub ShowFor(ByVal windowService As IDialogVisualizerService, ByVal objectProvider As IVisualizerObjectProvider)
        Show(windowService, objectProvider)
    End Sub
End Class

''' <summary>The debugger's part: takes the object to show, has the object source write it into a
''' stream, and calls the visualizer's Show with a provider over that stream.</summary>
Public Class VisualizerDevelopmentHost
    Private ReadOnly _target As Object
    Private ReadOnly _visualizer As Type
    Private ReadOnly _objectSource As Type

    Public Sub New(ByVal objectToVisualize As Object, ByVal visualizer As Type, ByVal visualizerObjectSource As Type)
        _target = objectToVisualize
        _visualizer = visualizer
        _objectSource = visualizerObjectSource
    End Sub

    Public Sub ShowVisualizer()
        Dim data As New MemoryStream
        CType(Activator.CreateInstance(_objectSource), VisualizerObjectSource).GetData(_target, data)
        data.Position = 0
        CType(Activator.CreateInstance(_visualizer), DialogDebuggerVisualizer).ShowFor(New Service, New Provider(data))
    End Sub

    Private Class Service
        Implements IDialogVisualizerService
    End Class

    Private Class Provider
        Implements IVisualizerObjectProvider

        Private ReadOnly _data As Stream

        Public Sub New(ByVal data As Stream)
            _data = data
        End Sub

        Public Function GetData() As Stream Implements IVisualizerObjectProvider.GetData
            Return _data
        End Function
    End Class
End Class
