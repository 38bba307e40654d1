<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clienti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IdClienteLabel As System.Windows.Forms.Label
        Dim IdAgenziaLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim TelefonoPrefissoLabel As System.Windows.Forms.Label
        Dim TelefonoNumeroLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clienti))
        Me.SmartEstateDataSet = New SmartEstate.SmartEstateDataSet
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.ClientiTableAdapter
        Me.ClientiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.ClientiBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IdClienteLabel1 = New System.Windows.Forms.Label
        Me.IdAgenziaComboBox = New System.Windows.Forms.ComboBox
        Me.NomeTextBox = New System.Windows.Forms.TextBox
        Me.CognomeTextBox = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.CittaTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoPrefissoTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoNumeroTextBox = New System.Windows.Forms.TextBox
        Me.AgenzieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgenzieTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
        IdClienteLabel = New System.Windows.Forms.Label
        IdAgenziaLabel = New System.Windows.Forms.Label
        NomeLabel = New System.Windows.Forms.Label
        CognomeLabel = New System.Windows.Forms.Label
        IndirizzoLabel = New System.Windows.Forms.Label
        CAPLabel = New System.Windows.Forms.Label
        CittaLabel = New System.Windows.Forms.Label
        TelefonoPrefissoLabel = New System.Windows.Forms.Label
        TelefonoNumeroLabel = New System.Windows.Forms.Label
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientiBindingNavigator.SuspendLayout()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SmartEstateDataSet
        '
        Me.SmartEstateDataSet.DataSetName = "SmartEstateDataSet"
        Me.SmartEstateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'ClientiBindingNavigator
        '
        Me.ClientiBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ClientiBindingNavigator.BindingSource = Me.ClientiBindingSource
        Me.ClientiBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientiBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ClientiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ClientiBindingNavigatorSaveItem})
        Me.ClientiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientiBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientiBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientiBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientiBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientiBindingNavigator.Name = "ClientiBindingNavigator"
        Me.ClientiBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientiBindingNavigator.Size = New System.Drawing.Size(286, 25)
        Me.ClientiBindingNavigator.TabIndex = 0
        Me.ClientiBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'ClientiBindingNavigatorSaveItem
        '
        Me.ClientiBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClientiBindingNavigatorSaveItem.Image = CType(resources.GetObject("ClientiBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ClientiBindingNavigatorSaveItem.Name = "ClientiBindingNavigatorSaveItem"
        Me.ClientiBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ClientiBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdClienteLabel
        '
        IdClienteLabel.AutoSize = True
        IdClienteLabel.Location = New System.Drawing.Point(12, 37)
        IdClienteLabel.Name = "IdClienteLabel"
        IdClienteLabel.Size = New System.Drawing.Size(54, 13)
        IdClienteLabel.TabIndex = 1
        IdClienteLabel.Text = "Id Cliente:"
        '
        'IdClienteLabel1
        '
        Me.IdClienteLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "IdCliente", True))
        Me.IdClienteLabel1.Location = New System.Drawing.Point(110, 37)
        Me.IdClienteLabel1.Name = "IdClienteLabel1"
        Me.IdClienteLabel1.Size = New System.Drawing.Size(121, 23)
        Me.IdClienteLabel1.TabIndex = 2
        '
        'IdAgenziaLabel
        '
        IdAgenziaLabel.AutoSize = True
        IdAgenziaLabel.Location = New System.Drawing.Point(12, 66)
        IdAgenziaLabel.Name = "IdAgenziaLabel"
        IdAgenziaLabel.Size = New System.Drawing.Size(48, 13)
        IdAgenziaLabel.TabIndex = 3
        IdAgenziaLabel.Text = "Agenzia:"
        '
        'IdAgenziaComboBox
        '
        Me.IdAgenziaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientiBindingSource, "IdAgenzia", True))
        Me.IdAgenziaComboBox.DataSource = Me.AgenzieBindingSource
        Me.IdAgenziaComboBox.DisplayMember = "RagioneSociale"
        Me.IdAgenziaComboBox.FormattingEnabled = True
        Me.IdAgenziaComboBox.Location = New System.Drawing.Point(110, 63)
        Me.IdAgenziaComboBox.Name = "IdAgenziaComboBox"
        Me.IdAgenziaComboBox.Size = New System.Drawing.Size(121, 21)
        Me.IdAgenziaComboBox.TabIndex = 4
        Me.IdAgenziaComboBox.ValueMember = "IdAgenzia"
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(12, 93)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 5
        NomeLabel.Text = "Nome:"
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(110, 90)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.NomeTextBox.TabIndex = 6
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(12, 119)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 7
        CognomeLabel.Text = "Cognome:"
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(110, 116)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CognomeTextBox.TabIndex = 8
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(12, 145)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 9
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(110, 142)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.IndirizzoTextBox.TabIndex = 10
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(12, 171)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 11
        CAPLabel.Text = "CAP:"
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(110, 168)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CAPTextBox.TabIndex = 12
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(12, 197)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 13
        CittaLabel.Text = "Citta:"
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(110, 194)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CittaTextBox.TabIndex = 14
        '
        'TelefonoPrefissoLabel
        '
        TelefonoPrefissoLabel.AutoSize = True
        TelefonoPrefissoLabel.Location = New System.Drawing.Point(12, 223)
        TelefonoPrefissoLabel.Name = "TelefonoPrefissoLabel"
        TelefonoPrefissoLabel.Size = New System.Drawing.Size(92, 13)
        TelefonoPrefissoLabel.TabIndex = 15
        TelefonoPrefissoLabel.Text = "Telefono Prefisso:"
        '
        'TelefonoPrefissoTextBox
        '
        Me.TelefonoPrefissoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "TelefonoPrefisso", True))
        Me.TelefonoPrefissoTextBox.Location = New System.Drawing.Point(110, 220)
        Me.TelefonoPrefissoTextBox.Name = "TelefonoPrefissoTextBox"
        Me.TelefonoPrefissoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.TelefonoPrefissoTextBox.TabIndex = 16
        '
        'TelefonoNumeroLabel
        '
        TelefonoNumeroLabel.AutoSize = True
        TelefonoNumeroLabel.Location = New System.Drawing.Point(12, 249)
        TelefonoNumeroLabel.Name = "TelefonoNumeroLabel"
        TelefonoNumeroLabel.Size = New System.Drawing.Size(92, 13)
        TelefonoNumeroLabel.TabIndex = 17
        TelefonoNumeroLabel.Text = "Telefono Numero:"
        '
        'TelefonoNumeroTextBox
        '
        Me.TelefonoNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "TelefonoNumero", True))
        Me.TelefonoNumeroTextBox.Location = New System.Drawing.Point(110, 246)
        Me.TelefonoNumeroTextBox.Name = "TelefonoNumeroTextBox"
        Me.TelefonoNumeroTextBox.Size = New System.Drawing.Size(121, 20)
        Me.TelefonoNumeroTextBox.TabIndex = 18
        '
        'AgenzieBindingSource
        '
        Me.AgenzieBindingSource.DataMember = "Agenzie"
        Me.AgenzieBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'AgenzieTableAdapter
        '
        Me.AgenzieTableAdapter.ClearBeforeFill = True
        '
        'Clienti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(286, 279)
        Me.Controls.Add(IdClienteLabel)
        Me.Controls.Add(Me.IdClienteLabel1)
        Me.Controls.Add(IdAgenziaLabel)
        Me.Controls.Add(Me.IdAgenziaComboBox)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(CognomeLabel)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Controls.Add(IndirizzoLabel)
        Me.Controls.Add(Me.IndirizzoTextBox)
        Me.Controls.Add(CAPLabel)
        Me.Controls.Add(Me.CAPTextBox)
        Me.Controls.Add(CittaLabel)
        Me.Controls.Add(Me.CittaTextBox)
        Me.Controls.Add(TelefonoPrefissoLabel)
        Me.Controls.Add(Me.TelefonoPrefissoTextBox)
        Me.Controls.Add(TelefonoNumeroLabel)
        Me.Controls.Add(Me.TelefonoNumeroTextBox)
        Me.Controls.Add(Me.ClientiBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Clienti"
        Me.Text = "Clienti"
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientiBindingNavigator.ResumeLayout(False)
        Me.ClientiBindingNavigator.PerformLayout()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SmartEstateDataSet As SmartEstate.SmartEstateDataSet
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientiTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.ClientiTableAdapter
    Friend WithEvents ClientiBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ClientiBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdClienteLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdAgenziaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoPrefissoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgenzieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgenzieTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
End Class
