Option Strict Off
Option Explicit On

Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContrattiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContrattiRow() As ContrattiRow
            Return CType(Me.NewRow,ContrattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContrattiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContrattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContrattiRowChangedEvent) Is Nothing) Then
                RaiseEvent ContrattiRowChanged(Me, New ContrattiRowChangeEvent(CType(e.Row,ContrattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContrattiRowChangingEvent) Is Nothing) Then
                RaiseEvent ContrattiRowChanging(Me, New ContrattiRowChangeEvent(CType(e.Row,ContrattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContrattiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContrattiRowDeleted(Me, New ContrattiRowChangeEvent(CType(e.Row,ContrattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContrattiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContrattiRowDeleting(Me, New ContrattiRowChangeEvent(CType(e.Row,ContrattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContrattiRow(ByVal row As ContrattiRow)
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
            attribute2.FixedValue = "ContrattiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        Private columnSysTimestamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Immobili"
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
        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdImmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgenzia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceImmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceTipoImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoImmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiferimentoInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimentoInterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneLungaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneLunga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneBreveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneBreve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimensione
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
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlanimetriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanimetria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeseCondominialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseCondominiali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValutazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValutazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SysTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysTimestamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImmobiliRow
            Get
                Return CType(Me.Rows(index),ImmobiliRow)
            End Get
        End Property
        
        Public Event ImmobiliRowChanging As ImmobiliRowChangeEventHandler
        
        Public Event ImmobiliRowChanged As ImmobiliRowChangeEventHandler
        
        Public Event ImmobiliRowDeleting As ImmobiliRowChangeEventHandler
        
        Public Event ImmobiliRowDeleted As ImmobiliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddImmobiliRow(ByVal row As ImmobiliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddImmobiliRow(ByVal parentAgenzieRowByFK__Immobili__IdAgen__164452B1 As AgenzieRow, ByVal CodiceImmobile As String, ByVal parentTipoImmobileRowByFK__Immobili__Codice__15502E78 As TipoImmobileRow, ByVal RiferimentoInterno As String, ByVal DescrizioneLunga As String, ByVal DescrizioneBreve As String, ByVal Dimensione As Integer, ByVal Indirizzo As String, ByVal CAP As String, ByVal Zona As String, ByVal Citta As String, ByVal Foto() As Byte, ByVal Planimetria() As Byte, ByVal PrezzoMin As Integer, ByVal PrezzoMax As Integer, ByVal SpeseCondominiali As Integer, ByVal Valutazione As Integer, ByVal SysTimestamp() As Byte) As ImmobiliRow
            Dim rowImmobiliRow As ImmobiliRow = CType(Me.NewRow,ImmobiliRow)
            rowImmobiliRow.ItemArray = New Object() {Nothing, parentAgenzieRowByFK__Immobili__IdAgen__164452B1(0), CodiceImmobile, parentTipoImmobileRowByFK__Immobili__Codice__15502E78(0), RiferimentoInterno, DescrizioneLunga, DescrizioneBreve, Dimensione, Indirizzo, CAP, Zona, Citta, Foto, Planimetria, PrezzoMin, PrezzoMax, SpeseCondominiali, Valutazione, SysTimestamp}
            Me.Rows.Add(rowImmobiliRow)
            Return rowImmobiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdImmobile(ByVal IdImmobile As Integer) As ImmobiliRow
            Return CType(Me.Rows.Find(New Object() {IdImmobile}),ImmobiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImmobiliDataTable = CType(MyBase.Clone,ImmobiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImmobiliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnSysTimestamp = MyBase.Columns("SysTimestamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnSysTimestamp = New Global.System.Data.DataColumn("SysTimestamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysTimestamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdImmobile}, true))
            Me.columnIdImmobile.AutoIncrement = true
            Me.columnIdImmobile.AllowDBNull = false
            Me.columnIdImmobile.ReadOnly = true
            Me.columnIdImmobile.Unique = true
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
            Me.columnSysTimestamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewImmobiliRow() As ImmobiliRow
            Return CType(Me.NewRow,ImmobiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImmobiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImmobiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImmobiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowChanged(Me, New ImmobiliRowChangeEvent(CType(e.Row,ImmobiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImmobiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowChanging(Me, New ImmobiliRowChangeEvent(CType(e.Row,ImmobiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImmobiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowDeleted(Me, New ImmobiliRowChangeEvent(CType(e.Row,ImmobiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImmobiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImmobiliRowDeleting(Me, New ImmobiliRowChangeEvent(CType(e.Row,ImmobiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveImmobiliRow(ByVal row As ImmobiliRow)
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
            attribute2.FixedValue = "ImmobiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OfferteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIdOfferta As Global.System.Data.DataColumn
        
        Private columnIdPreventivo As Global.System.Data.DataColumn
        
        Private columnOffertaDoc As Global.System.Data.DataColumn
        
        Private columnCodiceTipoOffertaImmobile As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Offerte"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event OfferteRowChanging As OfferteRowChangeEventHandler
        
        Public Event OfferteRowChanged As OfferteRowChangeEventHandler
        
        Public Event OfferteRowDeleting As OfferteRowChangeEventHandler
        
        Public Event OfferteRowDeleted As OfferteRowChangeEventHandler
        
    End Class
    
End Class
