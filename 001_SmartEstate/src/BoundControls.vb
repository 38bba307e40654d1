' Mono's WinForms data binding falls short of .NET's in ways that these windows meet:
' ContainerControl.Validate does nothing and CurrencyManager.EndCurrentEdit pulls no values from the
' controls, so what is typed in the focused box, or set in code, would not reach its row when Save
' is pressed; BindingSource.AddNew leaves the position where it was, so a new row would not be the
' one shown; a null column bound to an Image or a DateTime throws instead of showing nothing, and one
' bound to a Tag gives it DBNull, not Nothing, which no name can be copied from; a
' DataGridView that lets the user add rows adds one to its list as soon as it takes the focus, and
' shows it; a BindingSource whose DataMember is a relation of the BindingSource it reads loses that
' DataMember while the form is made; and an empty box bound to a number can't be parsed, so the
' focus can't leave it. Each window's Validate writes the focused control's values, its binding
' source moves to the row just added, such bindings get a value to show for null, Immobili's grids,
' which only list rows, add none, its quotes follow their relation, and its empty boxes stand for
' null.
Module BoundControls

    ''' <summary>What Validate does on .NET: writes the focused control's values into their rows;
    ''' False when one can't be written.</summary>
    Public Function WriteBindings(ByVal focused As Control) As Boolean
        If focused Is Nothing Then Return True
        Dim written As Boolean = True
        For Each link As Binding In focused.DataBindings
            written = Write(link) AndAlso written
        Next
        Return written
    End Function

    ''' <summary>What EndEdit does on .NET: writes every control of parent bound to source into its
    ''' row; a hidden control, which Mono never binds, straight into the current row.</summary>
    Public Sub WriteBindings(ByVal parent As Control, ByVal source As BindingSource)
        For Each child As Control In parent.Controls
            For Each link As Binding In child.DataBindings
                If link.DataSource IsNot source Then Continue For
                If link.IsBinding Then
                    Write(link)
                ElseIf Not child.Visible AndAlso source.Current IsNot Nothing Then
                    CType(source.Current, DataRowView)(link.BindingMemberInfo.BindingField) = CallByName(child, link.PropertyName, CallType.Get)
                End If
            Next
            WriteBindings(child, source)
        Next
    End Sub

    ' A value that doesn't parse is left out, as .NET does for a binding with formatting enabled.
    Private Function Write(ByVal link As Binding) As Boolean
        If Not link.IsBinding Then Return True
        Try
            link.WriteValue()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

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
        Me.PreventiviBindingSource.DataMember = "FK__Preventivi"
        EmptyMeansNull(Me)
        MyBase.OnLoad(e)
    End Sub

    ' The quotes' grid bound its columns while its binding source read the wrong list: once the
    ' window is made, it binds them again.
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        Me.PreventiviDataGridView.DataSource = Nothing
        Me.PreventiviDataGridView.DataSource = Me.PreventiviBindingSource
        MyBase.OnShown(e)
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
        For Each box As TextBox In {Me.AgenteTextBox, Me.NomeTextBox, Me.CognomeTextBox, Me.DescrizioneTextBox}
            box.DataBindings("Tag").NullValue = String.Empty
        Next
        MyBase.OnLoad(e)
    End Sub

    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me.ActiveControl)
    End Function

    Private Sub PreventiviBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PreventiviBindingSource.ListChanged
        FollowNewRow(Me.PreventiviBindingSource, e)
    End Sub
End Class
