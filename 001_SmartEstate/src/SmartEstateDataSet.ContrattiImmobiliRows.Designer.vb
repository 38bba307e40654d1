Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoPrefisso() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.TelefonoPrefissoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoPrefisso' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.TelefonoPrefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.TelefonoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoNumero' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.TelefonoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgenzieRow() As AgenzieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Clienti__IdAgenz__1273C1CD")),AgenzieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Clienti__IdAgenz__1273C1CD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeNull()
            Me(Me.tableClienti.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CognomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCognomeNull()
            Me(Me.tableClienti.CognomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableClienti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableClienti.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableClienti.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.TelefonoPrefissoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoPrefissoNull()
            Me(Me.tableClienti.TelefonoPrefissoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableClienti.TelefonoNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNumeroNull()
            Me(Me.tableClienti.TelefonoNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__IdCli__1920BF5C")),PreventiviRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContrattiRow
        Inherits Global.System.Data.DataRow
        
        Private tableContratti As ContrattiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContratti = CType(Me.Table,ContrattiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdContratto() As Integer
            Get
                Return CType(Me(Me.tableContratti.IdContrattoColumn),Integer)
            End Get
            Set
                Me(Me.tableContratti.IdContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdTrattativa() As Integer
            Get
                Return CType(Me(Me.tableContratti.IdTrattativaColumn),Integer)
            End Get
            Set
                Me(Me.tableContratti.IdTrattativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoOffertaImmobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableContratti.CodiceTipoOffertaImmobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoOffertaImmobile' in table 'Contratti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContratti.CodiceTipoOffertaImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContrattoDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableContratti.ContrattoDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContrattoDoc' in table 'Contratti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContratti.ContrattoDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataContratto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContratti.DataContrattoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataContratto' in table 'Contratti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContratti.DataContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOffertaImmobileRow() As TipoOffertaImmobileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Contratti__Codic__1367E606")),TipoOffertaImmobileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Contratti__Codic__1367E606"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceTipoOffertaImmobileNull() As Boolean
            Return Me.IsNull(Me.tableContratti.CodiceTipoOffertaImmobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceTipoOffertaImmobileNull()
            Me(Me.tableContratti.CodiceTipoOffertaImmobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContrattoDocNull() As Boolean
            Return Me.IsNull(Me.tableContratti.ContrattoDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContrattoDocNull()
            Me(Me.tableContratti.ContrattoDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataContrattoNull() As Boolean
            Return Me.IsNull(Me.tableContratti.DataContrattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataContrattoNull()
            Me(Me.tableContratti.DataContrattoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ImmobiliRow
        Inherits Global.System.Data.DataRow
        
        Private tableImmobili As ImmobiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImmobili = CType(Me.Table,ImmobiliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdImmobile() As Integer
            Get
                Return CType(Me(Me.tableImmobili.IdImmobileColumn),Integer)
            End Get
            Set
                Me(Me.tableImmobili.IdImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgenzia() As Integer
            Get
                Return CType(Me(Me.tableImmobili.IdAgenziaColumn),Integer)
            End Get
            Set
                Me(Me.tableImmobili.IdAgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceImmobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.CodiceImmobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceImmobile' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.CodiceImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceTipoImmobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.CodiceTipoImmobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoImmobile' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.CodiceTipoImmobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiferimentoInterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.RiferimentoInternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiferimentoInterno' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.RiferimentoInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneLunga() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.DescrizioneLungaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneLunga' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.DescrizioneLungaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneBreve() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.DescrizioneBreveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneBreve' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.DescrizioneBreveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dimensione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.DimensioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dimensione' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.DimensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zona() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.ZonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zona' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.ZonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.FotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Foto' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.FotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planimetria() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.PlanimetriaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Planimetria' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.PlanimetriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.PrezzoMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezzoMin' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.PrezzoMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.PrezzoMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezzoMax' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.PrezzoMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeseCondominiali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.SpeseCondominialiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeseCondominiali' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.SpeseCondominialiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valutazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.ValutazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valutazione' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.ValutazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysTimestamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableImmobili.SysTimestampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysTimestamp' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmobili.SysTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoImmobileRow() As TipoImmobileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Immobili__Codice__15502E78")),TipoImmobileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Immobili__Codice__15502E78"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgenzieRow() As AgenzieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Immobili__IdAgen__164452B1")),AgenzieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Immobili__IdAgen__164452B1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceImmobileNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CodiceImmobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceImmobileNull()
            Me(Me.tableImmobili.CodiceImmobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceTipoImmobileNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CodiceTipoImmobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceTipoImmobileNull()
            Me(Me.tableImmobili.CodiceTipoImmobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiferimentoInternoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.RiferimentoInternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiferimentoInternoNull()
            Me(Me.tableImmobili.RiferimentoInternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneLungaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DescrizioneLungaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneLungaNull()
            Me(Me.tableImmobili.DescrizioneLungaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneBreveNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DescrizioneBreveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneBreveNull()
            Me(Me.tableImmobili.DescrizioneBreveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDimensioneNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DimensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDimensioneNull()
            Me(Me.tableImmobili.DimensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableImmobili.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableImmobili.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.ZonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaNull()
            Me(Me.tableImmobili.ZonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableImmobili.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.FotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoNull()
            Me(Me.tableImmobili.FotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlanimetriaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PlanimetriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlanimetriaNull()
            Me(Me.tableImmobili.PlanimetriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoMinNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PrezzoMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoMinNull()
            Me(Me.tableImmobili.PrezzoMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoMaxNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PrezzoMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoMaxNull()
            Me(Me.tableImmobili.PrezzoMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeseCondominialiNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.SpeseCondominialiColumn)
        End Function
        
    End Class
    
End Class
