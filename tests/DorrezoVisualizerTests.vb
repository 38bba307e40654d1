Imports Dorrezo.Visualizer
Imports Microsoft.VisualStudio.DebuggerVisualizers

''' <summary>The visualizers as the debugger runs them, through the stand-in host.</summary>
Public Class DorrezoVisualizerTests

    ''' <summary>The visualizer and its source whose type names end in name, as the assembly's
    ''' DebuggerVisualizer attributes offer them to the debugger for target.</summary>
    Private Shared Function Offered(ByVal target As Object, ByVal name As String) As Type()
        ' Single throws when no attribute matches, or when more than one does, so a test fails if
        ' its visualizer is not registered or is registered twice for the same target. Attributes
        ' whose Target is Nothing are skipped, so only registrations that give the target as a
        ' Type are found.
        Dim assembly As Reflection.Assembly = GetType(PictureVisualizer).Assembly
        Dim attribute As DebuggerVisualizerAttribute = assembly.GetCustomAttributes(GetType(DebuggerVisualizerAttribute), False).Cast(Of DebuggerVisualizerAttribute)().
            Single(Function(a) a.Target IsNot Nothing AndAlso a.Target.IsInstanceOfType(target) AndAlso a.VisualizerTypeName.EndsWith(name))
        ' Passing True makes a missing type throw rather than return Nothing; callers rely on
        ' index 0 being the visualizer and index 1 its object source.
        Return {assembly.GetType(attribute.VisualizerTypeName, True), assembly.GetType(attribute.VisualizerObjectSourceTypeName, True)}
    End Function

    <Fact>
    Public Sub PictureVisualizerShowsTheImagesPixelsInPicViewer()
        ' A 3 by 2 image with two different corner colours checks both size and orientation: a
        ' transposed copy would be 2 by 3, and a flipped one would move the red and blue pixels.
        Dim picture As New Bitmap(3, 2)
        picture.SetPixel(0, 0, Color.Red)
        picture.SetPixel(2, 1, Color.Blue)
        Dim shown As Bitmap = Nothing
        Dim visualizer As Type() = Offered(picture, ".PictureVisualizer")
        Answer(Sub() Call New VisualizerDevelopmentHost(picture, visualizer(0), visualizer(1)).ShowVisualizer(),
               Sub(viewer)
                   ' The image is copied before the viewer closes, so the assertions read a bitmap
                   ' the test owns.
                   shown = New Bitmap(CType(viewer, PicViewer).pic.Image)
                   viewer.Close()
               End Sub)

        Assert.Equal(New Size(3, 2), shown.Size)
        Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), shown.GetPixel(2, 1).ToArgb())
    End Sub

    <Fact>
    Public Sub NullTargetWritesNothingAndTheViewerShowsTheReadError()
        Dim said As String = Nothing
        Dim empty As Boolean
        ' With a Nothing target the test expects two windows in order: first a message box
        ' carrying the read error, then the viewer with no image. Answer fails the test unless
        ' both appear.
        Answer(Sub() Call New VisualizerDevelopmentHost(Nothing, GetType(PictureVisualizer), GetType(PictureVisualizerSource)).ShowVisualizer(),
               Sub(box)
                   said = MessageText(box)
                   box.Close()
               End Sub,
               Sub(viewer)
                   empty = CType(viewer, PicViewer).pic.Image Is Nothing
                   viewer.Close()
               End Sub)

        Assert.Contains("end of the stream", said)
        Assert.True(empty)
    End Sub

    <Fact>
    Public Sub PicViewerOpacityFollowsTheMouse()
        Using viewer As New PicViewer
            viewer.Show()
            ' The assertions compare to two decimal places. The viewer starts at 0.2, goes to 0.5
            ' when the mouse enters the picture and to 1.0 on hover, and returns to 0.2 when the
            ' mouse leaves.
            Assert.Equal(0.2, viewer.Opacity, 2)
            Raise(viewer.pic, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(0.5, viewer.Opacity, 2)
            Raise(viewer.pic, "OnMouseHover", EventArgs.Empty)
            Assert.Equal(1.0, viewer.Opacity, 2)
            ' Leave is raised on the form itself, not on the picture control, and the opacity
            ' still drops back to 0.2.
            Raise(viewer, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(0.2, viewer.Opacity, 2)
        End Using
    End Sub

    ''' <summary>Runs FunnyVisualizer with PATH holding only folder.</summary>
    Private Shared Sub RunFunny(ByVal folder As String)
        ' The Finally block restores PATH even if the visualizer throws, so later tests don't run
        ' with a one-folder PATH.
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder)
        Try
            Dim picture As New Bitmap(1, 1)
            Dim visualizer As Type() = Offered(picture, ".FunnyVisualizer")
            Call New VisualizerDevelopmentHost(picture, visualizer(0), visualizer(1)).ShowVisualizer()
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub FunnyVisualizerStartsSolFromThePath()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim started As String = IO.Path.Combine(folder, "started")
        ' PATH will hold only this folder, so the script calls touch by its full path. The marker
        ' file it creates is the only sign that sol was started.
        IO.File.WriteAllText(IO.Path.Combine(folder, "sol"), "#!/bin/sh" & vbLf & "/usr/bin/touch '" & started & "'" & vbLf)
        ' A freshly written file is not executable, and without chmod the start would fail the way
        ' the empty-folder test expects.
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "sol")).WaitForExit()

        RunFunny(folder)

        ' The script runs in its own process, so the marker is polled every 100 ms for up to 10
        ' seconds instead of being checked once.
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        While Not IO.File.Exists(started) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.True(IO.File.Exists(started))
    End Sub

    <Fact>
    Public Sub FunnyVisualizerShowsWhySolCantStart()
        Dim said As String = Nothing
        ' With PATH naming an empty folder, nothing called sol can be found. The test only
        ' requires a message box with some non-empty text, not particular wording.
        Dim empty As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Answer(Sub() RunFunny(empty), Sub(box)
                                                           said = MessageText(box)
                                                           box.Close()
                                                       End Sub)
        Assert.False(String.IsNullOrEmpty(said))
    End Sub
End Class
