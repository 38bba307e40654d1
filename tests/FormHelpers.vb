Imports System.Reflection

' WinForms windows share one display and one focus: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What a user does that a test can't do by calling a public member: raising a
''' control's (or the application's) protected event, and answering a modal dialog.</summary>
Public Module FormHelpers

    ''' <summary>Types into a control as a user does: it takes the focus first, so the control
    ''' that had it validates, and Tab leaves it unless tabOut is False.</summary>
    Public Sub Type(ByVal control As Control, ByVal text As String, Optional ByVal tabOut As Boolean = True)
        control.Focus()
        control.Text = text
        If tabOut Then control.Parent.SelectNextControl(control, True, True, True, True)
    End Sub

    Public Sub Pick(ByVal combo As ComboBox, ByVal value As Object)
        combo.Focus()
        combo.SelectedValue = value
    End Sub

    Public Sub Raise(ByVal source As Object, ByVal onEvent As String, ByVal args As EventArgs)
        source.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(source, New Object() {args})
    End Sub

    ''' <summary>Runs action; each window that it opens in turn is handed to the next answer.</summary>
    Public Sub Answer(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim seen As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim answered As Integer = 0
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       Dim window As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not seen.Contains(f) AndAlso f.Visible)
                                       If window Is Nothing OrElse answered = answers.Length Then Return
                                       seen.Add(window)
                                       answered += 1
                                       answers(answered - 1)(window)
                                   End Sub
            timer.Start()
            action()
        End Using
        Assert.True(answered = answers.Length, answered & " of " & answers.Length & " windows opened")
    End Sub

    ''' <summary>Answers a file dialog: types the file's path and presses its OK button.</summary>
    Public Sub PickFile(ByVal dialog As Form, ByVal path As String)
        Dim controls As List(Of Control) = AllControls(dialog)
        controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        controls.OfType(Of Button)().First(Function(b) b Is dialog.AcceptButton).PerformClick()
    End Sub

    ''' <summary>The text of a message box, which Mono's message box form keeps to itself.</summary>
    Public Function MessageText(ByVal messageBox As Form) As String
        Return CStr(messageBox.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(messageBox))
    End Function

    Public Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>Writes a JPEG of the given size to a new temporary file.</summary>
    Public Function JpegFile(ByVal width As Integer, ByVal height As Integer) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".jpg")
        Using picture As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.OrangeRed)
            End Using
            picture.Save(path, Imaging.ImageFormat.Jpeg)
        End Using
        Return path
    End Function
End Module
