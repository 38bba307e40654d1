Option Strict Off
Option Explicit On

Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OfferteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property IdOffertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOfferta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdPreventivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPreventivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffertaDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffertaDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceTipoOffertaImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoOffertaImmobile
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OfferteRow
            Get
                Return CType(Me.Rows(index),OfferteRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOfferteRow(ByVal row As OfferteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOfferteRow(ByVal parentPreventiviRowByFK__Offerte__IdPreve__182C9B23 As PreventiviRow, ByVal OffertaDoc As String, ByVal parentTipoOffertaImmobileRowByFK__Offerte__CodiceT__173876EA As TipoOffertaImmobileRow) As OfferteRow
            Dim rowOfferteRow As OfferteRow = CType(Me.NewRow,OfferteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(1) = parentPreventiviRowByFK__Offerte__IdPreve__182C9B23(0)
            columnValuesArray(2) = OffertaDoc
            columnValuesArray(3) = parentTipoOffertaImmobileRowByFK__Offerte__CodiceT__173876EA(0)
            rowOfferteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOfferteRow)
            Return rowOfferteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdOfferta(ByVal IdOfferta As Integer) As OfferteRow
            Return CType(Me.Rows.Find(New Object() {IdOfferta}),OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OfferteDataTable = CType(MyBase.Clone,OfferteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OfferteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdOfferta = MyBase.Columns("IdOfferta")
            Me.columnIdPreventivo = MyBase.Columns("IdPreventivo")
            Me.columnOffertaDoc = MyBase.Columns("OffertaDoc")
            Me.columnCodiceTipoOffertaImmobile = MyBase.Columns("CodiceTipoOffertaImmobile")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdOfferta = New Global.System.Data.DataColumn("IdOfferta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOfferta)
            Me.columnIdPreventivo = New Global.System.Data.DataColumn("IdPreventivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPreventivo)
            Me.columnOffertaDoc = New Global.System.Data.DataColumn("OffertaDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffertaDoc)
            Me.columnCodiceTipoOffertaImmobile = New Global.System.Data.DataColumn("CodiceTipoOffertaImmobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoOffertaImmobile)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdOfferta}, true))
            Me.columnIdOfferta.AutoIncrement = true
            Me.columnIdOfferta.AllowDBNull = false
            Me.columnIdOfferta.ReadOnly = true
            Me.columnIdOfferta.Unique = true
            Me.columnOffertaDoc.MaxLength = 2147483647
            Me.columnCodiceTipoOffertaImmobile.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOfferteRow() As OfferteRow
            Return CType(Me.NewRow,OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OfferteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OfferteRowChangedEvent) Is Nothing) Then
                RaiseEvent OfferteRowChanged(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OfferteRowChangingEvent) Is Nothing) Then
                RaiseEvent OfferteRowChanging(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OfferteRowDeletedEvent) Is Nothing) Then
                RaiseEvent OfferteRowDeleted(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OfferteRowDeletingEvent) Is Nothing) Then
                RaiseEvent OfferteRowDeleting(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOfferteRow(ByVal row As OfferteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SmartEstateDataSet = New SmartEstateDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OfferteDataTable"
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
    Partial Public Class PreventiviDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIdPreventivo As Global.System.Data.DataColumn
        
        Private columnIdCliente As Global.System.Data.DataColumn
        
        Private columnIdImmobile As Global.System.Data.DataColumn
        
        Private columnIdAgente As Global.System.Data.DataColumn
        
        Private columnAppuntamento As Global.System.Data.DataColumn
        
        Private columnPreventivoDoc As Global.System.Data.DataColumn
        
        Private columnCodiceTipoOffertaImmobile As Global.System.Data.DataColumn
        
        Private columnSysTimestamp As Global.System.Data.DataColumn
        
        Private columnAgente As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnCognome As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Preventivi"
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
        Public ReadOnly Property IdPreventivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPreventivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdImmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppuntamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppuntamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreventivoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreventivoDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceTipoOffertaImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoOffertaImmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SysTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysTimestamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PreventiviRow
            Get
                Return CType(Me.Rows(index),PreventiviRow)
            End Get
        End Property
        
        Public Event PreventiviRowChanging As PreventiviRowChangeEventHandler
        
        Public Event PreventiviRowChanged As PreventiviRowChangeEventHandler
        
        Public Event PreventiviRowDeleting As PreventiviRowChangeEventHandler
        
        Public Event PreventiviRowDeleted As PreventiviRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPreventiviRow(ByVal row As PreventiviRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPreventiviRow(ByVal parentClientiRowByFK__Preventiv__IdCli__1920BF5C As ClientiRow, ByVal parentImmobiliRowByFK__Preventivi As ImmobiliRow, ByVal parentAgentiRowByFK__Preventiv__IdAge__1B0907CE As AgentiRow, ByVal Appuntamento As Date, ByVal PreventivoDoc As String, ByVal parentTipoOffertaImmobileRowByFK__Preventiv__Codic__117F9D94 As TipoOffertaImmobileRow, ByVal SysTimestamp() As Byte, ByVal Agente As String, ByVal Nome As String, ByVal Cognome As String, ByVal Descrizione As String) As PreventiviRow
            Dim rowPreventiviRow As PreventiviRow = CType(Me.NewRow,PreventiviRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(1) = parentClientiRowByFK__Preventiv__IdCli__1920BF5C(0)
            columnValuesArray(2) = parentImmobiliRowByFK__Preventivi(0)
            columnValuesArray(3) = parentAgentiRowByFK__Preventiv__IdAge__1B0907CE(0)
            columnValuesArray(4) = Appuntamento
            columnValuesArray(5) = PreventivoDoc
            columnValuesArray(6) = parentTipoOffertaImmobileRowByFK__Preventiv__Codic__117F9D94(0)
            columnValuesArray(7) = SysTimestamp
            columnValuesArray(8) = Agente
            columnValuesArray(9) = Nome
            columnValuesArray(10) = Cognome
            columnValuesArray(11) = Descrizione
            rowPreventiviRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPreventiviRow)
            Return rowPreventiviRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdPreventivo(ByVal IdPreventivo As Integer) As PreventiviRow
            Return CType(Me.Rows.Find(New Object() {IdPreventivo}),PreventiviRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreventiviDataTable = CType(MyBase.Clone,PreventiviDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreventiviDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdPreventivo = MyBase.Columns("IdPreventivo")
            Me.columnIdCliente = MyBase.Columns("IdCliente")
            Me.columnIdImmobile = MyBase.Columns("IdImmobile")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnAppuntamento = MyBase.Columns("Appuntamento")
            Me.columnPreventivoDoc = MyBase.Columns("PreventivoDoc")
            Me.columnCodiceTipoOffertaImmobile = MyBase.Columns("CodiceTipoOffertaImmobile")
            Me.columnSysTimestamp = MyBase.Columns("SysTimestamp")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnPreventivoDoc = New Global.System.Data.DataColumn("PreventivoDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreventivoDoc)
            Me.columnCodiceTipoOffertaImmobile = New Global.System.Data.DataColumn("CodiceTipoOffertaImmobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoOffertaImmobile)
            Me.columnSysTimestamp = New Global.System.Data.DataColumn("SysTimestamp", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysTimestamp)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdPreventivo}, true))
            Me.columnIdPreventivo.AutoIncrement = true
            Me.columnIdPreventivo.AllowDBNull = false
            Me.columnIdPreventivo.ReadOnly = true
            Me.columnIdPreventivo.Unique = true
            Me.columnIdCliente.AllowDBNull = false
            Me.columnIdImmobile.AllowDBNull = false
            Me.columnIdAgente.AllowDBNull = false
            Me.columnPreventivoDoc.MaxLength = 2147483647
            Me.columnCodiceTipoOffertaImmobile.MaxLength = 200
            Me.columnSysTimestamp.ReadOnly = true
            Me.columnAgente.MaxLength = 200
            Me.columnNome.MaxLength = 200
            Me.columnCognome.MaxLength = 200
            Me.columnDescrizione.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPreventiviRow() As PreventiviRow
            Return CType(Me.NewRow,PreventiviRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreventiviRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreventiviRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PreventiviRowChangedEvent) Is Nothing) Then
                RaiseEvent PreventiviRowChanged(Me, New PreventiviRowChangeEvent(CType(e.Row,PreventiviRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PreventiviRowChangingEvent) Is Nothing) Then
                RaiseEvent PreventiviRowChanging(Me, New PreventiviRowChangeEvent(CType(e.Row,PreventiviRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
