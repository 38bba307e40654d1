Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PreventiviRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PreventiviRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PreventiviRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PreventiviRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipoImmobileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TipoImmobileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TipoImmobileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TipoImmobileRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipoOffertaImmobileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TipoOffertaImmobileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TipoOffertaImmobileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TipoOffertaImmobileRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub AgentiRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentiRowChangeEvent)
    
    Public Delegate Sub AgenzieRowChangeEventHandler(ByVal sender As Object, ByVal e As AgenzieRowChangeEvent)
    
    Public Delegate Sub ClientiRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientiRowChangeEvent)
    
    Public Delegate Sub ContrattiRowChangeEventHandler(ByVal sender As Object, ByVal e As ContrattiRowChangeEvent)
    
    Public Delegate Sub ImmobiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ImmobiliRowChangeEvent)
    
    Public Delegate Sub OfferteRowChangeEventHandler(ByVal sender As Object, ByVal e As OfferteRowChangeEvent)
    
    Public Delegate Sub PreventiviRowChangeEventHandler(ByVal sender As Object, ByVal e As PreventiviRowChangeEvent)
    
    Public Delegate Sub TipoImmobileRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoImmobileRowChangeEvent)
    
    Public Delegate Sub TipoOffertaImmobileRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoOffertaImmobileRowChangeEvent)
End Class
