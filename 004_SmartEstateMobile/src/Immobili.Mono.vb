' Under Mono an empty box bound to a number holds the focus and keeps the window from closing (see
' EmptyNumbers.vb): here it stands for null, as on the device.
Partial Class Immobili
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        EmptyMeansNull(Me)
        MyBase.OnLoad(e)
    End Sub
End Class
