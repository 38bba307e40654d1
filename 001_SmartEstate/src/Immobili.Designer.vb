<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Immobili
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IdAgenziaLabel As System.Windows.Forms.Label
        Dim CodiceImmobileLabel As System.Windows.Forms.Label
        Dim CodiceTipoImmobileLabel As System.Windows.Forms.Label
        Dim RiferimentoInternoLabel As System.Windows.Forms.Label
        Dim DescrizioneLungaLabel As System.Windows.Forms.Label
        Dim DescrizioneBreveLabel As System.Windows.Forms.Label
        Dim DimensioneLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim ZonaLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim PrezzoMinLabel As System.Windows.Forms.Label
        Dim PrezzoMaxLabel As System.Windows.Forms.Label
        Dim SpeseCondominialiLabel As System.Windows.Forms.Label
        Dim IdImmobileLabel1 As System.Windows.Forms.Label
        Dim ValutazioneLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Immobili))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SmartEstateDataSet = New SmartEstate.SmartEstateDataSet
        Me.ImmobiliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImmobiliTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
        Me.ImmobiliBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ImmobiliBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ImmobiliDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdAgenziaComboBox = New System.Windows.Forms.ComboBox
        Me.AgenzieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodiceImmobileTextBox = New System.Windows.Forms.TextBox
        Me.CodiceTipoImmobileComboBox = New System.Windows.Forms.ComboBox
        Me.TipoImmobileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiferimentoInternoTextBox = New System.Windows.Forms.TextBox
        Me.DescrizioneLungaTextBox = New System.Windows.Forms.TextBox
        Me.DescrizioneBreveTextBox = New System.Windows.Forms.TextBox
        Me.DimensioneTextBox = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.ZonaTextBox = New System.Windows.Forms.TextBox
        Me.CittaTextBox = New System.Windows.Forms.TextBox
        Me.PrezzoMinTextBox = New System.Windows.Forms.TextBox
        Me.PrezzoMaxTextBox = New System.Windows.Forms.TextBox
        Me.SpeseCondominialiTextBox = New System.Windows.Forms.TextBox
        Me.IdImmobileLabel2 = New System.Windows.Forms.Label
        Me.AgenzieTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
        Me.TipoImmobileTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.TipoImmobileTableAdapter
        Me.cmdCarica = New System.Windows.Forms.Button
        Me.FiltraTipoImmobileToolStrip = New System.Windows.Forms.ToolStrip
        Me.CodiceTipoImmobileToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.comboFiltroTipoImmobile = New System.Windows.Forms.ToolStripComboBox
        Me.FiltraTipoImmobileToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PreventiviTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.PreventiviTableAdapter
        Me.PreventiviDataGridView = New System.Windows.Forms.DataGridView
        Me.AppuntamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgenteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CognomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreventiviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.FotoPictureBox = New System.Windows.Forms.PictureBox
        Me.ValutazioneGaugeControl = New GaugeEditBox.GaugeControl
        IdAgenziaLabel = New System.Windows.Forms.Label
        CodiceImmobileLabel = New System.Windows.Forms.Label
        CodiceTipoImmobileLabel = New System.Windows.Forms.Label
        RiferimentoInternoLabel = New System.Windows.Forms.Label
        DescrizioneLungaLabel = New System.Windows.Forms.Label
        DescrizioneBreveLabel = New System.Windows.Forms.Label
        DimensioneLabel = New System.Windows.Forms.Label
        IndirizzoLabel = New System.Windows.Forms.Label
        CAPLabel = New System.Windows.Forms.Label
        ZonaLabel = New System.Windows.Forms.Label
        CittaLabel = New System.Windows.Forms.Label
        PrezzoMinLabel = New System.Windows.Forms.Label
        PrezzoMaxLabel = New System.Windows.Forms.Label
        SpeseCondominialiLabel = New System.Windows.Forms.Label
        IdImmobileLabel1 = New System.Windows.Forms.Label
        ValutazioneLabel = New System.Windows.Forms.Label
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImmobiliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImmobiliBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImmobiliBindingNavigator.SuspendLayout()
        CType(Me.ImmobiliDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoImmobileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FiltraTipoImmobileToolStrip.SuspendLayout()
        CType(Me.PreventiviDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreventiviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdAgenziaLabel
        '
        IdAgenziaLabel.AutoSize = True
        IdAgenziaLabel.Location = New System.Drawing.Point(6, 44)
        IdAgenziaLabel.Name = "IdAgenziaLabel"
        IdAgenziaLabel.Size = New System.Drawing.Size(60, 13)
        IdAgenziaLabel.TabIndex = 4
        IdAgenziaLabel.Text = "Id Agenzia:"
        '
        'CodiceImmobileLabel
        '
        CodiceImmobileLabel.AutoSize = True
        CodiceImmobileLabel.Location = New System.Drawing.Point(6, 71)
        CodiceImmobileLabel.Name = "CodiceImmobileLabel"
        CodiceImmobileLabel.Size = New System.Drawing.Size(87, 13)
        CodiceImmobileLabel.TabIndex = 6
        CodiceImmobileLabel.Text = "Codice Immobile:"
        '
        'CodiceTipoImmobileLabel
        '
        CodiceTipoImmobileLabel.AutoSize = True
        CodiceTipoImmobileLabel.Location = New System.Drawing.Point(6, 97)
        CodiceTipoImmobileLabel.Name = "CodiceTipoImmobileLabel"
        CodiceTipoImmobileLabel.Size = New System.Drawing.Size(111, 13)
        CodiceTipoImmobileLabel.TabIndex = 8
        CodiceTipoImmobileLabel.Text = "Codice Tipo Immobile:"
        '
        'RiferimentoInternoLabel
        '
        RiferimentoInternoLabel.AutoSize = True
        RiferimentoInternoLabel.Location = New System.Drawing.Point(6, 124)
        RiferimentoInternoLabel.Name = "RiferimentoInternoLabel"
        RiferimentoInternoLabel.Size = New System.Drawing.Size(99, 13)
        RiferimentoInternoLabel.TabIndex = 10
        RiferimentoInternoLabel.Text = "Riferimento Interno:"
        '
        'DescrizioneLungaLabel
        '
        DescrizioneLungaLabel.AutoSize = True
        DescrizioneLungaLabel.Location = New System.Drawing.Point(6, 150)
        DescrizioneLungaLabel.Name = "DescrizioneLungaLabel"
        DescrizioneLungaLabel.Size = New System.Drawing.Size(98, 13)
        DescrizioneLungaLabel.TabIndex = 12
        DescrizioneLungaLabel.Text = "Descrizione Lunga:"
        '
        'DescrizioneBreveLabel
        '
        DescrizioneBreveLabel.AutoSize = True
        DescrizioneBreveLabel.Location = New System.Drawing.Point(6, 176)
        DescrizioneBreveLabel.Name = "DescrizioneBreveLabel"
        DescrizioneBreveLabel.Size = New System.Drawing.Size(96, 13)
        DescrizioneBreveLabel.TabIndex = 14
        DescrizioneBreveLabel.Text = "Descrizione Breve:"
        '
        'DimensioneLabel
        '
        DimensioneLabel.AutoSize = True
        DimensioneLabel.Location = New System.Drawing.Point(6, 205)
        DimensioneLabel.Name = "DimensioneLabel"
        DimensioneLabel.Size = New System.Drawing.Size(65, 13)
        DimensioneLabel.TabIndex = 16
        DimensioneLabel.Text = "Dimensione:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(6, 16)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 18
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(6, 42)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 20
        CAPLabel.Text = "CAP:"
        '
        'ZonaLabel
        '
        ZonaLabel.AutoSize = True
        ZonaLabel.Location = New System.Drawing.Point(6, 68)
        ZonaLabel.Name = "ZonaLabel"
        ZonaLabel.Size = New System.Drawing.Size(35, 13)
        ZonaLabel.TabIndex = 22
        ZonaLabel.Text = "Zona:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(6, 94)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 24
        CittaLabel.Text = "Citta:"
        '
        'PrezzoMinLabel
        '
        PrezzoMinLabel.AutoSize = True
        PrezzoMinLabel.Location = New System.Drawing.Point(6, 120)
        PrezzoMinLabel.Name = "PrezzoMinLabel"
        PrezzoMinLabel.Size = New System.Drawing.Size(62, 13)
        PrezzoMinLabel.TabIndex = 26
        PrezzoMinLabel.Text = "Prezzo Min:"
        '
        'PrezzoMaxLabel
        '
        PrezzoMaxLabel.AutoSize = True
        PrezzoMaxLabel.Location = New System.Drawing.Point(6, 146)
        PrezzoMaxLabel.Name = "PrezzoMaxLabel"
        PrezzoMaxLabel.Size = New System.Drawing.Size(65, 13)
        PrezzoMaxLabel.TabIndex = 28
        PrezzoMaxLabel.Text = "Prezzo Max:"
        '
        'SpeseCondominialiLabel
        '
        SpeseCondominialiLabel.AutoSize = True
        SpeseCondominialiLabel.Location = New System.Drawing.Point(6, 172)
        SpeseCondominialiLabel.Name = "SpeseCondominialiLabel"
        SpeseCondominialiLabel.Size = New System.Drawing.Size(102, 13)
        SpeseCondominialiLabel.TabIndex = 30
        SpeseCondominialiLabel.Text = "Spese Condominiali:"
        '
        'IdImmobileLabel1
        '
        IdImmobileLabel1.AutoSize = True
        IdImmobileLabel1.Location = New System.Drawing.Point(6, 17)
        IdImmobileLabel1.Name = "IdImmobileLabel1"
        IdImmobileLabel1.Size = New System.Drawing.Size(63, 13)
        IdImmobileLabel1.TabIndex = 33
        IdImmobileLabel1.Text = "Id Immobile:"
        '
        'ValutazioneLabel
        '
        ValutazioneLabel.AutoSize = True
        ValutazioneLabel.Location = New System.Drawing.Point(6, 202)
        ValutazioneLabel.Name = "ValutazioneLabel"
        ValutazioneLabel.Size = New System.Drawing.Size(65, 13)
        ValutazioneLabel.TabIndex = 31
        ValutazioneLabel.Text = "Valutazione:"
        '
        'SmartEstateDataSet
        '
        Me.SmartEstateDataSet.DataSetName = "SmartEstateDataSet"
        Me.SmartEstateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImmobiliBindingSource
        '
        Me.ImmobiliBindingSource.DataMember = "Immobili"
        Me.ImmobiliBindingSource.DataSource = Me.SmartEstateDataSet
        Me.ImmobiliBindingSource.Filter = ""
        '
        'ImmobiliTableAdapter
        '
        Me.ImmobiliTableAdapter.ClearBeforeFill = True
        '
        'ImmobiliBindingNavigator
        '
        Me.ImmobiliBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ImmobiliBindingNavigator.BindingSource = Me.ImmobiliBindingSource
        Me.ImmobiliBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ImmobiliBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ImmobiliBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ImmobiliBindingNavigatorSaveItem})
        Me.ImmobiliBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ImmobiliBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ImmobiliBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ImmobiliBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ImmobiliBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ImmobiliBindingNavigator.Name = "ImmobiliBindingNavigator"
        Me.ImmobiliBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ImmobiliBindingNavigator.Size = New System.Drawing.Size(742, 25)
        Me.ImmobiliBindingNavigator.TabIndex = 0
        Me.ImmobiliBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ImmobiliBindingNavigatorSaveItem
        '
        Me.ImmobiliBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImmobiliBindingNavigatorSaveItem.Image = CType(resources.GetObject("ImmobiliBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ImmobiliBindingNavigatorSaveItem.Name = "ImmobiliBindingNavigatorSaveItem"
        Me.ImmobiliBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ImmobiliBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ImmobiliDataGridView
        '
        Me.ImmobiliDataGridView.AutoGenerateColumns = False
        Me.ImmobiliDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn12})
        Me.ImmobiliDataGridView.DataSource = Me.ImmobiliBindingSource
        Me.ImmobiliDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.ImmobiliDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ImmobiliDataGridView.Name = "ImmobiliDataGridView"
        Me.ImmobiliDataGridView.Size = New System.Drawing.Size(742, 115)
        Me.ImmobiliDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CodiceImmobile"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CodiceImmobile"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RiferimentoInterno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "RiferimentoInterno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DescrizioneBreve"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DescrizioneBreve"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Dimensione"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dimensione"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Citta"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Citta"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'IdAgenziaComboBox
        '
        Me.IdAgenziaComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IdAgenziaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ImmobiliBindingSource, "IdAgenzia", True))
        Me.IdAgenziaComboBox.DataSource = Me.AgenzieBindingSource
        Me.IdAgenziaComboBox.DisplayMember = "RagioneSociale"
        Me.IdAgenziaComboBox.FormattingEnabled = True
        Me.IdAgenziaComboBox.Location = New System.Drawing.Point(123, 41)
        Me.IdAgenziaComboBox.Name = "IdAgenziaComboBox"
        Me.IdAgenziaComboBox.Size = New System.Drawing.Size(184, 21)
        Me.IdAgenziaComboBox.TabIndex = 5
        Me.IdAgenziaComboBox.ValueMember = "IdAgenzia"
        '
        'AgenzieBindingSource
        '
        Me.AgenzieBindingSource.DataMember = "Agenzie"
        Me.AgenzieBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'CodiceImmobileTextBox
        '
        Me.CodiceImmobileTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CodiceImmobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "CodiceImmobile", True))
        Me.CodiceImmobileTextBox.Location = New System.Drawing.Point(123, 68)
        Me.CodiceImmobileTextBox.Name = "CodiceImmobileTextBox"
        Me.CodiceImmobileTextBox.Size = New System.Drawing.Size(184, 20)
        Me.CodiceImmobileTextBox.TabIndex = 7
        '
        'CodiceTipoImmobileComboBox
        '
        Me.CodiceTipoImmobileComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CodiceTipoImmobileComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ImmobiliBindingSource, "CodiceTipoImmobile", True))
        Me.CodiceTipoImmobileComboBox.DataSource = Me.TipoImmobileBindingSource
        Me.CodiceTipoImmobileComboBox.DisplayMember = "Descrizione"
        Me.CodiceTipoImmobileComboBox.FormattingEnabled = True
        Me.CodiceTipoImmobileComboBox.Location = New System.Drawing.Point(123, 94)
        Me.CodiceTipoImmobileComboBox.Name = "CodiceTipoImmobileComboBox"
        Me.CodiceTipoImmobileComboBox.Size = New System.Drawing.Size(184, 21)
        Me.CodiceTipoImmobileComboBox.TabIndex = 9
        Me.CodiceTipoImmobileComboBox.ValueMember = "CodiceTipoImmobile"
        '
        'TipoImmobileBindingSource
        '
        Me.TipoImmobileBindingSource.DataMember = "TipoImmobile"
        Me.TipoImmobileBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'RiferimentoInternoTextBox
        '
        Me.RiferimentoInternoTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiferimentoInternoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "RiferimentoInterno", True))
        Me.RiferimentoInternoTextBox.Location = New System.Drawing.Point(123, 121)
        Me.RiferimentoInternoTextBox.Name = "RiferimentoInternoTextBox"
        Me.RiferimentoInternoTextBox.Size = New System.Drawing.Size(184, 20)
        Me.RiferimentoInternoTextBox.TabIndex = 11
        '
        'DescrizioneLungaTextBox
        '
        Me.DescrizioneLungaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescrizioneLungaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "DescrizioneLunga", True))
        Me.DescrizioneLungaTextBox.Location = New System.Drawing.Point(123, 147)
        Me.DescrizioneLungaTextBox.Name = "DescrizioneLungaTextBox"
        Me.DescrizioneLungaTextBox.Size = New System.Drawing.Size(184, 20)
        Me.DescrizioneLungaTextBox.TabIndex = 13
        '
        'DescrizioneBreveTextBox
        '
        Me.DescrizioneBreveTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescrizioneBreveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "DescrizioneBreve", True))
        Me.DescrizioneBreveTextBox.Location = New System.Drawing.Point(123, 173)
        Me.DescrizioneBreveTextBox.Name = "DescrizioneBreveTextBox"
        Me.DescrizioneBreveTextBox.Size = New System.Drawing.Size(184, 20)
        Me.DescrizioneBreveTextBox.TabIndex = 15
        '
        'DimensioneTextBox
        '
        Me.DimensioneTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DimensioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Dimensione", True))
        Me.DimensioneTextBox.Location = New System.Drawing.Point(123, 202)
        Me.DimensioneTextBox.Name = "DimensioneTextBox"
        Me.DimensioneTextBox.Size = New System.Drawing.Size(184, 20)
        Me.DimensioneTextBox.TabIndex = 17
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(123, 13)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(184, 20)
        Me.IndirizzoTextBox.TabIndex = 19
        '
        'CAPTextBox
        '
        Me.CAPTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(123, 39)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(184, 20)
        Me.CAPTextBox.TabIndex = 21
        '
        'ZonaTextBox
        '
        Me.ZonaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZonaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Zona", True))
        Me.ZonaTextBox.Location = New System.Drawing.Point(123, 65)
        Me.ZonaTextBox.Name = "ZonaTextBox"
        Me.ZonaTextBox.Size = New System.Drawing.Size(184, 20)
        Me.ZonaTextBox.TabIndex = 23
        '
        'CittaTextBox
        '
        Me.CittaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(123, 91)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(184, 20)
        Me.CittaTextBox.TabIndex = 25
        '
        'PrezzoMinTextBox
        '
        Me.PrezzoMinTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrezzoMinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "PrezzoMin", True))
        Me.PrezzoMinTextBox.Location = New System.Drawing.Point(123, 117)
        Me.PrezzoMinTextBox.Name = "PrezzoMinTextBox"
        Me.PrezzoMinTextBox.Size = New System.Drawing.Size(184, 20)
        Me.PrezzoMinTextBox.TabIndex = 27
        '
        'PrezzoMaxTextBox
        '
        Me.PrezzoMaxTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrezzoMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "PrezzoMax", True))
        Me.PrezzoMaxTextBox.Location = New System.Drawing.Point(123, 143)
        Me.PrezzoMaxTextBox.Name = "PrezzoMaxTextBox"
        Me.PrezzoMaxTextBox.Size = New System.Drawing.Size(184, 20)
        Me.PrezzoMaxTextBox.TabIndex = 29
        '
        'SpeseCondominialiTextBox
        '
        Me.SpeseCondominialiTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpeseCondominialiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "SpeseCondominiali", True))
        Me.SpeseCondominialiTextBox.Location = New System.Drawing.Point(123, 169)
        Me.SpeseCondominialiTextBox.Name = "SpeseCondominialiTextBox"
        Me.SpeseCondominialiTextBox.Size = New System.Drawing.Size(184, 20)
        Me.SpeseCondominialiTextBox.TabIndex = 31
        '
        'IdImmobileLabel2
        '
        Me.IdImmobileLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IdImmobileLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "IdImmobile", True))
        Me.IdImmobileLabel2.Location = New System.Drawing.Point(120, 7)
        Me.IdImmobileLabel2.Name = "IdImmobileLabel2"
        Me.IdImmobileLabel2.Size = New System.Drawing.Size(187, 23)
        Me.IdImmobileLabel2.TabIndex = 34
        '
        'AgenzieTableAdapter
        '
        Me.AgenzieTableAdapter.ClearBeforeFill = True
        '
        'TipoImmobileTableAdapter
        '
        Me.TipoImmobileTableAdapter.ClearBeforeFill = True
        '
        'cmdCarica
        '
        Me.cmdCarica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCarica.Location = New System.Drawing.Point(6, 282)
        Me.cmdCarica.Name = "cmdCarica"
        Me.cmdCarica.Size = New System.Drawing.Size(75, 27)
        Me.cmdCarica.TabIndex = 36
        Me.cmdCarica.Text = "Carica"
        Me.cmdCarica.UseVisualStyleBackColor = True
        '
        'FiltraTipoImmobileToolStrip
        '
        Me.FiltraTipoImmobileToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodiceTipoImmobileToolStripLabel, Me.comboFiltroTipoImmobile, Me.FiltraTipoImmobileToolStripButton})
        Me.FiltraTipoImmobileToolStrip.Location = New System.Drawing.Point(0, 140)
        Me.FiltraTipoImmobileToolStrip.Name = "FiltraTipoImmobileToolStrip"
        Me.FiltraTipoImmobileToolStrip.Size = New System.Drawing.Size(742, 25)
        Me.FiltraTipoImmobileToolStrip.TabIndex = 37
        Me.FiltraTipoImmobileToolStrip.Text = "FiltraTipoImmobileToolStrip"
        '
        'CodiceTipoImmobileToolStripLabel
        '
        Me.CodiceTipoImmobileToolStripLabel.Name = "CodiceTipoImmobileToolStripLabel"
        Me.CodiceTipoImmobileToolStripLabel.Size = New System.Drawing.Size(105, 22)
        Me.CodiceTipoImmobileToolStripLabel.Text = "CodiceTipoImmobile:"
        '
        'comboFiltroTipoImmobile
        '
        Me.comboFiltroTipoImmobile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboFiltroTipoImmobile.Name = "comboFiltroTipoImmobile"
        Me.comboFiltroTipoImmobile.Size = New System.Drawing.Size(100, 25)
        '
        'FiltraTipoImmobileToolStripButton
        '
        Me.FiltraTipoImmobileToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FiltraTipoImmobileToolStripButton.Name = "FiltraTipoImmobileToolStripButton"
        Me.FiltraTipoImmobileToolStripButton.Size = New System.Drawing.Size(97, 22)
        Me.FiltraTipoImmobileToolStripButton.Text = "FiltraTipoImmobile"
        '
        'PreventiviTableAdapter
        '
        Me.PreventiviTableAdapter.ClearBeforeFill = True
        '
        'PreventiviDataGridView
        '
        Me.PreventiviDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreventiviDataGridView.AutoGenerateColumns = False
        Me.PreventiviDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AppuntamentoDataGridViewTextBoxColumn, Me.AgenteDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.CognomeDataGridViewTextBoxColumn, Me.DescrizioneDataGridViewTextBoxColumn})
        Me.PreventiviDataGridView.DataSource = Me.PreventiviBindingSource
        Me.PreventiviDataGridView.Location = New System.Drawing.Point(337, 190)
        Me.PreventiviDataGridView.Name = "PreventiviDataGridView"
        Me.PreventiviDataGridView.Size = New System.Drawing.Size(393, 314)
        Me.PreventiviDataGridView.TabIndex = 37
        '
        'AppuntamentoDataGridViewTextBoxColumn
        '
        Me.AppuntamentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AppuntamentoDataGridViewTextBoxColumn.DataPropertyName = "Appuntamento"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.AppuntamentoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.AppuntamentoDataGridViewTextBoxColumn.HeaderText = "Appuntamento"
        Me.AppuntamentoDataGridViewTextBoxColumn.Name = "AppuntamentoDataGridViewTextBoxColumn"
        '
        'AgenteDataGridViewTextBoxColumn
        '
        Me.AgenteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AgenteDataGridViewTextBoxColumn.DataPropertyName = "Agente"
        Me.AgenteDataGridViewTextBoxColumn.HeaderText = "Agente"
        Me.AgenteDataGridViewTextBoxColumn.Name = "AgenteDataGridViewTextBoxColumn"
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        '
        'CognomeDataGridViewTextBoxColumn
        '
        Me.CognomeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CognomeDataGridViewTextBoxColumn.DataPropertyName = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.HeaderText = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.Name = "CognomeDataGridViewTextBoxColumn"
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        '
        'PreventiviBindingSource
        '
        Me.PreventiviBindingSource.DataMember = "FK__Preventivi"
        Me.PreventiviBindingSource.DataSource = Me.ImmobiliBindingSource
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(4, 168)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(324, 341)
        Me.TabControl1.TabIndex = 39
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(IdImmobileLabel1)
        Me.TabPage1.Controls.Add(Me.DimensioneTextBox)
        Me.TabPage1.Controls.Add(DimensioneLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneBreveTextBox)
        Me.TabPage1.Controls.Add(DescrizioneBreveLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneLungaTextBox)
        Me.TabPage1.Controls.Add(DescrizioneLungaLabel)
        Me.TabPage1.Controls.Add(Me.IdImmobileLabel2)
        Me.TabPage1.Controls.Add(Me.RiferimentoInternoTextBox)
        Me.TabPage1.Controls.Add(IdAgenziaLabel)
        Me.TabPage1.Controls.Add(RiferimentoInternoLabel)
        Me.TabPage1.Controls.Add(Me.IdAgenziaComboBox)
        Me.TabPage1.Controls.Add(Me.CodiceTipoImmobileComboBox)
        Me.TabPage1.Controls.Add(CodiceImmobileLabel)
        Me.TabPage1.Controls.Add(CodiceTipoImmobileLabel)
        Me.TabPage1.Controls.Add(Me.CodiceImmobileTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(316, 315)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Generale"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(ValutazioneLabel)
        Me.TabPage2.Controls.Add(Me.ValutazioneGaugeControl)
        Me.TabPage2.Controls.Add(IndirizzoLabel)
        Me.TabPage2.Controls.Add(Me.SpeseCondominialiTextBox)
        Me.TabPage2.Controls.Add(SpeseCondominialiLabel)
        Me.TabPage2.Controls.Add(Me.PrezzoMaxTextBox)
        Me.TabPage2.Controls.Add(PrezzoMaxLabel)
        Me.TabPage2.Controls.Add(Me.IndirizzoTextBox)
        Me.TabPage2.Controls.Add(Me.PrezzoMinTextBox)
        Me.TabPage2.Controls.Add(CAPLabel)
        Me.TabPage2.Controls.Add(PrezzoMinLabel)
        Me.TabPage2.Controls.Add(Me.CAPTextBox)
        Me.TabPage2.Controls.Add(Me.CittaTextBox)
        Me.TabPage2.Controls.Add(ZonaLabel)
        Me.TabPage2.Controls.Add(CittaLabel)
        Me.TabPage2.Controls.Add(Me.ZonaTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(316, 315)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Informazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.FotoPictureBox)
        Me.TabPage3.Controls.Add(Me.cmdCarica)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(316, 315)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Foto"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'FotoPictureBox
        '
        Me.FotoPictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ImmobiliBindingSource, "Foto", True))
        Me.FotoPictureBox.Location = New System.Drawing.Point(6, 6)
        Me.FotoPictureBox.Name = "FotoPictureBox"
        Me.FotoPictureBox.Size = New System.Drawing.Size(290, 270)
        Me.FotoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FotoPictureBox.TabIndex = 35
        Me.FotoPictureBox.TabStop = False
        '
        'ValutazioneGaugeControl
        '
        Me.ValutazioneGaugeControl.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImmobiliBindingSource, "Valutazione", True))
        Me.ValutazioneGaugeControl.Location = New System.Drawing.Point(123, 202)
        Me.ValutazioneGaugeControl.Max = 10
        Me.ValutazioneGaugeControl.Min = 0
        Me.ValutazioneGaugeControl.Name = "ValutazioneGaugeControl"
        Me.ValutazioneGaugeControl.Size = New System.Drawing.Size(184, 23)
        Me.ValutazioneGaugeControl.TabIndex = 32
        Me.ValutazioneGaugeControl.Value = 0
        '
        'Immobili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 516)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PreventiviDataGridView)
        Me.Controls.Add(Me.FiltraTipoImmobileToolStrip)
        Me.Controls.Add(Me.ImmobiliDataGridView)
        Me.Controls.Add(Me.ImmobiliBindingNavigator)
        Me.Name = "Immobili"
        Me.Text = "Immobili"
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImmobiliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImmobiliBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImmobiliBindingNavigator.ResumeLayout(False)
        Me.ImmobiliBindingNavigator.PerformLayout()
        CType(Me.ImmobiliDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoImmobileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FiltraTipoImmobileToolStrip.ResumeLayout(False)
        Me.FiltraTipoImmobileToolStrip.PerformLayout()
        CType(Me.PreventiviDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreventiviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SmartEstateDataSet As SmartEstate.SmartEstateDataSet
    Friend WithEvents ImmobiliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImmobiliTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
    Friend WithEvents ImmobiliBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImmobiliBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImmobiliDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdAgenziaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CodiceImmobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceTipoImmobileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RiferimentoInternoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneLungaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneBreveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DimensioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZonaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezzoMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezzoMaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpeseCondominialiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdImmobileLabel2 As System.Windows.Forms.Label
    Friend WithEvents FotoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AgenzieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgenzieTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
    Friend WithEvents TipoImmobileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoImmobileTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.TipoImmobileTableAdapter
    Friend WithEvents cmdCarica As System.Windows.Forms.Button
    Friend WithEvents FiltraTipoImmobileToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CodiceTipoImmobileToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FiltraTipoImmobileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents comboFiltroTipoImmobile As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreventiviBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreventiviTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.PreventiviTableAdapter
    Friend WithEvents PreventiviDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents AppuntamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgenteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CognomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValutazioneGaugeControl As GaugeEditBox.GaugeControl
End Class
