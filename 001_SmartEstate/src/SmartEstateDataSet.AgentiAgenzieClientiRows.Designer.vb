Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TipoOffertaImmobileDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TipoOffertaImmobileRowDeleting(Me, New TipoOffertaImmobileRowChangeEvent(CType(e.Row,TipoOffertaImmobileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTipoOffertaImmobileRow(ByVal row As TipoOffertaImmobileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SmartEstateDataSet = New SmartEstateDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TipoOffertaImmobileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AgentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgenti As AgentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgenti = CType(Me.Table,AgentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgente() As Integer
            Get
                Return CType(Me(Me.tableAgenti.IdAgenteColumn),Integer)
            End Get
            Set
                Me(Me.tableAgenti.IdAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Return CType(Me(Me.tableAgenti.CAPColumn),String)
            End Get
            Set
                Me(Me.tableAgenti.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgenzia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.IdAgenziaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdAgenzia' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.IdAgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.TelefonoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoNumero' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.TelefonoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoPrefisso() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.TelefonoPrefissoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoPrefisso' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.TelefonoPrefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cognome' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.CognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenti.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenti.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgenzieRow() As AgenzieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Agenti__IdAgenzi__117F9D94")),AgenzieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Agenti__IdAgenzi__117F9D94"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAgenti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableAgenti.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdAgenziaNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.IdAgenziaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdAgenziaNull()
            Me(Me.tableAgenti.IdAgenziaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.TelefonoNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNumeroNull()
            Me(Me.tableAgenti.TelefonoNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeNull()
            Me(Me.tableAgenti.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.TelefonoPrefissoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoPrefissoNull()
            Me(Me.tableAgenti.TelefonoPrefissoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.CognomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCognomeNull()
            Me(Me.tableAgenti.CognomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableAgenti.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__IdAge__1B0907CE")),PreventiviRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AgenzieRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgenzie As AgenzieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgenzie = CType(Me.Table,AgenzieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgenzia() As Integer
            Get
                Return CType(Me(Me.tableAgenzie.IdAgenziaColumn),Integer)
            End Get
            Set
                Me(Me.tableAgenzie.IdAgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.RagioneSocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartitaIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.PartitaIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaIVA' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.PartitaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.TelefonoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoNumero' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.TelefonoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonoPrefisso() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.TelefonoPrefissoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoPrefisso' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.TelefonoPrefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxPrefisso() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.FaxPrefissoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxPrefisso' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.FaxPrefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.FaxNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNumero' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.FaxNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndirizzoWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.IndirizzoWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndirizzoWeb' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.IndirizzoWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgenzie.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Agenzie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgenzie.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSocialeNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.RagioneSocialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSocialeNull()
            Me(Me.tableAgenzie.RagioneSocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAgenzie.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableAgenzie.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableAgenzie.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartitaIVANull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.PartitaIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartitaIVANull()
            Me(Me.tableAgenzie.PartitaIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.TelefonoNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNumeroNull()
            Me(Me.tableAgenzie.TelefonoNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.TelefonoPrefissoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoPrefissoNull()
            Me(Me.tableAgenzie.TelefonoPrefissoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.FaxPrefissoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxPrefissoNull()
            Me(Me.tableAgenzie.FaxPrefissoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNumeroNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.FaxNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNumeroNull()
            Me(Me.tableAgenzie.FaxNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoWebNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.IndirizzoWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoWebNull()
            Me(Me.tableAgenzie.IndirizzoWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableAgenzie.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableAgenzie.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAgentiRows() As AgentiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Agenti__IdAgenzi__117F9D94")),AgentiRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClientiRows() As ClientiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Clienti__IdAgenz__1273C1CD")),ClientiRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetImmobiliRows() As ImmobiliRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK__Immobili__IdAgen__164452B1")),ImmobiliRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        Private tableClienti As ClientiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClienti = CType(Me.Table,ClientiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdCliente() As Integer
            Get
                Return CType(Me(Me.tableClienti.IdClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableClienti.IdClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdAgenzia() As Integer
            Get
                Return CType(Me(Me.tableClienti.IdAgenziaColumn),Integer)
            End Get
            Set
                Me(Me.tableClienti.IdAgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cognome' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.CognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti.IndirizzoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
