' Does the debugger's part on an image file: shows it through PictureVisualizer, or, with the word
' "funny" after it, through FunnyVisualizer.
' Usage: mono DorrezoVisualizerExample.exe IMAGE-FILE [funny]
Imports Microsoft.VisualStudio.DebuggerVisualizers

Module Example
    Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: DorrezoVisualizerExample IMAGE-FILE [funny]")
            Environment.Exit(2)
        End If
        Dim picture As System.Drawing.Image = System.Drawing.Image.FromFile(args(0))
        If args.Length > 1 AndAlso args(1) = "funny" Then
            Call New VisualizerDevelopmentHost(picture, GetType(FunnyVisualizer), GetType(FunnyVisualizerSource)).ShowVisualizer()
        Else
            Call New VisualizerDevelopmentHost(picture, GetType(PictureVisualizer), GetType(PictureVisualizerSource)).ShowVisualizer()
        End If
    End Sub
End Module
