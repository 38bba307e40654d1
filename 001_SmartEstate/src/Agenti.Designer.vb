<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agenti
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Agenti))
        Dim IdAgenteLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim TelefonoNumeroLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim TelefonoPrefissoLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim IdAgenziaLabel As System.Windows.Forms.Label
        Me.SmartEstateDataSet = New SmartEstate.SmartEstateDataSet
        Me.AgentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgentiTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.AgentiTableAdapter
        Me.AgentiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.AgentiBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IdAgenteLabel1 = New System.Windows.Forms.Label
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.CittaTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoNumeroTextBox = New System.Windows.Forms.TextBox
        Me.NomeTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoPrefissoTextBox = New System.Windows.Forms.TextBox
        Me.CognomeTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.IdAgenziaComboBox = New System.Windows.Forms.ComboBox
        Me.AgenzieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgenzieTableAdapter = New SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
        IdAgenteLabel = New System.Windows.Forms.Label
        IndirizzoLabel = New System.Windows.Forms.Label
        CAPLabel = New System.Windows.Forms.Label
        CittaLabel = New System.Windows.Forms.Label
        TelefonoNumeroLabel = New System.Windows.Forms.Label
        NomeLabel = New System.Windows.Forms.Label
        TelefonoPrefissoLabel = New System.Windows.Forms.Label
        CognomeLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        IdAgenziaLabel = New System.Windows.Forms.Label
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgentiBindingNavigator.SuspendLayout()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SmartEstateDataSet
        '
        Me.SmartEstateDataSet.DataSetName = "SmartEstateDataSet"
        Me.SmartEstateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgentiBindingSource
        '
        Me.AgentiBindingSource.DataMember = "Agenti"
        Me.AgentiBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'AgentiTableAdapter
        '
        Me.AgentiTableAdapter.ClearBeforeFill = True
        '
        'AgentiBindingNavigator
        '
        Me.AgentiBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AgentiBindingNavigator.BindingSource = Me.AgentiBindingSource
        Me.AgentiBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AgentiBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.AgentiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AgentiBindingNavigatorSaveItem})
        Me.AgentiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AgentiBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AgentiBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AgentiBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AgentiBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AgentiBindingNavigator.Name = "AgentiBindingNavigator"
        Me.AgentiBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AgentiBindingNavigator.Size = New System.Drawing.Size(305, 25)
        Me.AgentiBindingNavigator.TabIndex = 0
        Me.AgentiBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'AgentiBindingNavigatorSaveItem
        '
        Me.AgentiBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AgentiBindingNavigatorSaveItem.Image = CType(resources.GetObject("AgentiBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AgentiBindingNavigatorSaveItem.Name = "AgentiBindingNavigatorSaveItem"
        Me.AgentiBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.AgentiBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdAgenteLabel
        '
        IdAgenteLabel.AutoSize = True
        IdAgenteLabel.Location = New System.Drawing.Point(12, 34)
        IdAgenteLabel.Name = "IdAgenteLabel"
        IdAgenteLabel.Size = New System.Drawing.Size(56, 13)
        IdAgenteLabel.TabIndex = 1
        IdAgenteLabel.Text = "Id Agente:"
        '
        'IdAgenteLabel1
        '
        Me.IdAgenteLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IdAgenteLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "IdAgente", True))
        Me.IdAgenteLabel1.Location = New System.Drawing.Point(110, 34)
        Me.IdAgenteLabel1.Name = "IdAgenteLabel1"
        Me.IdAgenteLabel1.Size = New System.Drawing.Size(175, 23)
        Me.IdAgenteLabel1.TabIndex = 2
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(12, 89)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 3
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(110, 86)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(175, 20)
        Me.IndirizzoTextBox.TabIndex = 4
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(12, 115)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 5
        CAPLabel.Text = "CAP:"
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(110, 112)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CAPTextBox.TabIndex = 6
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(12, 141)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 7
        CittaLabel.Text = "Citta:"
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(110, 138)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CittaTextBox.TabIndex = 8
        '
        'TelefonoNumeroLabel
        '
        TelefonoNumeroLabel.AutoSize = True
        TelefonoNumeroLabel.Location = New System.Drawing.Point(12, 193)
        TelefonoNumeroLabel.Name = "TelefonoNumeroLabel"
        TelefonoNumeroLabel.Size = New System.Drawing.Size(92, 13)
        TelefonoNumeroLabel.TabIndex = 11
        TelefonoNumeroLabel.Text = "Telefono Numero:"
        '
        'TelefonoNumeroTextBox
        '
        Me.TelefonoNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "TelefonoNumero", True))
        Me.TelefonoNumeroTextBox.Location = New System.Drawing.Point(110, 190)
        Me.TelefonoNumeroTextBox.Name = "TelefonoNumeroTextBox"
        Me.TelefonoNumeroTextBox.Size = New System.Drawing.Size(175, 20)
        Me.TelefonoNumeroTextBox.TabIndex = 12
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(12, 63)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 13
        NomeLabel.Text = "Nome:"
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(110, 60)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(175, 20)
        Me.NomeTextBox.TabIndex = 14
        '
        'TelefonoPrefissoLabel
        '
        TelefonoPrefissoLabel.AutoSize = True
        TelefonoPrefissoLabel.Location = New System.Drawing.Point(12, 219)
        TelefonoPrefissoLabel.Name = "TelefonoPrefissoLabel"
        TelefonoPrefissoLabel.Size = New System.Drawing.Size(92, 13)
        TelefonoPrefissoLabel.TabIndex = 15
        TelefonoPrefissoLabel.Text = "Telefono Prefisso:"
        '
        'TelefonoPrefissoTextBox
        '
        Me.TelefonoPrefissoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "TelefonoPrefisso", True))
        Me.TelefonoPrefissoTextBox.Location = New System.Drawing.Point(110, 216)
        Me.TelefonoPrefissoTextBox.Name = "TelefonoPrefissoTextBox"
        Me.TelefonoPrefissoTextBox.Size = New System.Drawing.Size(175, 20)
        Me.TelefonoPrefissoTextBox.TabIndex = 16
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(12, 245)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 17
        CognomeLabel.Text = "Cognome:"
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(110, 242)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CognomeTextBox.TabIndex = 18
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(12, 271)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 19
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgentiBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(110, 268)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(175, 20)
        Me.EmailTextBox.TabIndex = 20
        '
        'IdAgenziaLabel
        '
        IdAgenziaLabel.AutoSize = True
        IdAgenziaLabel.Location = New System.Drawing.Point(12, 167)
        IdAgenziaLabel.Name = "IdAgenziaLabel"
        IdAgenziaLabel.Size = New System.Drawing.Size(48, 13)
        IdAgenziaLabel.TabIndex = 20
        IdAgenziaLabel.Text = "Agenzia:"
        '
        'IdAgenziaComboBox
        '
        Me.IdAgenziaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AgentiBindingSource, "IdAgenzia", True))
        Me.IdAgenziaComboBox.DataSource = Me.AgenzieBindingSource
        Me.IdAgenziaComboBox.DisplayMember = "RagioneSociale"
        Me.IdAgenziaComboBox.FormattingEnabled = True
        Me.IdAgenziaComboBox.Location = New System.Drawing.Point(110, 164)
        Me.IdAgenziaComboBox.Name = "IdAgenziaComboBox"
        Me.IdAgenziaComboBox.Size = New System.Drawing.Size(175, 21)
        Me.IdAgenziaComboBox.TabIndex = 21
        Me.IdAgenziaComboBox.ValueMember = "IdAgenzia"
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
        'Agenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 300)
        Me.Controls.Add(IdAgenziaLabel)
        Me.Controls.Add(Me.IdAgenziaComboBox)
        Me.Controls.Add(IdAgenteLabel)
        Me.Controls.Add(Me.IdAgenteLabel1)
        Me.Controls.Add(IndirizzoLabel)
        Me.Controls.Add(Me.IndirizzoTextBox)
        Me.Controls.Add(CAPLabel)
        Me.Controls.Add(Me.CAPTextBox)
        Me.Controls.Add(CittaLabel)
        Me.Controls.Add(Me.CittaTextBox)
        Me.Controls.Add(TelefonoNumeroLabel)
        Me.Controls.Add(Me.TelefonoNumeroTextBox)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(TelefonoPrefissoLabel)
        Me.Controls.Add(Me.TelefonoPrefissoTextBox)
        Me.Controls.Add(CognomeLabel)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.AgentiBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Agenti"
        Me.Text = "Agenti"
        CType(Me.SmartEstateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgentiBindingNavigator.ResumeLayout(False)
        Me.AgentiBindingNavigator.PerformLayout()
        CType(Me.AgenzieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SmartEstateDataSet As SmartEstate.SmartEstateDataSet
    Friend WithEvents AgentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgentiTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.AgentiTableAdapter
    Friend WithEvents AgentiBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents AgentiBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdAgenteLabel1 As System.Windows.Forms.Label
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoPrefissoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdAgenziaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AgenzieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgenzieTableAdapter As SmartEstate.SmartEstateDataSetTableAdapters.AgenzieTableAdapter
End Class
