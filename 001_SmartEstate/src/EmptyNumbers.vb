' Mono's WinForms data binding can't parse an empty box bound to a number, so the focus can't leave
' the box and the window can't close; .NET's formatting reads it as null. SmartEstateMobile, which
' runs on Mono too, shares this file.
Module EmptyNumbers

    ''' <summary>Lets an empty box bound to a number stand for null, as .NET's formatting does.</summary>
    Public Sub EmptyMeansNull(ByVal parent As Control)
        For Each child As Control In parent.Controls
            For Each link As Binding In child.DataBindings
                AddHandler link.Parse, AddressOf ParseEmpty
            Next
            EmptyMeansNull(child)
        Next
    End Sub

    Private Sub ParseEmpty(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String AndAlso CStr(e.Value).Length = 0 AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

End Module
