Namespace GaugeEditBox

    ''' <summary>
    ''' An editable rating gauge: shows Value within Min..Max as a filled bar; a click or a drag
    ''' with the left button sets Value from the pointer's position.
    ''' </summary>
    Public Class GaugeControl
        Inherits UserControl

        Private _min As Integer = 0
        Private _max As Integer = 10
        Private _value As Integer = 0

        ' Raised when Value changes, so that a binding on Value writes it back to its row.
        Public Event ValueChanged As EventHandler

        Public Sub New()
            Me.DoubleBuffered = True
            AddHandler Me.DataBindings.CollectionChanged, AddressOf BindingAdded
        End Sub

        ' A row without a rating shows the gauge at its start: Value is an Integer, which a null
        ' can't become.
        Private Sub BindingAdded(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If e.Action = System.ComponentModel.CollectionChangeAction.Add Then CType(e.Element, Binding).NullValue = _min
        End Sub

        Public Property Min() As Integer
            Get
                Return _min
            End Get
            Set(ByVal value As Integer)
                _min = value
                Me.Value = _value
                Me.Invalidate()
            End Set
        End Property

        Public Property Max() As Integer
            Get
                Return _max
            End Get
            Set(ByVal value As Integer)
                _max = value
                Me.Value = _value
                Me.Invalidate()
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(_min, Math.Min(_max, value))
                If value <> _value Then
                    _value = value
                    Me.Invalidate()
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then SetFrom(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then SetFrom(e.X)
        End Sub

        ' Sets Value from a point of the bar and writes it to the bound row at once, as the user's
        ' edit: a gauge that never takes the focus is never validated.
        Private Sub SetFrom(ByVal x As Integer)
            If Me.ClientSize.Width > 0 Then Me.Value = _min + CInt(Math.Round(x * (_max - _min) / Me.ClientSize.Width))
            For Each link As Binding In Me.DataBindings
                link.WriteValue()
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As Rectangle = Me.ClientRectangle
            area.Width -= 1
            area.Height -= 1
            If _max > _min Then
                Dim filled As Integer = CInt(area.Width * (_value - _min) / (_max - _min))
                e.Graphics.FillRectangle(Brushes.SteelBlue, area.X, area.Y, filled, area.Height)
            End If
            e.Graphics.DrawRectangle(Pens.Gray, area)
            TextRenderer.DrawText(e.Graphics, _value.ToString(), Me.Font, Me.ClientRectangle, Me.ForeColor)
        End Sub
    End Class

End Namespace
