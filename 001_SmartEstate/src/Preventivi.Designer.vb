<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preventivi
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
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla usando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IdPreventivoLabel As System.Windows.Forms.Label
        Dim IdClienteLabel As System.Windows.Forms.Label
        Dim IdImmobileLabel As System.Windows.Forms.Label
        Dim IdAgenteLabel As System.Windows.Forms.Label
        Dim AppuntamentoLabel As System.Windows.Forms.Label
        Dim CodiceTipoOffertaImmobileLabel As System.Windows.Forms.Label
        Dim AgenteLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preventivi))
        Me.SmartEstateDataSet = New SmartEstate.SmartEstateDataSet
        Me.PreventiviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreventiviTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.PreventiviTableAdapter
        Me.PreventiviBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PreventiviBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IdPreventivoLabel1 = New System.Windows.Forms.Label
        Me.IdClienteComboBox = New System.Windows.Forms.ComboBox
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdImmobileLabel1 = New System.Windows.Forms.Label
        Me.IdAgenteComboBox = New System.Windows.Forms.ComboBox
        Me.AgentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppuntamentoDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CodiceTipoOffertaImmobileComboBox = New System.Windows.Forms.ComboBox
        Me.TipoOffertaImmobileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgenteTextBox = New System.Windows.Forms.TextBox
        Me.NomeTextBox = New System.Windows.Forms.TextBox
        Me.CognomeTextBox = New System.Windows.Forms.TextBox
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox
        Me.ClientiTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.ClientiTableAdapter
        Me.AgentiTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.AgentiTableAdapter
        Me.TipoOffertaImmobileTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.TipoOffertaImmobileTableAdapter
        IdPreventivoLabel = New System.Windows.Forms.Label
        IdClienteLabel = New System.Windows.Forms.Label
        IdImmobileLabel = New System.Windows.Forms.Label
        IdAgenteLabel = New System.Windows.Forms.Label
        AppuntamentoLabel = New System.Windows.Forms.Label
        CodiceTipoOffertaImmobileLabel = New System.Windows.Forms.Label
        AgenteLabel = New System.Windows.Forms.Label
        NomeLabel = New System.Windows.Forms.Label
        CognomeLabel = New System.Windows.Forms.Label
        DescrizioneLabel = New System.Windows.Forms.Label
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreventiviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreventiviBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreventiviBindingNavigator.SuspendLayout()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoOffertaImmobileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdPreventivoLabel
        '
        IdPreventivoLabel.AutoSize = True
        IdPreventivoLabel.Location = New System.Drawing.Point(12, 35)
        IdPreventivoLabel.Name = "IdPreventivoLabel"
        IdPreventivoLabel.Size = New System.Drawing.Size(73, 13)
        IdPreventivoLabel.TabIndex = 1
        IdPreventivoLabel.Text = "Id Preventivo:"
        '
        'IdClienteLabel
        '
        IdClienteLabel.AutoSize = True
        IdClienteLabel.Location = New System.Drawing.Point(12, 96)
        IdClienteLabel.Name = "IdClienteLabel"
        IdClienteLabel.Size = New System.Drawing.Size(54, 13)
        IdClienteLabel.TabIndex = 3
        IdClienteLabel.Text = "Id Cliente:"
        '
        'IdImmobileLabel
        '
        IdImmobileLabel.AutoSize = True
        IdImmobileLabel.Location = New System.Drawing.Point(12, 65)
        IdImmobileLabel.Name = "IdImmobileLabel"
        IdImmobileLabel.Size = New System.Drawing.Size(63, 13)
        IdImmobileLabel.TabIndex = 5
        IdImmobileLabel.Text = "Id Immobile:"
        '
        'IdAgenteLabel
        '
        IdAgenteLabel.AutoSize = True
        IdAgenteLabel.Location = New System.Drawing.Point(12, 123)
        IdAgenteLabel.Name = "IdAgenteLabel"
        IdAgenteLabel.Size = New System.Drawing.Size(56, 13)
        IdAgenteLabel.TabIndex = 7
        IdAgenteLabel.Text = "Id Agente:"
        '
        'AppuntamentoLabel
        '
        AppuntamentoLabel.AutoSize = True
        AppuntamentoLabel.Location = New System.Drawing.Point(12, 151)
        AppuntamentoLabel.Name = "AppuntamentoLabel"
        AppuntamentoLabel.Size = New System.Drawing.Size(79, 13)
        AppuntamentoLabel.TabIndex = 9
        AppuntamentoLabel.Text = "Appuntamento:"
        '
        'CodiceTipoOffertaImmobileLabel
        '
        CodiceTipoOffertaImmobileLabel.AutoSize = True
        CodiceTipoOffertaImmobileLabel.Location = New System.Drawing.Point(12, 176)
        CodiceTipoOffertaImmobileLabel.Name = "CodiceTipoOffertaImmobileLabel"
        CodiceTipoOffertaImmobileLabel.Size = New System.Drawing.Size(146, 13)
        CodiceTipoOffertaImmobileLabel.TabIndex = 11
        CodiceTipoOffertaImmobileLabel.Text = "Codice Tipo Offerta Immobile:"
        '
        'AgenteLabel
        '
        AgenteLabel.AutoSize = True
        AgenteLabel.Location = New System.Drawing.Point(12, 203)
        AgenteLabel.Name = "AgenteLabel"
        AgenteLabel.Size = New System.Drawing.Size(44, 13)
        AgenteLabel.TabIndex = 13
        AgenteLabel.Text = "Agente:"
        AgenteLabel.Visible = False
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(12, 229)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 15
        NomeLabel.Text = "Nome:"
        NomeLabel.Visible = False
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(12, 255)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 17
        CognomeLabel.Text = "Cognome:"
        CognomeLabel.Visible = False
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(12, 281)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 19
        DescrizioneLabel.Text = "Descrizione:"
        DescrizioneLabel.Visible = False
        '
        'SmartEstateDataSet
        '
        Me.SmartEstateDataSet.DataSetName = "SmartEstateDataSet"
        Me.SmartEstateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PreventiviBindingSource
        '
        Me.PreventiviBindingSource.DataMember = "Preventivi"
        Me.PreventiviBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'PreventiviTableAdapter
        '
        Me.PreventiviTableAdapter.ClearBeforeFill = True
        '
        'PreventiviBindingNavigator
        '
        Me.PreventiviBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PreventiviBindingNavigator.BindingSource = Me.PreventiviBindingSource
        Me.PreventiviBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PreventiviBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PreventiviBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PreventiviBindingNavigatorSaveItem})
        Me.PreventiviBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PreventiviBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PreventiviBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PreventiviBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PreventiviBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PreventiviBindingNavigator.Name = "PreventiviBindingNavigator"
        Me.PreventiviBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PreventiviBindingNavigator.Size = New System.Drawing.Size(372, 25)
        Me.PreventiviBindingNavigator.TabIndex = 0
        Me.PreventiviBindingNavigator.Text = "BindingNavigator1"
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
        'PreventiviBindingNavigatorSaveItem
        '
        Me.PreventiviBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PreventiviBindingNavigatorSaveItem.Image = CType(resources.GetObject("PreventiviBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PreventiviBindingNavigatorSaveItem.Name = "PreventiviBindingNavigatorSaveItem"
        Me.PreventiviBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PreventiviBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdPreventivoLabel1
        '
        Me.IdPreventivoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IdPreventivoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "IdPreventivo", True))
        Me.IdPreventivoLabel1.Location = New System.Drawing.Point(164, 35)
        Me.IdPreventivoLabel1.Name = "IdPreventivoLabel1"
        Me.IdPreventivoLabel1.Size = New System.Drawing.Size(200, 23)
        Me.IdPreventivoLabel1.TabIndex = 2
        '
        'IdClienteComboBox
        '
        Me.IdClienteComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PreventiviBindingSource, "IdCliente", True))
        Me.IdClienteComboBox.DataSource = Me.ClientiBindingSource
        Me.IdClienteComboBox.DisplayMember = "Nome"
        Me.IdClienteComboBox.FormattingEnabled = True
        Me.IdClienteComboBox.Location = New System.Drawing.Point(164, 93)
        Me.IdClienteComboBox.Name = "IdClienteComboBox"
        Me.IdClienteComboBox.Size = New System.Drawing.Size(200, 21)
        Me.IdClienteComboBox.TabIndex = 4
        Me.IdClienteComboBox.ValueMember = "IdCliente"
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'IdImmobileLabel1
        '
        Me.IdImmobileLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IdImmobileLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "IdImmobile", True))
        Me.IdImmobileLabel1.Location = New System.Drawing.Point(164, 65)
        Me.IdImmobileLabel1.Name = "IdImmobileLabel1"
        Me.IdImmobileLabel1.Size = New System.Drawing.Size(200, 23)
        Me.IdImmobileLabel1.TabIndex = 6
        '
        'IdAgenteComboBox
        '
        Me.IdAgenteComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PreventiviBindingSource, "IdAgente", True))
        Me.IdAgenteComboBox.DataSource = Me.AgentiBindingSource
        Me.IdAgenteComboBox.DisplayMember = "Nome"
        Me.IdAgenteComboBox.FormattingEnabled = True
        Me.IdAgenteComboBox.Location = New System.Drawing.Point(164, 120)
        Me.IdAgenteComboBox.Name = "IdAgenteComboBox"
        Me.IdAgenteComboBox.Size = New System.Drawing.Size(200, 21)
        Me.IdAgenteComboBox.TabIndex = 8
        Me.IdAgenteComboBox.ValueMember = "IdAgente"
        '
        'AgentiBindingSource
        '
        Me.AgentiBindingSource.DataMember = "Agenti"
        Me.AgentiBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'AppuntamentoDateTimePicker
        '
        Me.AppuntamentoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PreventiviBindingSource, "Appuntamento", True))
        Me.AppuntamentoDateTimePicker.Location = New System.Drawing.Point(164, 147)
        Me.AppuntamentoDateTimePicker.Name = "AppuntamentoDateTimePicker"
        Me.AppuntamentoDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.AppuntamentoDateTimePicker.TabIndex = 10
        '
        'CodiceTipoOffertaImmobileComboBox
        '
        Me.CodiceTipoOffertaImmobileComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PreventiviBindingSource, "CodiceTipoOffertaImmobile", True))
        Me.CodiceTipoOffertaImmobileComboBox.DataSource = Me.TipoOffertaImmobileBindingSource
        Me.CodiceTipoOffertaImmobileComboBox.DisplayMember = "Descrizione"
        Me.CodiceTipoOffertaImmobileComboBox.FormattingEnabled = True
        Me.CodiceTipoOffertaImmobileComboBox.Location = New System.Drawing.Point(164, 173)
        Me.CodiceTipoOffertaImmobileComboBox.Name = "CodiceTipoOffertaImmobileComboBox"
        Me.CodiceTipoOffertaImmobileComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CodiceTipoOffertaImmobileComboBox.TabIndex = 12
        Me.CodiceTipoOffertaImmobileComboBox.ValueMember = "CodiceTipoOffertaImmobile"
        '
        'TipoOffertaImmobileBindingSource
        '
        Me.TipoOffertaImmobileBindingSource.DataMember = "TipoOffertaImmobile"
        Me.TipoOffertaImmobileBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'AgenteTextBox
        '
        Me.AgenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "Agente", True))
        Me.AgenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.AgentiBindingSource, "Nome", True))
        Me.AgenteTextBox.Location = New System.Drawing.Point(164, 200)
        Me.AgenteTextBox.Name = "AgenteTextBox"
        Me.AgenteTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AgenteTextBox.TabIndex = 14
        Me.AgenteTextBox.Visible = False
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "Nome", True))
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ClientiBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(164, 226)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NomeTextBox.TabIndex = 16
        Me.NomeTextBox.Visible = False
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "Cognome", True))
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ClientiBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(164, 252)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CognomeTextBox.TabIndex = 18
        Me.CognomeTextBox.Visible = False
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreventiviBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TipoOffertaImmobileBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(164, 278)
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescrizioneTextBox.TabIndex = 20
        Me.DescrizioneTextBox.Visible = False
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'AgentiTableAdapter
        '
        Me.AgentiTableAdapter.ClearBeforeFill = True
        '
        'TipoOffertaImmobileTableAdapter
        '
        Me.TipoOffertaImmobileTableAdapter.ClearBeforeFill = True
        '
        'Preventivi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 199)
        Me.Controls.Add(IdPreventivoLabel)
        Me.Controls.Add(Me.IdPreventivoLabel1)
        Me.Controls.Add(IdClienteLabel)
        Me.Controls.Add(Me.IdClienteComboBox)
        Me.Controls.Add(IdImmobileLabel)
        Me.Controls.Add(Me.IdImmobileLabel1)
        Me.Controls.Add(IdAgenteLabel)
        Me.Controls.Add(Me.IdAgenteComboBox)
        Me.Controls.Add(AppuntamentoLabel)
        Me.Controls.Add(Me.AppuntamentoDateTimePicker)
        Me.Controls.Add(CodiceTipoOffertaImmobileLabel)
        Me.Controls.Add(Me.CodiceTipoOffertaImmobileComboBox)
        Me.Controls.Add(AgenteLabel)
        Me.Controls.Add(Me.AgenteTextBox)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(CognomeLabel)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Controls.Add(DescrizioneLabel)
        Me.Controls.Add(Me.DescrizioneTextBox)
        Me.Controls.Add(Me.PreventiviBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Preventivi"
        Me.Text = "Preventivi"
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreventiviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreventiviBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreventiviBindingNavigator.ResumeLayout(False)
        Me.PreventiviBindingNavigator.PerformLayout()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoOffertaImmobileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SmartEstateDataSet As SmartEstate.SmartEstateDataSet
    Friend WithEvents PreventiviBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreventiviTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.PreventiviTableAdapter
    Friend WithEvents PreventiviBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PreventiviBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdPreventivoLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdClienteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IdImmobileLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdAgenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AppuntamentoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CodiceTipoOffertaImmobileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AgenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientiTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.ClientiTableAdapter
    Friend WithEvents AgentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgentiTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.AgentiTableAdapter
    Friend WithEvents TipoOffertaImmobileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoOffertaImmobileTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.TipoOffertaImmobileTableAdapter
End Class
