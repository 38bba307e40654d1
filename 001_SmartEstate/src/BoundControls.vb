' Mono's WinForms data binding falls short of .NET's in ways that these windows meet:
' ContainerControl.Validate does nothing and CurrencyManager.EndCurrentEdit pulls no values from the
' controls, so what is typed in the focused box, or set in code, would not reach its row when Save
' is pressed; BindingSource.AddNew leaves the position where it was, so a new row would not be the
' one shown; a null column bound to an Image or a DateTime throws instead of showing nothing; and a
' DataGridView that lets the user add rows adds one to its list as soon as it takes the focus, and
' shows it. Each window's Validate writes the focused control's values, its binding source moves to
' the row just added, such bindings get a value to show for null, and Immobili's grids, which only
' list rows, add none.
Module BoundControls

    ''' <summary>What Validate does on .NET: writes the focused control's values into their rows;
    ''' False when one can't be written.</summary>
    Public Function WriteBindings(ByVal focused As Control) As Boolean
        If focused Is Nothing Then Return True
        Try
            For Each link As Binding In focused.DataBindings
                If link.IsBinding Then link.WriteValue()
            Next
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>What EndEdit does on .NET: writes every control of parent bound to source into its
    ''' row.</summary>
    Public Sub WriteBindings(ByVal parent As Control, ByVal source As Object)
        For Each child As Control In parent.Controls
            For Each link As Binding In child.DataBindings
                If link.IsBinding AndAlso link.DataSource Is source Then link.WriteValue()
            Next
            WriteBindings(child, source)
        Next
    End Sub

    ''' <summary>Moves source to a row that AddNew has just added to it.</summary>
    Public Sub FollowNewRow(ByVal source As BindingSource, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex < source.Count AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then
            source.Position = e.NewIndex
        End If
    End Sub

End Module

Partial Class Agenti
    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me.ActiveControl)
    End Function

    Private Sub AgentiBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles AgentiBindingSource.ListChanged
        FollowNewRow(Me.AgentiBindingSource, e)
    End Sub
End Class

Partial Class Clienti
    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me.ActiveControl)
    End Function

    Private Sub ClientiBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ClientiBindingSource.ListChanged
        FollowNewRow(Me.ClientiBindingSource, e)
    End Sub
End Class

Partial Class Immobili
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.FotoPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Me.ImmobiliDataGridView.AllowUserToAddRows = False
        Me.PreventiviDataGridView.AllowUserToAddRows = False
        MyBase.OnLoad(e)
    End Sub

    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me.ActiveControl)
    End Function

    Private Sub ImmobiliBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ImmobiliBindingSource.ListChanged
        FollowNewRow(Me.ImmobiliBindingSource, e)
    End Sub
End Class

Partial Class Preventivi
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.AppuntamentoDateTimePicker.DataBindings("Value").NullValue = Me.AppuntamentoDateTimePicker.Value
        MyBase.OnLoad(e)
    End Sub

    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me.ActiveControl)
    End Function

    Private Sub PreventiviBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PreventiviBindingSource.ListChanged
        FollowNewRow(Me.PreventiviBindingSource, e)
    End Sub
End Class
