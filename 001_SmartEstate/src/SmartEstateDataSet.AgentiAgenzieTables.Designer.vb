Option Strict Off
Option Explicit On

Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoPrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoPrefisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgentiRow
            Get
                Return CType(Me.Rows(index),AgentiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAgentiRow(ByVal row As AgentiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAgentiRow(ByVal Indirizzo As String, ByVal CAP As String, ByVal Citta As String, ByVal parentAgenzieRowByFK__Agenti__IdAgenzi__117F9D94 As AgenzieRow, ByVal TelefonoNumero As String, ByVal Nome As String, ByVal TelefonoPrefisso As String, ByVal Cognome As String, ByVal Email As String) As AgentiRow
            Dim rowAgentiRow As AgentiRow = CType(Me.NewRow,AgentiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Indirizzo, CAP, Citta, parentAgenzieRowByFK__Agenti__IdAgenzi__117F9D94(0), TelefonoNumero, Nome, TelefonoPrefisso, Cognome, Email}
            rowAgentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAgentiRow)
            Return rowAgentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdAgente(ByVal IdAgente As Integer) As AgentiRow
            Return CType(Me.Rows.Find(New Object() {IdAgente}),AgentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgentiDataTable = CType(MyBase.Clone,AgentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgentiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnIdAgenzia = MyBase.Columns("IdAgenzia")
            Me.columnTelefonoNumero = MyBase.Columns("TelefonoNumero")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnTelefonoPrefisso = MyBase.Columns("TelefonoPrefisso")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnIdAgenzia = New Global.System.Data.DataColumn("IdAgenzia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgenzia)
            Me.columnTelefonoNumero = New Global.System.Data.DataColumn("TelefonoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoNumero)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnTelefonoPrefisso = New Global.System.Data.DataColumn("TelefonoPrefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoPrefisso)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAgente}, true))
            Me.columnIdAgente.AutoIncrement = true
            Me.columnIdAgente.AllowDBNull = false
            Me.columnIdAgente.ReadOnly = true
            Me.columnIdAgente.Unique = true
            Me.columnIndirizzo.MaxLength = 200
            Me.columnCAP.AllowDBNull = false
            Me.columnCAP.MaxLength = 5
            Me.columnCitta.MaxLength = 200
            Me.columnTelefonoNumero.MaxLength = 200
            Me.columnNome.MaxLength = 200
            Me.columnTelefonoPrefisso.MaxLength = 200
            Me.columnCognome.MaxLength = 200
            Me.columnEmail.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAgentiRow() As AgentiRow
            Return CType(Me.NewRow,AgentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgentiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AgentiRowChangedEvent) Is Nothing) Then
                RaiseEvent AgentiRowChanged(Me, New AgentiRowChangeEvent(CType(e.Row,AgentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AgentiRowChangingEvent) Is Nothing) Then
                RaiseEvent AgentiRowChanging(Me, New AgentiRowChangeEvent(CType(e.Row,AgentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AgentiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AgentiRowDeleted(Me, New AgentiRowChangeEvent(CType(e.Row,AgentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AgentiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AgentiRowDeleting(Me, New AgentiRowChangeEvent(CType(e.Row,AgentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAgentiRow(ByVal row As AgentiRow)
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
            attribute2.FixedValue = "AgentiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AgenzieDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIdAgenzia As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnPartitaIVA As Global.System.Data.DataColumn
        
        Private columnTelefonoNumero As Global.System.Data.DataColumn
        
        Private columnTelefonoPrefisso As Global.System.Data.DataColumn
        
        Private columnFaxPrefisso As Global.System.Data.DataColumn
        
        Private columnFaxNumero As Global.System.Data.DataColumn
        
        Private columnIndirizzoWeb As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agenzie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartitaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoPrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoPrefisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxPrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxPrefisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzoWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgenzieRow
            Get
                Return CType(Me.Rows(index),AgenzieRow)
            End Get
        End Property
        
        Public Event AgenzieRowChanging As AgenzieRowChangeEventHandler
        
        Public Event AgenzieRowChanged As AgenzieRowChangeEventHandler
        
        Public Event AgenzieRowDeleting As AgenzieRowChangeEventHandler
        
        Public Event AgenzieRowDeleted As AgenzieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAgenzieRow(ByVal row As AgenzieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAgenzieRow(ByVal RagioneSociale As String, ByVal Indirizzo As String, ByVal CAP As String, ByVal Citta As String, ByVal PartitaIVA As String, ByVal TelefonoNumero As String, ByVal TelefonoPrefisso As String, ByVal FaxPrefisso As String, ByVal FaxNumero As String, ByVal IndirizzoWeb As String, ByVal Email As String) As AgenzieRow
            Dim rowAgenzieRow As AgenzieRow = CType(Me.NewRow,AgenzieRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RagioneSociale, Indirizzo, CAP, Citta, PartitaIVA, TelefonoNumero, TelefonoPrefisso, FaxPrefisso, FaxNumero, IndirizzoWeb, Email}
            rowAgenzieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAgenzieRow)
            Return rowAgenzieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdAgenzia(ByVal IdAgenzia As Integer) As AgenzieRow
            Return CType(Me.Rows.Find(New Object() {IdAgenzia}),AgenzieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgenzieDataTable = CType(MyBase.Clone,AgenzieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgenzieDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdAgenzia = MyBase.Columns("IdAgenzia")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnTelefonoNumero = MyBase.Columns("TelefonoNumero")
            Me.columnTelefonoPrefisso = MyBase.Columns("TelefonoPrefisso")
            Me.columnFaxPrefisso = MyBase.Columns("FaxPrefisso")
            Me.columnFaxNumero = MyBase.Columns("FaxNumero")
            Me.columnIndirizzoWeb = MyBase.Columns("IndirizzoWeb")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdAgenzia = New Global.System.Data.DataColumn("IdAgenzia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgenzia)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnPartitaIVA = New Global.System.Data.DataColumn("PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIVA)
            Me.columnTelefonoNumero = New Global.System.Data.DataColumn("TelefonoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoNumero)
            Me.columnTelefonoPrefisso = New Global.System.Data.DataColumn("TelefonoPrefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoPrefisso)
            Me.columnFaxPrefisso = New Global.System.Data.DataColumn("FaxPrefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxPrefisso)
            Me.columnFaxNumero = New Global.System.Data.DataColumn("FaxNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNumero)
            Me.columnIndirizzoWeb = New Global.System.Data.DataColumn("IndirizzoWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoWeb)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAgenzia}, true))
            Me.columnIdAgenzia.AutoIncrement = true
            Me.columnIdAgenzia.AllowDBNull = false
            Me.columnIdAgenzia.ReadOnly = true
            Me.columnIdAgenzia.Unique = true
            Me.columnRagioneSociale.MaxLength = 200
            Me.columnIndirizzo.MaxLength = 200
            Me.columnCAP.MaxLength = 5
            Me.columnCitta.MaxLength = 200
            Me.columnPartitaIVA.MaxLength = 200
            Me.columnTelefonoNumero.MaxLength = 200
            Me.columnTelefonoPrefisso.MaxLength = 200
            Me.columnFaxPrefisso.MaxLength = 200
            Me.columnFaxNumero.MaxLength = 200
            Me.columnIndirizzoWeb.MaxLength = 200
            Me.columnEmail.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAgenzieRow() As AgenzieRow
            Return CType(Me.NewRow,AgenzieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgenzieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgenzieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AgenzieRowChangedEvent) Is Nothing) Then
                RaiseEvent AgenzieRowChanged(Me, New AgenzieRowChangeEvent(CType(e.Row,AgenzieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AgenzieRowChangingEvent) Is Nothing) Then
                RaiseEvent AgenzieRowChanging(Me, New AgenzieRowChangeEvent(CType(e.Row,AgenzieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AgenzieRowDeletedEvent) Is Nothing) Then
                RaiseEvent AgenzieRowDeleted(Me, New AgenzieRowChangeEvent(CType(e.Row,AgenzieRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
