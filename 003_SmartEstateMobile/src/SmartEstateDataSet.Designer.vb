'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SmartEstateDataSet")>  _
Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAgenti As AgentiDataTable
    
    Private tableClienti As ClientiDataTable
    
    Private tableImmobili As ImmobiliDataTable
    
    Private tablePreventivi As PreventiviDataTable
    
    Private relationFK__Preventiv__IdAge__1B0907CE As Global.System.Data.DataRelation
    
    Private relationFK__Preventiv__IdCli__1920BF5C As Global.System.Data.DataRelation
    
    Private relationFK__Preventiv__IdImm__1BFD2C07 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Agenti() As AgentiDataTable
        Get
            Return Me.tableAgenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Immobili() As ImmobiliDataTable
        Get
            Return Me.tableImmobili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Preventivi() As PreventiviDataTable
        Get
            Return Me.tablePreventivi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SmartEstateDataSet = CType(MyBase.Clone,SmartEstateDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Agenti")) Is Nothing) Then
                MyBase.Tables.Add(New AgentiDataTable(ds.Tables("Agenti")))
            End If
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Immobili")) Is Nothing) Then
                MyBase.Tables.Add(New ImmobiliDataTable(ds.Tables("Immobili")))
            End If
            If (Not (ds.Tables("Preventivi")) Is Nothing) Then
                MyBase.Tables.Add(New PreventiviDataTable(ds.Tables("Preventivi")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAgenti = CType(MyBase.Tables("Agenti"),AgentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgenti) Is Nothing) Then
                Me.tableAgenti.InitVars
            End If
        End If
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableImmobili = CType(MyBase.Tables("Immobili"),ImmobiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImmobili) Is Nothing) Then
                Me.tableImmobili.InitVars
            End If
        End If
        Me.tablePreventivi = CType(MyBase.Tables("Preventivi"),PreventiviDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreventivi) Is Nothing) Then
                Me.tablePreventivi.InitVars
            End If
        End If
        Me.relationFK__Preventiv__IdAge__1B0907CE = Me.Relations("FK__Preventiv__IdAge__1B0907CE")
        Me.relationFK__Preventiv__IdCli__1920BF5C = Me.Relations("FK__Preventiv__IdCli__1920BF5C")
        Me.relationFK__Preventiv__IdImm__1BFD2C07 = Me.Relations("FK__Preventiv__IdImm__1BFD2C07")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SmartEstateDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SmartEstateDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgenti = New AgentiDataTable
        MyBase.Tables.Add(Me.tableAgenti)
        Me.tableClienti = New ClientiDataTable
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableImmobili = New ImmobiliDataTable
        MyBase.Tables.Add(Me.tableImmobili)
        Me.tablePreventivi = New PreventiviDataTable
        MyBase.Tables.Add(Me.tablePreventivi)
        Me.relationFK__Preventiv__IdAge__1B0907CE = New Global.System.Data.DataRelation("FK__Preventiv__IdAge__1B0907CE", New Global.System.Data.DataColumn() {Me.tableAgenti.IdAgenteColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__IdAge__1B0907CE)
        Me.relationFK__Preventiv__IdCli__1920BF5C = New Global.System.Data.DataRelation("FK__Preventiv__IdCli__1920BF5C", New Global.System.Data.DataColumn() {Me.tableClienti.IdClienteColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdClienteColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__IdCli__1920BF5C)
        Me.relationFK__Preventiv__IdImm__1BFD2C07 = New Global.System.Data.DataRelation("FK__Preventiv__IdImm__1BFD2C07", New Global.System.Data.DataColumn() {Me.tableImmobili.IdImmobileColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__IdImm__1BFD2C07)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAgenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImmobili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePreventivi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SmartEstateDataSet = New SmartEstateDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub AgentiRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentiRowChangeEvent)
    
    Public Delegate Sub ClientiRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientiRowChangeEvent)
    
    Public Delegate Sub ImmobiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ImmobiliRowChangeEvent)
    
    Public Delegate Sub PreventiviRowChangeEventHandler(ByVal sender As Object, ByVal e As PreventiviRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class AgentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIdAgente As Global.System.Data.DataColumn

        Private columnIndirizzo As Global.System.Data.DataColumn

        Private columnCAP As Global.System.Data.DataColumn

        Private columnCitta As Global.System.Data.DataColumn

        Private columnIdAgenzia As Global.System.Data.DataColumn

        Private columnTelefonoNumero As Global.System.Data.DataColumn

        Private columnNome As Global.System.Data.DataColumn

        Private columnTelefonoPrefisso As Global.System.Data.DataColumn

        Private columnCognome As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnSysDataInsert As Global.System.Data.DataColumn

        Private columnSysIdUtenteInsert As Global.System.Data.DataColumn

        Private columnSysDataUpdate As Global.System.Data.DataColumn

        Private columnSysIdUtenteUpdate As Global.System.Data.DataColumn

        Private columnSysGUID As Global.System.Data.DataColumn

        Private columnrowguid As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Agenti"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelefonoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoNumero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelefonoPrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoPrefisso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SysDataInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysDataInsert
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SysIdUtenteInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysIdUtenteInsert
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SysDataUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysDataUpdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SysIdUtenteUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysIdUtenteUpdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SysGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysGUID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgentiRow
            Get
                Return CType(Me.Rows(index), AgentiRow)
            End Get
        End Property

        Public Event AgentiRowChanging As AgentiRowChangeEventHandler

        Public Event AgentiRowChanged As AgentiRowChangeEventHandler

        Public Event AgentiRowDeleting As AgentiRowChangeEventHandler

        Public Event AgentiRowDeleted As AgentiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddAgentiRow(ByVal row As AgentiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddAgentiRow(ByVal Indirizzo As String, ByVal CAP As String, ByVal Citta As String, ByVal IdAgenzia As Integer, ByVal TelefonoNumero As String, ByVal Nome As String, ByVal TelefonoPrefisso As String, ByVal Cognome As String, ByVal Email As String, ByVal SysDataInsert As Date, ByVal SysIdUtenteInsert As String, ByVal SysDataUpdate As Date, ByVal SysIdUtenteUpdate As String, ByVal SysGUID As System.Guid, ByVal rowguid As System.Guid) As AgentiRow
            Dim rowAgentiRow As AgentiRow = CType(Me.NewRow, AgentiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Indirizzo, CAP, Citta, IdAgenzia, TelefonoNumero, Nome, TelefonoPrefisso, Cognome, Email, SysDataInsert, SysIdUtenteInsert, SysDataUpdate, SysIdUtenteUpdate, SysGUID, rowguid}
            rowAgentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAgentiRow)
            Return rowAgentiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIdAgenterowguid(ByVal IdAgente As Integer, ByVal rowguid As System.Guid) As AgentiRow
            Return CType(Me.Rows.Find(New Object() {IdAgente, rowguid}), AgentiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgentiDataTable = CType(MyBase.Clone, AgentiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgentiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnSysDataInsert = MyBase.Columns("SysDataInsert")
            Me.columnSysIdUtenteInsert = MyBase.Columns("SysIdUtenteInsert")
            Me.columnSysDataUpdate = MyBase.Columns("SysDataUpdate")
            Me.columnSysIdUtenteUpdate = MyBase.Columns("SysIdUtenteUpdate")
            Me.columnSysGUID = MyBase.Columns("SysGUID")
            Me.columnrowguid = MyBase.Columns("rowguid")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnSysDataInsert = New Global.System.Data.DataColumn("SysDataInsert", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysDataInsert)
            Me.columnSysIdUtenteInsert = New Global.System.Data.DataColumn("SysIdUtenteInsert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysIdUtenteInsert)
            Me.columnSysDataUpdate = New Global.System.Data.DataColumn("SysDataUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysDataUpdate)
            Me.columnSysIdUtenteUpdate = New Global.System.Data.DataColumn("SysIdUtenteUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysIdUtenteUpdate)
            Me.columnSysGUID = New Global.System.Data.DataColumn("SysGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysGUID)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAgente, Me.columnrowguid}, true))
            Me.columnIdAgente.AutoIncrement = true
            Me.columnIdAgente.AllowDBNull = false
            Me.columnIdAgente.ReadOnly = true
            Me.columnIndirizzo.MaxLength = 200
            Me.columnCAP.AllowDBNull = false
            Me.columnCAP.MaxLength = 5
            Me.columnCitta.MaxLength = 200
            Me.columnTelefonoNumero.MaxLength = 200
            Me.columnNome.MaxLength = 200
            Me.columnTelefonoPrefisso.MaxLength = 200
            Me.columnCognome.MaxLength = 200
            Me.columnEmail.MaxLength = 200
            Me.columnSysIdUtenteInsert.MaxLength = 40
            Me.columnSysIdUtenteUpdate.MaxLength = 40
            Me.columnrowguid.AllowDBNull = false
            Me.columnrowguid.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewAgentiRow() As AgentiRow
            Return CType(Me.NewRow, AgentiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgentiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgentiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AgentiRowChangedEvent) Is Nothing) Then
                RaiseEvent AgentiRowChanged(Me, New AgentiRowChangeEvent(CType(e.Row, AgentiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AgentiRowChangingEvent) Is Nothing) Then
                RaiseEvent AgentiRowChanging(Me, New AgentiRowChangeEvent(CType(e.Row, AgentiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AgentiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AgentiRowDeleted(Me, New AgentiRowChangeEvent(CType(e.Row, AgentiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AgentiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AgentiRowDeleting(Me, New AgentiRowChangeEvent(CType(e.Row, AgentiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveAgentiRow(ByVal row As AgentiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ClientiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIdCliente As Global.System.Data.DataColumn

        Private columnIdAgenzia As Global.System.Data.DataColumn

        Private columnNome As Global.System.Data.DataColumn

        Private columnCognome As Global.System.Data.DataColumn

        Private columnIndirizzo As Global.System.Data.DataColumn

        Private columnCAP As Global.System.Data.DataColumn

        Private columnCitta As Global.System.Data.DataColumn

        Private columnTelefonoPrefisso As Global.System.Data.DataColumn

        Private columnTelefonoNumero As Global.System.Data.DataColumn

        Private columnrowguid As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Clienti"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelefonoPrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoPrefisso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelefonoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoNumero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientiRow
            Get
                Return CType(Me.Rows(index), ClientiRow)
            End Get
        End Property

        Public Event ClientiRowChanging As ClientiRowChangeEventHandler

        Public Event ClientiRowChanged As ClientiRowChangeEventHandler

        Public Event ClientiRowDeleting As ClientiRowChangeEventHandler

        Public Event ClientiRowDeleted As ClientiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddClientiRow(ByVal row As ClientiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddClientiRow(ByVal IdAgenzia As Integer, ByVal Nome As String, ByVal Cognome As String, ByVal Indirizzo As String, ByVal CAP As String, ByVal Citta As String, ByVal TelefonoPrefisso As String, ByVal TelefonoNumero As String, ByVal rowguid As System.Guid) As ClientiRow
            Dim rowClientiRow As ClientiRow = CType(Me.NewRow, ClientiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IdAgenzia, Nome, Cognome, Indirizzo, CAP, Citta, TelefonoPrefisso, TelefonoNumero, rowguid}
            rowClientiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientiRow)
            Return rowClientiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIdClienterowguid(ByVal IdCliente As Integer, ByVal rowguid As System.Guid) As ClientiRow
            Return CType(Me.Rows.Find(New Object() {IdCliente, rowguid}), ClientiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientiDataTable = CType(MyBase.Clone, ClientiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIdCliente = MyBase.Columns("IdCliente")
            Me.columnIdAgenzia = MyBase.Columns("IdAgenzia")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnTelefonoPrefisso = MyBase.Columns("TelefonoPrefisso")
            Me.columnTelefonoNumero = MyBase.Columns("TelefonoNumero")
            Me.columnrowguid = MyBase.Columns("rowguid")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIdCliente = New Global.System.Data.DataColumn("IdCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCliente)
            Me.columnIdAgenzia = New Global.System.Data.DataColumn("IdAgenzia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgenzia)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnTelefonoPrefisso = New Global.System.Data.DataColumn("TelefonoPrefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoPrefisso)
            Me.columnTelefonoNumero = New Global.System.Data.DataColumn("TelefonoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoNumero)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdCliente, Me.columnrowguid}, true))
            Me.columnIdCliente.AutoIncrement = true
            Me.columnIdCliente.AllowDBNull = false
            Me.columnIdCliente.ReadOnly = true
            Me.columnIdAgenzia.AllowDBNull = false
            Me.columnNome.MaxLength = 200
            Me.columnCognome.MaxLength = 200
            Me.columnIndirizzo.MaxLength = 200
            Me.columnCAP.MaxLength = 200
            Me.columnCitta.MaxLength = 200
            Me.columnTelefonoPrefisso.MaxLength = 200
            Me.columnTelefonoNumero.MaxLength = 200
            Me.columnrowguid.AllowDBNull = false
            Me.columnrowguid.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewClientiRow() As ClientiRow
            Return CType(Me.NewRow, ClientiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientiRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanged(Me, New ClientiRowChangeEvent(CType(e.Row, ClientiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientiRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanging(Me, New ClientiRowChangeEvent(CType(e.Row, ClientiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleted(Me, New ClientiRowChangeEvent(CType(e.Row, ClientiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleting(Me, New ClientiRowChangeEvent(CType(e.Row, ClientiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveClientiRow(ByVal row As ClientiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ClientiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ImmobiliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIdImmobile As Global.System.Data.DataColumn

        Private columnIdAgenzia As Global.System.Data.DataColumn

        Private columnCodiceImmobile As Global.System.Data.DataColumn

        Private columnCodiceTipoImmobile As Global.System.Data.DataColumn

        Private columnRiferimentoInterno As Global.System.Data.DataColumn

        Private columnDescrizioneLunga As Global.System.Data.DataColumn

        Private columnDescrizioneBreve As Global.System.Data.DataColumn

        Private columnDimensione As Global.System.Data.DataColumn

        Private columnIndirizzo As Global.System.Data.DataColumn

        Private columnCAP As Global.System.Data.DataColumn

        Private columnZona As Global.System.Data.DataColumn

        Private columnCitta As Global.System.Data.DataColumn

        Private columnFoto As Global.System.Data.DataColumn

        Private columnPlanimetria As Global.System.Data.DataColumn

        Private columnPrezzoMin As Global.System.Data.DataColumn

        Private columnPrezzoMax As Global.System.Data.DataColumn

        Private columnSpeseCondominiali As Global.System.Data.DataColumn

        Private columnValutazione As Global.System.Data.DataColumn

        Private columnrowguid As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Immobili"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdImmobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodiceImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceImmobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodiceTipoImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoImmobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RiferimentoInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimentoInterno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescrizioneLungaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneLunga
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescrizioneBreveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneBreve
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DimensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PlanimetriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanimetria
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrezzoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoMin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrezzoMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoMax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SpeseCondominialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseCondominiali
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ValutazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValutazione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImmobiliRow
            Get
                Return CType(Me.Rows(index), ImmobiliRow)
            End Get
        End Property

        Public Event ImmobiliRowChanging As ImmobiliRowChangeEventHandler

        Public Event ImmobiliRowChanged As ImmobiliRowChangeEventHandler

        Public Event ImmobiliRowDeleting As ImmobiliRowChangeEventHandler

        Public Event ImmobiliRowDeleted As ImmobiliRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddImmobiliRow(ByVal row As ImmobiliRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddImmobiliRow(ByVal IdAgenzia As Integer, ByVal CodiceImmobile As String, ByVal CodiceTipoImmobile As String, ByVal RiferimentoInterno As String, ByVal DescrizioneLunga As String, ByVal DescrizioneBreve As String, ByVal Dimensione As Integer, ByVal Indirizzo As String, ByVal CAP As String, ByVal Zona As String, ByVal Citta As String, ByVal Foto() As Byte, ByVal Planimetria() As Byte, ByVal PrezzoMin As Integer, ByVal PrezzoMax As Integer, ByVal SpeseCondominiali As Integer, ByVal Valutazione As Integer, ByVal rowguid As System.Guid) As ImmobiliRow
            Dim rowImmobiliRow As ImmobiliRow = CType(Me.NewRow, ImmobiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IdAgenzia, CodiceImmobile, CodiceTipoImmobile, RiferimentoInterno, DescrizioneLunga, DescrizioneBreve, Dimensione, Indirizzo, CAP, Zona, Citta, Foto, Planimetria, PrezzoMin, PrezzoMax, SpeseCondominiali, Valutazione, rowguid}
            rowImmobiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImmobiliRow)
            Return rowImmobiliRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIdImmobilerowguid(ByVal IdImmobile As Integer, ByVal rowguid As System.Guid) As ImmobiliRow
            Return CType(Me.Rows.Find(New Object() {IdImmobile, rowguid}), ImmobiliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImmobiliDataTable = CType(MyBase.Clone, ImmobiliDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImmobiliDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIdImmobile = MyBase.Columns("IdImmobile")
            Me.columnIdAgenzia = MyBase.Columns("IdAgenzia")
            Me.columnCodiceImmobile = MyBase.Columns("CodiceImmobile")
            Me.columnCodiceTipoImmobile = MyBase.Columns("CodiceTipoImmobile")
            Me.columnRiferimentoInterno = MyBase.Columns("RiferimentoInterno")
            Me.columnDescrizioneLunga = MyBase.Columns("DescrizioneLunga")
            Me.columnDescrizioneBreve = MyBase.Columns("DescrizioneBreve")
            Me.columnDimensione = MyBase.Columns("Dimensione")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnPlanimetria = MyBase.Columns("Planimetria")
            Me.columnPrezzoMin = MyBase.Columns("PrezzoMin")
            Me.columnPrezzoMax = MyBase.Columns("PrezzoMax")
            Me.columnSpeseCondominiali = MyBase.Columns("SpeseCondominiali")
            Me.columnValutazione = MyBase.Columns("Valutazione")
            Me.columnrowguid = MyBase.Columns("rowguid")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIdImmobile = New Global.System.Data.DataColumn("IdImmobile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdImmobile)
            Me.columnIdAgenzia = New Global.System.Data.DataColumn("IdAgenzia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgenzia)
            Me.columnCodiceImmobile = New Global.System.Data.DataColumn("CodiceImmobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceImmobile)
            Me.columnCodiceTipoImmobile = New Global.System.Data.DataColumn("CodiceTipoImmobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoImmobile)
            Me.columnRiferimentoInterno = New Global.System.Data.DataColumn("RiferimentoInterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimentoInterno)
            Me.columnDescrizioneLunga = New Global.System.Data.DataColumn("DescrizioneLunga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneLunga)
            Me.columnDescrizioneBreve = New Global.System.Data.DataColumn("DescrizioneBreve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneBreve)
            Me.columnDimensione = New Global.System.Data.DataColumn("Dimensione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimensione)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnPlanimetria = New Global.System.Data.DataColumn("Planimetria", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanimetria)
            Me.columnPrezzoMin = New Global.System.Data.DataColumn("PrezzoMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoMin)
            Me.columnPrezzoMax = New Global.System.Data.DataColumn("PrezzoMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoMax)
            Me.columnSpeseCondominiali = New Global.System.Data.DataColumn("SpeseCondominiali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseCondominiali)
            Me.columnValutazione = New Global.System.Data.DataColumn("Valutazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValutazione)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdImmobile, Me.columnrowguid}, true))
            Me.columnIdImmobile.AutoIncrement = true
            Me.columnIdImmobile.AllowDBNull = false
            Me.columnIdImmobile.ReadOnly = true
            Me.columnIdAgenzia.AllowDBNull = false
            Me.columnCodiceImmobile.MaxLength = 200
            Me.columnCodiceTipoImmobile.MaxLength = 200
            Me.columnRiferimentoInterno.MaxLength = 200
            Me.columnDescrizioneLunga.MaxLength = 200
            Me.columnDescrizioneBreve.MaxLength = 200
            Me.columnIndirizzo.MaxLength = 200
            Me.columnCAP.MaxLength = 5
            Me.columnZona.MaxLength = 200
            Me.columnCitta.MaxLength = 200
            Me.columnrowguid.AllowDBNull = false
            Me.columnrowguid.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewImmobiliRow() As ImmobiliRow
            Return CType(Me.NewRow, ImmobiliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImmobiliRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImmobiliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImmobiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowChanged(Me, New ImmobiliRowChangeEvent(CType(e.Row, ImmobiliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImmobiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowChanging(Me, New ImmobiliRowChangeEvent(CType(e.Row, ImmobiliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImmobiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowDeleted(Me, New ImmobiliRowChangeEvent(CType(e.Row, ImmobiliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImmobiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowDeleting(Me, New ImmobiliRowChangeEvent(CType(e.Row, ImmobiliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveImmobiliRow(ByVal row As ImmobiliRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ImmobiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class PreventiviDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIdPreventivo As Global.System.Data.DataColumn

        Private columnIdCliente As Global.System.Data.DataColumn

        Private columnIdImmobile As Global.System.Data.DataColumn

        Private columnIdAgente As Global.System.Data.DataColumn

        Private columnAppuntamento As Global.System.Data.DataColumn

        Private columnCodiceTipoOffertaImmobile As Global.System.Data.DataColumn

        Private columnrowguid As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Preventivi"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdPreventivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPreventivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdImmobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AppuntamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppuntamento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodiceTipoOffertaImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoOffertaImmobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PreventiviRow
            Get
                Return CType(Me.Rows(index), PreventiviRow)
            End Get
        End Property

        Public Event PreventiviRowChanging As PreventiviRowChangeEventHandler

        Public Event PreventiviRowChanged As PreventiviRowChangeEventHandler

        Public Event PreventiviRowDeleting As PreventiviRowChangeEventHandler

        Public Event PreventiviRowDeleted As PreventiviRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPreventiviRow(ByVal row As PreventiviRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPreventiviRow(ByVal parentClientiRowByFK__Preventiv__IdCli__1920BF5C As ClientiRow, ByVal parentImmobiliRowByFK__Preventiv__IdImm__1BFD2C07 As ImmobiliRow, ByVal parentAgentiRowByFK__Preventiv__IdAge__1B0907CE As AgentiRow, ByVal Appuntamento As Date, ByVal CodiceTipoOffertaImmobile As String, ByVal rowguid As System.Guid) As PreventiviRow
            Dim rowPreventiviRow As PreventiviRow = CType(Me.NewRow, PreventiviRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentClientiRowByFK__Preventiv__IdCli__1920BF5C(0), parentImmobiliRowByFK__Preventiv__IdImm__1BFD2C07(0), parentAgentiRowByFK__Preventiv__IdAge__1B0907CE(0), Appuntamento, CodiceTipoOffertaImmobile, rowguid}
            rowPreventiviRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPreventiviRow)
            Return rowPreventiviRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIdPreventivorowguid(ByVal IdPreventivo As Integer, ByVal rowguid As System.Guid) As PreventiviRow
            Return CType(Me.Rows.Find(New Object() {IdPreventivo, rowguid}), PreventiviRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreventiviDataTable = CType(MyBase.Clone, PreventiviDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreventiviDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIdPreventivo = MyBase.Columns("IdPreventivo")
            Me.columnIdCliente = MyBase.Columns("IdCliente")
            Me.columnIdImmobile = MyBase.Columns("IdImmobile")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnAppuntamento = MyBase.Columns("Appuntamento")
            Me.columnCodiceTipoOffertaImmobile = MyBase.Columns("CodiceTipoOffertaImmobile")
            Me.columnrowguid = MyBase.Columns("rowguid")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIdPreventivo = New Global.System.Data.DataColumn("IdPreventivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPreventivo)
            Me.columnIdCliente = New Global.System.Data.DataColumn("IdCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCliente)
            Me.columnIdImmobile = New Global.System.Data.DataColumn("IdImmobile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdImmobile)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnAppuntamento = New Global.System.Data.DataColumn("Appuntamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppuntamento)
            Me.columnCodiceTipoOffertaImmobile = New Global.System.Data.DataColumn("CodiceTipoOffertaImmobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoOffertaImmobile)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdPreventivo, Me.columnrowguid}, true))
            Me.columnIdPreventivo.AutoIncrement = true
            Me.columnIdPreventivo.AllowDBNull = false
            Me.columnIdPreventivo.ReadOnly = true
            Me.columnIdCliente.AllowDBNull = false
            Me.columnIdImmobile.AllowDBNull = false
            Me.columnIdAgente.AllowDBNull = false
            Me.columnCodiceTipoOffertaImmobile.MaxLength = 200
            Me.columnrowguid.AllowDBNull = false
            Me.columnrowguid.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewPreventiviRow() As PreventiviRow
            Return CType(Me.NewRow, PreventiviRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreventiviRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreventiviRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PreventiviRowChangedEvent) Is Nothing) Then
                RaiseEvent PreventiviRowChanged(Me, New PreventiviRowChangeEvent(CType(e.Row, PreventiviRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PreventiviRowChangingEvent) Is Nothing) Then
                RaiseEvent PreventiviRowChanging(Me, New PreventiviRowChangeEvent(CType(e.Row, PreventiviRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PreventiviRowDeletedEvent) Is Nothing) Then
                RaiseEvent PreventiviRowDeleted(Me, New PreventiviRowChangeEvent(CType(e.Row, PreventiviRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PreventiviRowDeletingEvent) Is Nothing) Then
                RaiseEvent PreventiviRowDeleting(Me, New PreventiviRowChangeEvent(CType(e.Row, PreventiviRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovePreventiviRow(ByVal row As PreventiviRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "PreventiviDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AgentiRow
        Inherits Global.System.Data.DataRow

        Private tableAgenti As AgentiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgenti = CType(Me.Table, AgentiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdAgente() As Integer
            Get
                Return CType(Me(Me.tableAgenti.IdAgenteColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAgenti.IdAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Indirizzo() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.IndirizzoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.IndirizzoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAP() As String
            Get
                Return CType(Me(Me.tableAgenti.CAPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.CAPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Citta() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.CittaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.CittaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdAgenzia() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAgenti.IdAgenziaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdAgenzia' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAgenti.IdAgenziaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonoNumero() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.TelefonoNumeroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoNumero' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.TelefonoNumeroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nome() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.NomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.NomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonoPrefisso() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.TelefonoPrefissoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoPrefisso' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.TelefonoPrefissoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cognome() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.CognomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cognome' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.CognomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SysDataInsert() As Date
            Get
                Try
                    Return CType(Me(Me.tableAgenti.SysDataInsertColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysDataInsert' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAgenti.SysDataInsertColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SysIdUtenteInsert() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.SysIdUtenteInsertColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysIdUtenteInsert' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.SysIdUtenteInsertColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SysDataUpdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAgenti.SysDataUpdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysDataUpdate' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAgenti.SysDataUpdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SysIdUtenteUpdate() As String
            Get
                Try
                    Return CType(Me(Me.tableAgenti.SysIdUtenteUpdateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysIdUtenteUpdate' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAgenti.SysIdUtenteUpdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SysGUID() As System.Guid
            Get
                Try
                    Return CType(Me(Me.tableAgenti.SysGUIDColumn), System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysGUID' in table 'Agenti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableAgenti.SysGUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tableAgenti.rowguidColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableAgenti.rowguidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.IndirizzoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAgenti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.CittaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCittaNull()
            Me(Me.tableAgenti.CittaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdAgenziaNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.IdAgenziaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdAgenziaNull()
            Me(Me.tableAgenti.IdAgenziaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTelefonoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.TelefonoNumeroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTelefonoNumeroNull()
            Me(Me.tableAgenti.TelefonoNumeroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.NomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNomeNull()
            Me(Me.tableAgenti.NomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTelefonoPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.TelefonoPrefissoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTelefonoPrefissoNull()
            Me(Me.tableAgenti.TelefonoPrefissoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.CognomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCognomeNull()
            Me(Me.tableAgenti.CognomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.EmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailNull()
            Me(Me.tableAgenti.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSysDataInsertNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.SysDataInsertColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSysDataInsertNull()
            Me(Me.tableAgenti.SysDataInsertColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSysIdUtenteInsertNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.SysIdUtenteInsertColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSysIdUtenteInsertNull()
            Me(Me.tableAgenti.SysIdUtenteInsertColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSysDataUpdateNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.SysDataUpdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSysDataUpdateNull()
            Me(Me.tableAgenti.SysDataUpdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSysIdUtenteUpdateNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.SysIdUtenteUpdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSysIdUtenteUpdateNull()
            Me(Me.tableAgenti.SysIdUtenteUpdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSysGUIDNull() As Boolean
            Return Me.IsNull(Me.tableAgenti.SysGUIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSysGUIDNull()
            Me(Me.tableAgenti.SysGUIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__IdAge__1B0907CE")), PreventiviRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ClientiRow
        Inherits Global.System.Data.DataRow

        Private tableClienti As ClientiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClienti = CType(Me.Table, ClientiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdCliente() As Integer
            Get
                Return CType(Me(Me.tableClienti.IdClienteColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClienti.IdClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdAgenzia() As Integer
            Get
                Return CType(Me(Me.tableClienti.IdAgenziaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClienti.IdAgenziaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nome() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.NomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.NomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cognome() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.CognomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cognome' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.CognomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Indirizzo() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.IndirizzoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.IndirizzoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAP() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.CAPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.CAPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Citta() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.CittaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.CittaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonoPrefisso() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.TelefonoPrefissoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoPrefisso' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.TelefonoPrefissoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonoNumero() As String
            Get
                Try
                    Return CType(Me(Me.tableClienti.TelefonoNumeroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonoNumero' in table 'Clienti' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClienti.TelefonoNumeroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tableClienti.rowguidColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableClienti.rowguidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.NomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNomeNull()
            Me(Me.tableClienti.NomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CognomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCognomeNull()
            Me(Me.tableClienti.CognomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.IndirizzoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIndirizzoNull()
            Me(Me.tableClienti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CAPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAPNull()
            Me(Me.tableClienti.CAPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.CittaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCittaNull()
            Me(Me.tableClienti.CittaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTelefonoPrefissoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.TelefonoPrefissoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTelefonoPrefissoNull()
            Me(Me.tableClienti.TelefonoPrefissoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTelefonoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableClienti.TelefonoNumeroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTelefonoNumeroNull()
            Me(Me.tableClienti.TelefonoNumeroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__IdCli__1920BF5C")), PreventiviRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImmobiliRow
        Inherits Global.System.Data.DataRow

        Private tableImmobili As ImmobiliDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImmobili = CType(Me.Table, ImmobiliDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdImmobile() As Integer
            Get
                Return CType(Me(Me.tableImmobili.IdImmobileColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.IdImmobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdAgenzia() As Integer
            Get
                Return CType(Me(Me.tableImmobili.IdAgenziaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.IdAgenziaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceImmobile() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.CodiceImmobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceImmobile' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.CodiceImmobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceTipoImmobile() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.CodiceTipoImmobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoImmobile' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.CodiceTipoImmobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RiferimentoInterno() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.RiferimentoInternoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiferimentoInterno' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.RiferimentoInternoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DescrizioneLunga() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.DescrizioneLungaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneLunga' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.DescrizioneLungaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DescrizioneBreve() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.DescrizioneBreveColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneBreve' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.DescrizioneBreveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dimensione() As Integer
            Get
                Try
                    Return CType(Me(Me.tableImmobili.DimensioneColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dimensione' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.DimensioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Indirizzo() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.IndirizzoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.IndirizzoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAP() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.CAPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.CAPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Zona() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.ZonaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zona' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.ZonaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Citta() As String
            Get
                Try
                    Return CType(Me(Me.tableImmobili.CittaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableImmobili.CittaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Foto() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableImmobili.FotoColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Foto' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableImmobili.FotoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Planimetria() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableImmobili.PlanimetriaColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Planimetria' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableImmobili.PlanimetriaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PrezzoMin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableImmobili.PrezzoMinColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezzoMin' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.PrezzoMinColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PrezzoMax() As Integer
            Get
                Try
                    Return CType(Me(Me.tableImmobili.PrezzoMaxColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezzoMax' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.PrezzoMaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SpeseCondominiali() As Integer
            Get
                Try
                    Return CType(Me(Me.tableImmobili.SpeseCondominialiColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeseCondominiali' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.SpeseCondominialiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Valutazione() As Integer
            Get
                Try
                    Return CType(Me(Me.tableImmobili.ValutazioneColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valutazione' in table 'Immobili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableImmobili.ValutazioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tableImmobili.rowguidColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableImmobili.rowguidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodiceImmobileNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CodiceImmobileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodiceImmobileNull()
            Me(Me.tableImmobili.CodiceImmobileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodiceTipoImmobileNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CodiceTipoImmobileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodiceTipoImmobileNull()
            Me(Me.tableImmobili.CodiceTipoImmobileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRiferimentoInternoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.RiferimentoInternoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRiferimentoInternoNull()
            Me(Me.tableImmobili.RiferimentoInternoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescrizioneLungaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DescrizioneLungaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescrizioneLungaNull()
            Me(Me.tableImmobili.DescrizioneLungaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescrizioneBreveNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DescrizioneBreveColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescrizioneBreveNull()
            Me(Me.tableImmobili.DescrizioneBreveColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDimensioneNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.DimensioneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDimensioneNull()
            Me(Me.tableImmobili.DimensioneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.IndirizzoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIndirizzoNull()
            Me(Me.tableImmobili.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CAPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAPNull()
            Me(Me.tableImmobili.CAPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZonaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.ZonaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZonaNull()
            Me(Me.tableImmobili.ZonaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.CittaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCittaNull()
            Me(Me.tableImmobili.CittaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFotoNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.FotoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFotoNull()
            Me(Me.tableImmobili.FotoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPlanimetriaNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PlanimetriaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPlanimetriaNull()
            Me(Me.tableImmobili.PlanimetriaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPrezzoMinNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PrezzoMinColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPrezzoMinNull()
            Me(Me.tableImmobili.PrezzoMinColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPrezzoMaxNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.PrezzoMaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPrezzoMaxNull()
            Me(Me.tableImmobili.PrezzoMaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSpeseCondominialiNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.SpeseCondominialiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSpeseCondominialiNull()
            Me(Me.tableImmobili.SpeseCondominialiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsValutazioneNull() As Boolean
            Return Me.IsNull(Me.tableImmobili.ValutazioneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetValutazioneNull()
            Me(Me.tableImmobili.ValutazioneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetPreventiviRows() As PreventiviRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__Preventiv__IdImm__1BFD2C07")), PreventiviRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreventiviRow
        Inherits Global.System.Data.DataRow

        Private tablePreventivi As PreventiviDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreventivi = CType(Me.Table, PreventiviDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdPreventivo() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdPreventivoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePreventivi.IdPreventivoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdCliente() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdClienteColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePreventivi.IdClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdImmobile() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdImmobileColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePreventivi.IdImmobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IdAgente() As Integer
            Get
                Return CType(Me(Me.tablePreventivi.IdAgenteColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePreventivi.IdAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Appuntamento() As Date
            Get
                Try
                    Return CType(Me(Me.tablePreventivi.AppuntamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Appuntamento' in table 'Preventivi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePreventivi.AppuntamentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceTipoOffertaImmobile() As String
            Get
                Try
                    Return CType(Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceTipoOffertaImmobile' in table 'Preventivi' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tablePreventivi.rowguidColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tablePreventivi.rowguidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AgentiRow() As AgentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__IdAge__1B0907CE")), AgentiRow)
            End Get
            Set(ByVal value As AgentiRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__IdAge__1B0907CE"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClientiRow() As ClientiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__IdCli__1920BF5C")), ClientiRow)
            End Get
            Set(ByVal value As ClientiRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__IdCli__1920BF5C"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImmobiliRow() As ImmobiliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__Preventiv__IdImm__1BFD2C07")), ImmobiliRow)
            End Get
            Set(ByVal value As ImmobiliRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__Preventiv__IdImm__1BFD2C07"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAppuntamentoNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.AppuntamentoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAppuntamentoNull()
            Me(Me.tablePreventivi.AppuntamentoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodiceTipoOffertaImmobileNull() As Boolean
            Return Me.IsNull(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodiceTipoOffertaImmobileNull()
            Me(Me.tablePreventivi.CodiceTipoOffertaImmobileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class AgentiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AgentiRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AgentiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AgentiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ClientiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ClientiRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ClientiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ClientiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ImmobiliRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ImmobiliRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ImmobiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ImmobiliRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PreventiviRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PreventiviRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PreventiviRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PreventiviRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
