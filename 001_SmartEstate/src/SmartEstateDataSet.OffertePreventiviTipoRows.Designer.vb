Option Strict Off
Option Explicit On

Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImmobiliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeseCondominialiNull()
            Me(Me.tableImmobili.SpeseCondominialiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValutazioneNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.ValutazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValutazioneNull()
            Me(Me.tableImmobili.ValutazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysTimestampNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.SysTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysTimestampNull()
            Me(Me.tableImmobili.SysTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Preventivi")),PreventiviRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OfferteRow
        Inherits Global.System.Data.DataRow
        
        Private tableOfferte As OfferteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOfferte = CType(Me.Table,OfferteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdOfferta() As Integer
            Get
                Return CType(Me(Me.tableOfferte.IdOffertaColumn),Integer)
            End Get
            Set
                Me(Me.tableOfferte.IdOffertaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPreventivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.IdPreventivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPreventivo' in table 'Offerte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.IdPreventivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertaDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OffertaDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OffertaDoc' in table 'Offerte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OffertaDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoOffertaImmobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.CodiceTipoOffertaImmobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoOffertaImmobile' in table 'Offerte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.CodiceTipoOffertaImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOffertaImmobileRow() As TipoOffertaImmobileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Offerte__CodiceT__173876EA")),TipoOffertaImmobileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Offerte__CodiceT__173876EA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreventiviRow() As PreventiviRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Offerte__IdPreve__182C9B23")),PreventiviRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Offerte__IdPreve__182C9B23"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPreventivoNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.IdPreventivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPreventivoNull()
            Me(Me.tableOfferte.IdPreventivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffertaDocNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OffertaDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffertaDocNull()
            Me(Me.tableOfferte.OffertaDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceTipoOffertaImmobileNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.CodiceTipoOffertaImmobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceTipoOffertaImmobileNull()
            Me(Me.tableOfferte.CodiceTipoOffertaImmobileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PreventiviRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreventivi As PreventiviDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreventivi = CType(Me.Table,PreventiviDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPreventivo() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdPreventivoColumn),Integer)
            End Get
            Set
                Me(Me.tablePreventivi.IdPreventivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdCliente() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdClienteColumn),Integer)
            End Get
            Set
                Me(Me.tablePreventivi.IdClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdImmobile() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdImmobileColumn),Integer)
            End Get
            Set
                Me(Me.tablePreventivi.IdImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgente() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdAgenteColumn),Integer)
            End Get
            Set
                Me(Me.tablePreventivi.IdAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Appuntamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.AppuntamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Appuntamento' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.AppuntamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreventivoDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.PreventivoDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreventivoDoc' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.PreventivoDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoOffertaImmobile() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoOffertaImmobile' in table 'Preventivi' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysTimestamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.SysTimestampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysTimestamp' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.SysTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agente' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cognome' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.CognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreventivi.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreventivi.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOffertaImmobileRow() As TipoOffertaImmobileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__Codic__117F9D94")),TipoOffertaImmobileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__Codic__117F9D94"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgentiRow() As AgentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__IdAge__1B0907CE")),AgentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__IdAge__1B0907CE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientiRow() As ClientiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__IdCli__1920BF5C")),ClientiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__IdCli__1920BF5C"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImmobiliRow() As ImmobiliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventivi")),ImmobiliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventivi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppuntamentoNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.AppuntamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppuntamentoNull()
            Me(Me.tablePreventivi.AppuntamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreventivoDocNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.PreventivoDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreventivoDocNull()
            Me(Me.tablePreventivi.PreventivoDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceTipoOffertaImmobileNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceTipoOffertaImmobileNull()
            Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysTimestampNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.SysTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysTimestampNull()
            Me(Me.tablePreventivi.SysTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenteNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.AgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenteNull()
            Me(Me.tablePreventivi.AgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeNull()
            Me(Me.tablePreventivi.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.CognomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCognomeNull()
            Me(Me.tablePreventivi.CognomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tablePreventivi.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOfferteRows() As OfferteRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Offerte__IdPreve__182C9B23")),OfferteRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TipoImmobileRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoImmobile As TipoImmobileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoImmobile = CType(Me.Table,TipoImmobileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoImmobile() As String
            Get
                Return CType(Me(Me.tableTipoImmobile.CodiceTipoImmobileColumn),String)
            End Get
            Set
                Me(Me.tableTipoImmobile.CodiceTipoImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoImmobile.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'TipoImmobile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoImmobile.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysTimestamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTipoImmobile.SysTimestampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysTimestamp' in table 'TipoImmobile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoImmobile.SysTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTipoImmobile.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTipoImmobile.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysTimestampNull() As Boolean
            Return Me.IsNull(Me.tableTipoImmobile.SysTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysTimestampNull()
            Me(Me.tableTipoImmobile.SysTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetImmobiliRows() As ImmobiliRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Immobili__Codice__15502E78")),ImmobiliRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TipoOffertaImmobileRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoOffertaImmobile As TipoOffertaImmobileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoOffertaImmobile = CType(Me.Table,TipoOffertaImmobileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoOffertaImmobile() As String
            Get
                Return CType(Me(Me.tableTipoOffertaImmobile.CodiceTipoOffertaImmobileColumn),String)
            End Get
            Set
                Me(Me.tableTipoOffertaImmobile.CodiceTipoOffertaImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoOffertaImmobile.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'TipoOffertaImmobile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoOffertaImmobile.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTipoOffertaImmobile.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTipoOffertaImmobile.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContrattiRows() As ContrattiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Contratti__Codic__1367E606")),ContrattiRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOfferteRows() As OfferteRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Offerte__CodiceT__173876EA")),OfferteRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__Codic__117F9D94")),PreventiviRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AgentiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AgentiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AgentiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AgentiRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AgenzieRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AgenzieRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AgenzieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AgenzieRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClientiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClientiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClientiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClientiRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContrattiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContrattiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContrattiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContrattiRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ImmobiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImmobiliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ImmobiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ImmobiliRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OfferteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OfferteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OfferteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OfferteRow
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
End Class
