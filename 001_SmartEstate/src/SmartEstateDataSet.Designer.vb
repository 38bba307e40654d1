'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SmartEstateDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SmartEstateDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAgenti As AgentiDataTable
    
    Private tableAgenzie As AgenzieDataTable
    
    Private tableClienti As ClientiDataTable
    
    Private tableContratti As ContrattiDataTable
    
    Private tableImmobili As ImmobiliDataTable
    
    Private tableOfferte As OfferteDataTable
    
    Private tablePreventivi As PreventiviDataTable
    
    Private tableTipoImmobile As TipoImmobileDataTable
    
    Private tableTipoOffertaImmobile As TipoOffertaImmobileDataTable
    
    Private relationFK__Agenti__IdAgenzi__117F9D94 As Global.System.Data.DataRelation
    
    Private relationFK__Clienti__IdAgenz__1273C1CD As Global.System.Data.DataRelation
    
    Private relationFK__Contratti__Codic__1367E606 As Global.System.Data.DataRelation
    
    Private relationFK__Immobili__Codice__15502E78 As Global.System.Data.DataRelation
    
    Private relationFK__Immobili__IdAgen__164452B1 As Global.System.Data.DataRelation
    
    Private relationFK__Offerte__CodiceT__173876EA As Global.System.Data.DataRelation
    
    Private relationFK__Offerte__IdPreve__182C9B23 As Global.System.Data.DataRelation
    
    Private relationFK__Preventiv__Codic__117F9D94 As Global.System.Data.DataRelation
    
    Private relationFK__Preventiv__IdAge__1B0907CE As Global.System.Data.DataRelation
    
    Private relationFK__Preventiv__IdCli__1920BF5C As Global.System.Data.DataRelation
    
    Private relationFK__Preventivi As Global.System.Data.DataRelation
    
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
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Agenti")) Is Nothing) Then
                MyBase.Tables.Add(New AgentiDataTable(ds.Tables("Agenti")))
            End If
            If (Not (ds.Tables("Agenzie")) Is Nothing) Then
                MyBase.Tables.Add(New AgenzieDataTable(ds.Tables("Agenzie")))
            End If
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Contratti")) Is Nothing) Then
                MyBase.Tables.Add(New ContrattiDataTable(ds.Tables("Contratti")))
            End If
            If (Not (ds.Tables("Immobili")) Is Nothing) Then
                MyBase.Tables.Add(New ImmobiliDataTable(ds.Tables("Immobili")))
            End If
            If (Not (ds.Tables("Offerte")) Is Nothing) Then
                MyBase.Tables.Add(New OfferteDataTable(ds.Tables("Offerte")))
            End If
            If (Not (ds.Tables("Preventivi")) Is Nothing) Then
                MyBase.Tables.Add(New PreventiviDataTable(ds.Tables("Preventivi")))
            End If
            If (Not (ds.Tables("TipoImmobile")) Is Nothing) Then
                MyBase.Tables.Add(New TipoImmobileDataTable(ds.Tables("TipoImmobile")))
            End If
            If (Not (ds.Tables("TipoOffertaImmobile")) Is Nothing) Then
                MyBase.Tables.Add(New TipoOffertaImmobileDataTable(ds.Tables("TipoOffertaImmobile")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agenti() As AgentiDataTable
        Get
            Return Me.tableAgenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agenzie() As AgenzieDataTable
        Get
            Return Me.tableAgenzie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contratti() As ContrattiDataTable
        Get
            Return Me.tableContratti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Immobili() As ImmobiliDataTable
        Get
            Return Me.tableImmobili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Offerte() As OfferteDataTable
        Get
            Return Me.tableOfferte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Preventivi() As PreventiviDataTable
        Get
            Return Me.tablePreventivi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoImmobile() As TipoImmobileDataTable
        Get
            Return Me.tableTipoImmobile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoOffertaImmobile() As TipoOffertaImmobileDataTable
        Get
            Return Me.tableTipoOffertaImmobile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Agenti")) Is Nothing) Then
                MyBase.Tables.Add(New AgentiDataTable(ds.Tables("Agenti")))
            End If
            If (Not (ds.Tables("Agenzie")) Is Nothing) Then
                MyBase.Tables.Add(New AgenzieDataTable(ds.Tables("Agenzie")))
            End If
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Contratti")) Is Nothing) Then
                MyBase.Tables.Add(New ContrattiDataTable(ds.Tables("Contratti")))
            End If
            If (Not (ds.Tables("Immobili")) Is Nothing) Then
                MyBase.Tables.Add(New ImmobiliDataTable(ds.Tables("Immobili")))
            End If
            If (Not (ds.Tables("Offerte")) Is Nothing) Then
                MyBase.Tables.Add(New OfferteDataTable(ds.Tables("Offerte")))
            End If
            If (Not (ds.Tables("Preventivi")) Is Nothing) Then
                MyBase.Tables.Add(New PreventiviDataTable(ds.Tables("Preventivi")))
            End If
            If (Not (ds.Tables("TipoImmobile")) Is Nothing) Then
                MyBase.Tables.Add(New TipoImmobileDataTable(ds.Tables("TipoImmobile")))
            End If
            If (Not (ds.Tables("TipoOffertaImmobile")) Is Nothing) Then
                MyBase.Tables.Add(New TipoOffertaImmobileDataTable(ds.Tables("TipoOffertaImmobile")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableAgenzie = CType(MyBase.Tables("Agenzie"),AgenzieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgenzie) Is Nothing) Then
                Me.tableAgenzie.InitVars
            End If
        End If
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableContratti = CType(MyBase.Tables("Contratti"),ContrattiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContratti) Is Nothing) Then
                Me.tableContratti.InitVars
            End If
        End If
        Me.tableImmobili = CType(MyBase.Tables("Immobili"),ImmobiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImmobili) Is Nothing) Then
                Me.tableImmobili.InitVars
            End If
        End If
        Me.tableOfferte = CType(MyBase.Tables("Offerte"),OfferteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferte) Is Nothing) Then
                Me.tableOfferte.InitVars
            End If
        End If
        Me.tablePreventivi = CType(MyBase.Tables("Preventivi"),PreventiviDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreventivi) Is Nothing) Then
                Me.tablePreventivi.InitVars
            End If
        End If
        Me.tableTipoImmobile = CType(MyBase.Tables("TipoImmobile"),TipoImmobileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoImmobile) Is Nothing) Then
                Me.tableTipoImmobile.InitVars
            End If
        End If
        Me.tableTipoOffertaImmobile = CType(MyBase.Tables("TipoOffertaImmobile"),TipoOffertaImmobileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoOffertaImmobile) Is Nothing) Then
                Me.tableTipoOffertaImmobile.InitVars
            End If
        End If
        Me.relationFK__Agenti__IdAgenzi__117F9D94 = Me.Relations("FK__Agenti__IdAgenzi__117F9D94")
        Me.relationFK__Clienti__IdAgenz__1273C1CD = Me.Relations("FK__Clienti__IdAgenz__1273C1CD")
        Me.relationFK__Contratti__Codic__1367E606 = Me.Relations("FK__Contratti__Codic__1367E606")
        Me.relationFK__Immobili__Codice__15502E78 = Me.Relations("FK__Immobili__Codice__15502E78")
        Me.relationFK__Immobili__IdAgen__164452B1 = Me.Relations("FK__Immobili__IdAgen__164452B1")
        Me.relationFK__Offerte__CodiceT__173876EA = Me.Relations("FK__Offerte__CodiceT__173876EA")
        Me.relationFK__Offerte__IdPreve__182C9B23 = Me.Relations("FK__Offerte__IdPreve__182C9B23")
        Me.relationFK__Preventiv__Codic__117F9D94 = Me.Relations("FK__Preventiv__Codic__117F9D94")
        Me.relationFK__Preventiv__IdAge__1B0907CE = Me.Relations("FK__Preventiv__IdAge__1B0907CE")
        Me.relationFK__Preventiv__IdCli__1920BF5C = Me.Relations("FK__Preventiv__IdCli__1920BF5C")
        Me.relationFK__Preventivi = Me.Relations("FK__Preventivi")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SmartEstateDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SmartEstateDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgenti = New AgentiDataTable()
        MyBase.Tables.Add(Me.tableAgenti)
        Me.tableAgenzie = New AgenzieDataTable()
        MyBase.Tables.Add(Me.tableAgenzie)
        Me.tableClienti = New ClientiDataTable()
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableContratti = New ContrattiDataTable()
        MyBase.Tables.Add(Me.tableContratti)
        Me.tableImmobili = New ImmobiliDataTable()
        MyBase.Tables.Add(Me.tableImmobili)
        Me.tableOfferte = New OfferteDataTable()
        MyBase.Tables.Add(Me.tableOfferte)
        Me.tablePreventivi = New PreventiviDataTable()
        MyBase.Tables.Add(Me.tablePreventivi)
        Me.tableTipoImmobile = New TipoImmobileDataTable()
        MyBase.Tables.Add(Me.tableTipoImmobile)
        Me.tableTipoOffertaImmobile = New TipoOffertaImmobileDataTable()
        MyBase.Tables.Add(Me.tableTipoOffertaImmobile)
        Me.relationFK__Agenti__IdAgenzi__117F9D94 = New Global.System.Data.DataRelation("FK__Agenti__IdAgenzi__117F9D94", New Global.System.Data.DataColumn() {Me.tableAgenzie.IdAgenziaColumn}, New Global.System.Data.DataColumn() {Me.tableAgenti.IdAgenziaColumn}, false)
        Me.Relations.Add(Me.relationFK__Agenti__IdAgenzi__117F9D94)
        Me.relationFK__Clienti__IdAgenz__1273C1CD = New Global.System.Data.DataRelation("FK__Clienti__IdAgenz__1273C1CD", New Global.System.Data.DataColumn() {Me.tableAgenzie.IdAgenziaColumn}, New Global.System.Data.DataColumn() {Me.tableClienti.IdAgenziaColumn}, false)
        Me.Relations.Add(Me.relationFK__Clienti__IdAgenz__1273C1CD)
        Me.relationFK__Contratti__Codic__1367E606 = New Global.System.Data.DataRelation("FK__Contratti__Codic__1367E606", New Global.System.Data.DataColumn() {Me.tableTipoOffertaImmobile.CodiceTipoOffertaImmobileColumn}, New Global.System.Data.DataColumn() {Me.tableContratti.CodiceTipoOffertaImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Contratti__Codic__1367E606)
        Me.relationFK__Immobili__Codice__15502E78 = New Global.System.Data.DataRelation("FK__Immobili__Codice__15502E78", New Global.System.Data.DataColumn() {Me.tableTipoImmobile.CodiceTipoImmobileColumn}, New Global.System.Data.DataColumn() {Me.tableImmobili.CodiceTipoImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Immobili__Codice__15502E78)
        Me.relationFK__Immobili__IdAgen__164452B1 = New Global.System.Data.DataRelation("FK__Immobili__IdAgen__164452B1", New Global.System.Data.DataColumn() {Me.tableAgenzie.IdAgenziaColumn}, New Global.System.Data.DataColumn() {Me.tableImmobili.IdAgenziaColumn}, false)
        Me.Relations.Add(Me.relationFK__Immobili__IdAgen__164452B1)
        Me.relationFK__Offerte__CodiceT__173876EA = New Global.System.Data.DataRelation("FK__Offerte__CodiceT__173876EA", New Global.System.Data.DataColumn() {Me.tableTipoOffertaImmobile.CodiceTipoOffertaImmobileColumn}, New Global.System.Data.DataColumn() {Me.tableOfferte.CodiceTipoOffertaImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Offerte__CodiceT__173876EA)
        Me.relationFK__Offerte__IdPreve__182C9B23 = New Global.System.Data.DataRelation("FK__Offerte__IdPreve__182C9B23", New Global.System.Data.DataColumn() {Me.tablePreventivi.IdPreventivoColumn}, New Global.System.Data.DataColumn() {Me.tableOfferte.IdPreventivoColumn}, false)
        Me.Relations.Add(Me.relationFK__Offerte__IdPreve__182C9B23)
        Me.relationFK__Preventiv__Codic__117F9D94 = New Global.System.Data.DataRelation("FK__Preventiv__Codic__117F9D94", New Global.System.Data.DataColumn() {Me.tableTipoOffertaImmobile.CodiceTipoOffertaImmobileColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.CodiceTipoOffertaImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__Codic__117F9D94)
        Me.relationFK__Preventiv__IdAge__1B0907CE = New Global.System.Data.DataRelation("FK__Preventiv__IdAge__1B0907CE", New Global.System.Data.DataColumn() {Me.tableAgenti.IdAgenteColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__IdAge__1B0907CE)
        Me.relationFK__Preventiv__IdCli__1920BF5C = New Global.System.Data.DataRelation("FK__Preventiv__IdCli__1920BF5C", New Global.System.Data.DataColumn() {Me.tableClienti.IdClienteColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdClienteColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventiv__IdCli__1920BF5C)
        Me.relationFK__Preventivi = New Global.System.Data.DataRelation("FK__Preventivi", New Global.System.Data.DataColumn() {Me.tableImmobili.IdImmobileColumn}, New Global.System.Data.DataColumn() {Me.tablePreventivi.IdImmobileColumn}, false)
        Me.Relations.Add(Me.relationFK__Preventivi)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAgenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAgenzie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContratti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImmobili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOfferte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePreventivi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipoImmobile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipoOffertaImmobile() As Boolean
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
        Dim ds As SmartEstateDataSet = New SmartEstateDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AgentiDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agenti"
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
        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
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
        
        Public Event AgentiRowChanging As AgentiRowChangeEventHandler
        
        Public Event AgentiRowChanged As AgentiRowChangeEventHandler
        
        Public Event AgentiRowDeleting As AgentiRowChangeEventHandler
        
        Public Event AgentiRowDeleted As AgentiRowChangeEventHandler
        
    End Class
    
End Class
